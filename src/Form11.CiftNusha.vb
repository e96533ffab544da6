Partial Public Class Form11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one printable workbook that holds two identical lesson-schedule letters for each
    ''' teacher. It reads the teacher list and the lesson grid from the source workbook, then fills
    ''' the seven day grids with the period numbers found under each day header. It then writes each
    ''' teacher's letter by pasting a shared time table and placing lesson text by period. The
    ''' hidden source Excel is closed at the end, while the output Excel is left visible and
    ''' unsaved.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Dim GUNADI, GUNHUCRE, SAATETIKET As String
        Dim OGRETMEN As String
        Dim DERSHUCRE As String
        Dim SAATMETNI As String
        Dim KURUMADI, ILCE, MUDUR As String
        Dim SINIFOGRETMENLIGI, KULUBU, NOBETI As String
        ' LISTESIRA and OKUNANSATIR drive the scan of the teacher list, and BASLIKSUTUN walks the
        ' header columns. DERSSUTUN is the source column read for each lesson, and KAYNAKSATIR is
        ' the source row of the current teacher.
        Dim LISTESIRA, OKUNANSATIR, KAYNAKSATIR, DERSSUTUN, BASLIKSUTUN As Integer
        ' DIKEYSAAT holds a period number taken from a day grid. CIKTISATIR is the output row
        ' cursor, and PROGRAMSATIR is the first row of the current letter's pasted table.
        Dim DIKEYSAAT, CIKTISATIR, PROGRAMSATIR, OGRSAYISI As Integer
        Dim KAYNAKEXCEL, CIKTIEXCEL, CIKTIKITAP, CIKTISAYFA As Object
        ' Saat14DersiVar, Saat15DersiVar and Saat16DersiVar are shared across all teachers and
        ' record whether any teacher has a lesson in period 14, 15 or 16.
        Dim SALOK, Saat14DersiVar, Saat15DersiVar, Saat16DersiVar As Boolean

        ' Chr(13) splits the label into three lines, and the last line shows the percentage, which
        ' stays at 0 until the source header has been read.
        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & Chr(13) & "Lutfen Bekleyiniz..." & Chr(13) & "% 0"
        ExcelBekle.Visible = True
        ' Refresh repaints the label at once, because this handler keeps the UI thread busy and no
        ' paint messages are processed until it returns.
        ExcelBekle.Refresh()

        ' A separate hidden Excel instance is used only to read the source, and KAYNAKEXCEL.Cells
        ' below addresses the active sheet of the workbook opened next.
        KAYNAKEXCEL = CreateObject("Excel.Application")
        Try
        KAYNAKEXCEL.Visible = False
        ' The path is built from the process's current directory, so guncel.xlsx must be in a
        ' Guncel folder beneath the working directory.
        KAYNAKEXCEL.Workbooks.Open(My.Computer.FileSystem.CurrentDirectory + "\Guncel\guncel.xlsx")

        ' Clearing the seven day grids and the teacher list lets repeated clicks start empty, and
        ' the column walk for each teacher relies on these grids holding only this run's periods.
        PAZARTESI.Rows.Clear()
        SALI.Rows.Clear()
        CARSAMBA.Rows.Clear()
        PERSEMBE.Rows.Clear()
        CUMA.Rows.Clear()
        CUMARTESI.Rows.Clear()
        PAZAR.Rows.Clear()
        DataGridView1.Rows.Clear()

        'Öğretmen Bilgi Kısmı
        If Len(Trim(KAYNAKEXCEL.Cells(6, 2).Value)) = 0 Then
            'Çarşaf liste excel dosyası hatalı ise veya Kasif Programdan gelmiş bir dosya değilse
            MsgBox("          Ice Aktarmis Oldugunuz, Ogretmene Gore Carsaf Liste Excel Dosyasi Hatali veya Kasif Programi Tarafindan Olusturulmus Bir Dosya Degil. Lutfen Ana Sayfadaki (Sabit Bilgiler) Bolumune Girip, Kasif Programinizdan Aldiginiz En Son ve Guncel Ogretmene Gore Carsaf Liste Excel Dosyanizi, Ice Aktarma Yapiniz.", MsgBoxStyle.OkOnly, "Hata")
            ' Close and Quit are needed on every early exit, otherwise the hidden source instance
            ' keeps running with the workbook open.
            ExcelBekle.Visible = False
            KAYNAKEXCEL.Workbooks.Close()
            KAYNAKEXCEL.Quit()
            Exit Sub
        End If
        ' Teacher rows start at sheet row 6, where column 2 holds the name and column 3 the weekly
        ' hour total printed later on the letter. Grid row i therefore matches sheet row i + 6.
        DataGridView1.Rows.Add(Trim(KAYNAKEXCEL.Cells(6, 2).Value), Trim(KAYNAKEXCEL.Cells(6, 3).Value))
        LISTESIRA = 0
        OKUNANSATIR = 7
        ' The loop tests the row it added last and stops only after adding one with an empty name.
        ' For three teachers in sheet rows 6 to 8, rows 6 to 9 are added, and row 9's blank entry
        ' ends the loop.
        While Len(Trim(DataGridView1.Rows.Item(LISTESIRA).Cells(0).Value)) > 0
            LISTESIRA = LISTESIRA + 1
            DataGridView1.Rows.Add(Trim(KAYNAKEXCEL.Cells(OKUNANSATIR, 2).Value), Trim(KAYNAKEXCEL.Cells(OKUNANSATIR, 3).Value))
            OKUNANSATIR = OKUNANSATIR + 1
        End While
        ' Removes that trailing blank row so that only real teachers remain for the output loop.
        If DataGridView1.Rows.Count > 0 Then
            DataGridView1.Rows.RemoveAt(DataGridView1.Rows.Count - 1)
        End If

        'Ders Program Kısmı
        BASLIKSUTUN = 4

        ' Scans header columns from D rightwards until both row 4 and row 5 are empty. Row 4
        ' carries a day name only in the first column of each day's block, so GUNADI keeps the
        ' last name seen for the columns that follow.
        While Len(Trim(KAYNAKEXCEL.Cells(4, BASLIKSUTUN).Value)) > 0 Or Len(Trim(KAYNAKEXCEL.Cells(5, BASLIKSUTUN).Value)) > 0
            GUNHUCRE = Trim(KAYNAKEXCEL.Cells(4, BASLIKSUTUN).Value)
            If Len(GUNHUCRE) > 0 Then
                GUNADI = GUNHUCRE
            End If
            ' Day names must match exactly, in upper case with Turkish letters. The walk for each
            ' teacher later advances one source column per grid row, Monday first through Sunday,
            ' so source day blocks must run in that order and every scanned column must fall under
            ' one of these seven names.
            If (Trim(GUNADI) = "PAZARTESİ") Then
                ' The period number is the first two characters of the row 5 label, trimmed, so
                ' each label must be at least two characters long or Substring throws.
                SAATETIKET = KAYNAKEXCEL.Cells(5, BASLIKSUTUN).Value
                Me.PAZARTESI.Rows.Add(Trim(SAATETIKET.Substring(0, 2)))
            End If
            If (Trim(GUNADI) = "SALI") Then
                SAATETIKET = KAYNAKEXCEL.Cells(5, BASLIKSUTUN).Value
                Me.SALI.Rows.Add(Trim(SAATETIKET.Substring(0, 2)))
            End If
            If (Trim(GUNADI) = "ÇARŞAMBA") Then
                SAATETIKET = KAYNAKEXCEL.Cells(5, BASLIKSUTUN).Value
                Me.CARSAMBA.Rows.Add(Trim(SAATETIKET.Substring(0, 2)))
            End If
            If (Trim(GUNADI) = "PERŞEMBE") Then
                SAATETIKET = KAYNAKEXCEL.Cells(5, BASLIKSUTUN).Value
                Me.PERSEMBE.Rows.Add(Trim(SAATETIKET.Substring(0, 2)))
            End If
            If (Trim(GUNADI) = "CUMA") Then
                SAATETIKET = KAYNAKEXCEL.Cells(5, BASLIKSUTUN).Value
                Me.CUMA.Rows.Add(Trim(SAATETIKET.Substring(0, 2)))
            End If
            If (Trim(GUNADI) = "CUMARTESİ") Then
                SAATETIKET = KAYNAKEXCEL.Cells(5, BASLIKSUTUN).Value
                Me.CUMARTESI.Rows.Add(Trim(SAATETIKET.Substring(0, 2)))
            End If
            If (Trim(GUNADI) = "PAZAR") Then
                SAATETIKET = KAYNAKEXCEL.Cells(5, BASLIKSUTUN).Value
                Me.PAZAR.Rows.Add(Trim(SAATETIKET.Substring(0, 2)))
            End If
            BASLIKSUTUN = BASLIKSUTUN + 1
        End While
        ' BASLIKSUTUN still being 4 means column D had neither a day nor a period label, so there
        ' are no lesson columns to place.
        If (BASLIKSUTUN = 4) Then
            MsgBox("          Excel Tablonuzda Haftanin Gunlerine Ait Ders Bulunamadi.", MsgBoxStyle.OkOnly, "Hata")
            ExcelBekle.Visible = False
            KAYNAKEXCEL.Workbooks.Close()
            KAYNAKEXCEL.Quit()
            Exit Sub
        End If

        ' The header parse counts as the first 10 percent, and the loop over teachers fills the
        ' remaining 90.
        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & Chr(13) & "Lutfen Bekleyiniz..." & Chr(13) & "% 10"
        ExcelBekle.Refresh()

        ' Output starts at row 1. Each teacher then uses 42 rows: two copies of 21 rows each.
        CIKTISATIR = 1
        SALOK = False
        Saat14DersiVar = False
        Saat15DersiVar = False
        Saat16DersiVar = False

        ' Institution values come from the first row of KurumBilgiDataGridView, so it must have at
        ' least one row. Cell 0 becomes the third heading line, cell 5 is printed before "
        ' KAYMAKAMLIĞI", and cell 6 goes above the "Okul Müdürü" title.
        KURUMADI = Trim(KurumBilgiDataGridView.Rows.Item(0).Cells(0).Value)
        ILCE = Trim(KurumBilgiDataGridView.Rows.Item(0).Cells(5).Value)
        MUDUR = Trim(KurumBilgiDataGridView.Rows.Item(0).Cells(6).Value)

        'Excel açmak için
        CIKTIEXCEL = CreateObject("Excel.Application")
        CIKTIKITAP = CIKTIEXCEL.Workbooks.Add
        ' Every letter is written to this first worksheet, so the page setup below applies to all
        ' of them.
        CIKTISAYFA = CIKTIKITAP.Worksheets(1)
        CIKTISAYFA.PageSetup.TopMargin = 5
        CIKTISAYFA.PageSetup.BottomMargin = 5
        CIKTISAYFA.PageSetup.Orientation = 1
        ' Column A holds the day names. B to Q hold periods 1 to 16, one column each, so period n
        ' lands in column n + 1.
        CIKTIEXCEL.Columns("A").columnwidth = 9
        CIKTIEXCEL.Columns("B").columnwidth = 5
        CIKTIEXCEL.Columns("C").columnwidth = 5
        CIKTIEXCEL.Columns("D").columnwidth = 5
        CIKTIEXCEL.Columns("E").columnwidth = 5
        CIKTIEXCEL.Columns("F").columnwidth = 5
        CIKTIEXCEL.Columns("G").columnwidth = 5
        CIKTIEXCEL.Columns("H").columnwidth = 5
        CIKTIEXCEL.Columns("I").columnwidth = 5
        CIKTIEXCEL.Columns("J").columnwidth = 5
        CIKTIEXCEL.Columns("K").columnwidth = 5
        CIKTIEXCEL.Columns("L").columnwidth = 5
        CIKTIEXCEL.Columns("M").columnwidth = 5
        CIKTIEXCEL.Columns("N").columnwidth = 5
        CIKTIEXCEL.Columns("O").columnwidth = 5
        CIKTIEXCEL.Columns("P").columnwidth = 5
        CIKTIEXCEL.Columns("Q").columnwidth = 5

        ' The template table is built once, to the side in columns 51 to 67 (AY to BO), rows 1 to
        ' 10. It has a header of period numbers, a weekday time row, a weekend time row and seven
        ' day-name rows. Each letter pastes it so that column 51 lands in A.
        CIKTIEXCEL.Cells(1, 51).Value = "Ders"
        CIKTIEXCEL.Cells(1, 52).Value = "1"
        CIKTIEXCEL.Cells(1, 53).Value = "2"
        CIKTIEXCEL.Cells(1, 54).Value = "3"
        CIKTIEXCEL.Cells(1, 55).Value = "4"
        CIKTIEXCEL.Cells(1, 56).Value = "5"
        CIKTIEXCEL.Cells(1, 57).Value = "6"
        CIKTIEXCEL.Cells(1, 58).Value = "7"
        CIKTIEXCEL.Cells(1, 59).Value = "8"
        CIKTIEXCEL.Cells(1, 60).Value = "9"
        CIKTIEXCEL.Cells(1, 61).Value = "10"
        CIKTIEXCEL.Cells(1, 62).Value = "11"
        CIKTIEXCEL.Cells(1, 63).Value = "12"
        CIKTIEXCEL.Cells(1, 64).Value = "13"
        CIKTIEXCEL.Cells(1, 65).Value = "14"
        CIKTIEXCEL.Cells(1, 66).Value = "15"
        CIKTIEXCEL.Cells(1, 67).Value = "16"
        CIKTIEXCEL.Cells(2, 51).Value = "H.İÇİ"

        ' For period n = QSAAT − 1, weekday start and end times come from rows n − 1 and n + 15 of
        ' TABLO_SAATDataGridView, and weekend times from rows n + 31 and n + 47. The grid
        ' therefore needs at least 64 rows. Period 1 reads rows 0 and 16 and writes to column 52.
        For QSAAT As Integer = 2 To 17
            SAATMETNI = Trim(TABLO_SAATDataGridView.Rows.Item(QSAAT - 2).Cells(1).Value) + " " + Trim(TABLO_SAATDataGridView.Rows.Item(QSAAT + 14).Cells(1).Value)
            ' When both halves are the bare ":" value, the joined text is ": :" and the cell is
            ' left blank.
            If (SAATMETNI <> ": :") Then
                CIKTIEXCEL.Cells(2, QSAAT + 50).Value = SAATMETNI
            End If
        Next
        CIKTIEXCEL.Cells(3, 51).Value = "H.SONU"

        For QSAAT As Integer = 2 To 17
            ' Weekend times use the third and fourth blocks of 16 rows, so period 16 reads rows 47
            ' and 63.
            SAATMETNI = Trim(TABLO_SAATDataGridView.Rows.Item(QSAAT + 30).Cells(1).Value) + " " + Trim(TABLO_SAATDataGridView.Rows.Item(QSAAT + 46).Cells(1).Value)
            If (SAATMETNI <> ": :") Then
                CIKTIEXCEL.Cells(3, QSAAT + 50).Value = SAATMETNI
            End If
        Next
        CIKTIEXCEL.Cells(4, 51).Value = "Pazartesi"
        CIKTIEXCEL.Cells(5, 51).Value = "Salı"
        CIKTIEXCEL.Cells(6, 51).Value = "Çarşamba"
        CIKTIEXCEL.Cells(7, 51).Value = "Perşembe"
        CIKTIEXCEL.Cells(8, 51).Value = "Cuma"
        CIKTIEXCEL.Cells(9, 51).Value = "Cumartesi"
        CIKTIEXCEL.Cells(10, 51).Value = "Pazar"
        ' The count is taken after the trailing blank row has been removed, so it equals the
        ' number of real teachers.
        OGRSAYISI = DataGridView1.Rows.Count

        For OGRSIRA As Integer = 0 To OGRSAYISI - 1
            ' This is the teacher's source row, using the same + 6 offset as when the list was
            ' read.
            KAYNAKSATIR = OGRSIRA + 6
            OGRETMEN = Trim(DataGridView1.Rows.Item(OGRSIRA).Cells(0).Value)
            ' Ogretmen_Bul fills the ogretmen_bilgi table by teacher name, and the values are read
            ' back through Ogretmen_bilgiDataGridView, so that grid must display this table. Its
            ' cells 2, 3 and 6 become the class, club and duty lines, which print with empty
            ' values when nothing matches.
            Ogretmen_bilgiTableAdapter.Ogretmen_Bul(Me.AsistanDataSet.ogretmen_bilgi, OGRETMEN)
            If (Ogretmen_bilgiDataGridView.Rows.Count > 0) Then
                SINIFOGRETMENLIGI = Trim(Ogretmen_bilgiDataGridView.Rows.Item(0).Cells(2).Value)
                KULUBU = Trim(Ogretmen_bilgiDataGridView.Rows.Item(0).Cells(3).Value)
                NOBETI = Trim(Ogretmen_bilgiDataGridView.Rows.Item(0).Cells(6).Value)
            Else
                SINIFOGRETMENLIGI = ""
                KULUBU = ""
                NOBETI = ""
            End If

            ' Every line is written twice, at CIKTISATIR and CIKTISATIR + 21, so the second copy
            ' duplicates the first 21 rows lower. The three heading lines are merged across
            ' columns A to N.
            CIKTIEXCEL.Cells(CIKTISATIR, 1).Value = "T.C."
            CIKTIEXCEL.Cells(CIKTISATIR + 1, 1).Value = UCase(ILCE) + " KAYMAKAMLIĞI"
            CIKTIEXCEL.Cells(CIKTISATIR + 21, 1).Value = "T.C."
            CIKTIEXCEL.Cells(CIKTISATIR + 22, 1).Value = UCase(ILCE) + " KAYMAKAMLIĞI"
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(CIKTISATIR, 1), CIKTIEXCEL.Cells(CIKTISATIR, 14)).Select()
            CIKTIEXCEL.Selection.Merge()
            CIKTIEXCEL.Selection.horizontalAlignment = 3
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(CIKTISATIR + 1, 1), CIKTIEXCEL.Cells(CIKTISATIR + 1, 14)).Select()
            CIKTIEXCEL.Selection.Merge()
            CIKTIEXCEL.Selection.horizontalAlignment = 3
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(CIKTISATIR + 21, 1), CIKTIEXCEL.Cells(CIKTISATIR + 21, 14)).Select()
            CIKTIEXCEL.Selection.Merge()
            CIKTIEXCEL.Selection.horizontalAlignment = 3
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(CIKTISATIR + 22, 1), CIKTIEXCEL.Cells(CIKTISATIR + 22, 14)).Select()
            CIKTIEXCEL.Selection.Merge()
            CIKTIEXCEL.Selection.horizontalAlignment = 3

            CIKTIEXCEL.Cells(CIKTISATIR + 2, 1).Value = UCase(KURUMADI)
            CIKTIEXCEL.Cells(CIKTISATIR + 23, 1).Value = UCase(KURUMADI)
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(CIKTISATIR + 2, 1), CIKTIEXCEL.Cells(CIKTISATIR + 2, 14)).Select()
            CIKTIEXCEL.Selection.Merge()
            CIKTIEXCEL.Selection.horizontalAlignment = 3
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(CIKTISATIR + 23, 1), CIKTIEXCEL.Cells(CIKTISATIR + 23, 14)).Select()
            CIKTIEXCEL.Selection.Merge()
            CIKTIEXCEL.Selection.horizontalAlignment = 3

            ' Moves to the four information lines: number, subject, addressee and start date on
            ' the left, and class, club and duty from column F.
            CIKTISATIR = CIKTISATIR + 3
            CIKTIEXCEL.Cells(CIKTISATIR, 1).Value = "Sayı : " + "" + Trim(TextBox1.Text)
            CIKTIEXCEL.Cells(CIKTISATIR, 6).Value = "Sınıf Öğretmenliği : " + SINIFOGRETMENLIGI
            CIKTIEXCEL.Cells(CIKTISATIR + 1, 1).Value = "Konu : " + "Haftalık Ders Programı"
            CIKTIEXCEL.Cells(CIKTISATIR + 1, 6).Value = "Eğitici Kolu (Kulüp) : " + KULUBU
            CIKTIEXCEL.Cells(CIKTISATIR + 2, 1).Value = "Sayın " + UCase(OGRETMEN)
            CIKTIEXCEL.Cells(CIKTISATIR + 2, 6).Value = "Nöbeti : " + NOBETI
            ' CDate parses the picker's text and CStr formats it back with the current culture, so
            ' the text must be a valid date or this line throws.
            CIKTIEXCEL.Cells(CIKTISATIR + 3, 1).Value = CStr(CDate(DateTimePicker1.Text)) + " Tarihinde Başlayan Ders Programınız Aşağıdaki Gibidir."
            CIKTIEXCEL.Cells(CIKTISATIR + 3, 12).Value = "Kaşif ders programı"

            CIKTIEXCEL.Cells(CIKTISATIR + 21, 1).Value = "Sayı : " + "" + Trim(TextBox1.Text)
            CIKTIEXCEL.Cells(CIKTISATIR + 21, 6).Value = "Sınıf Öğretmenliği : " + SINIFOGRETMENLIGI
            CIKTIEXCEL.Cells(CIKTISATIR + 22, 1).Value = "Konu : " + "Haftalık Ders Programı"
            CIKTIEXCEL.Cells(CIKTISATIR + 22, 6).Value = "Eğitici Kolu (Kulüp) : " + KULUBU
            CIKTIEXCEL.Cells(CIKTISATIR + 23, 1).Value = "Sayın " + UCase(OGRETMEN)
            CIKTIEXCEL.Cells(CIKTISATIR + 23, 6).Value = "Nöbeti : " + NOBETI
            CIKTIEXCEL.Cells(CIKTISATIR + 24, 1).Value = CStr(CDate(DateTimePicker1.Text)) + " Tarihinde Başlayan Ders Programınız Aşağıdaki Gibidir."
            CIKTIEXCEL.Cells(CIKTISATIR + 24, 12).Value = "Kaşif ders programı"

            ' PROGRAMSATIR marks the first table row, at the letter's start row + 7, and is reused
            ' below for borders, row heights and fonts.
            CIKTISATIR = CIKTISATIR + 4
            PROGRAMSATIR = CIKTISATIR

            ' The template is copied once and pasted into the current selection for each copy,
            ' giving a 10-row block over columns A to Q.
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(1, 51), CIKTIEXCEL.Cells(10, 67)).Copy()

            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(CIKTISATIR, 1), CIKTIEXCEL.Cells(CIKTISATIR + 9, 17)).Select()
            CIKTISAYFA.Paste()
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(CIKTISATIR + 21, 1), CIKTIEXCEL.Cells(CIKTISATIR + 30, 17)).Select()
            CIKTISAYFA.Paste()

            ' Skips the header row and the two time rows so that CIKTISATIR points at the Monday
            ' row.
            CIKTISATIR = CIKTISATIR + 3

            ' DERSSUTUN restarts at column 4 for each teacher and moves one column per grid row,
            ' mirroring the header scan, even when the cell is empty. If Monday has 8 periods,
            ' Tuesday's first lesson is read from column 12.
            DERSSUTUN = 4

            If (PAZARTESI.Rows.Count > 0) Then
                For ARSATIR As Integer = 0 To (PAZARTESI.Rows.Count - 1)
                    ' The period number selects the target column: period 3 goes to column 4,
                    ' under the pasted "3" header.
                    DIKEYSAAT = PAZARTESI.Rows.Item(ARSATIR).Cells(0).Value
                    DERSHUCRE = Trim(KAYNAKEXCEL.Cells(KAYNAKSATIR, DERSSUTUN).Value)
                    If (Len(DERSHUCRE) > 0) Then
                        ' Aradaki boşlukları sileceğiz
                        DERSHUCRE = DERSHUCRE.Replace("                ", " ")
                        ' Each run of exactly sixteen spaces becomes a single space, so a run of
                        ' thirty-two leaves two spaces.
                        CIKTIEXCEL.Cells(CIKTISATIR, DIKEYSAAT + 1).Value = DERSHUCRE
                        CIKTIEXCEL.Cells(CIKTISATIR + 21, DIKEYSAAT + 1).Value = DERSHUCRE
                        ' Periods 14, 15 and 16 sit in columns O, P and Q. A lesson in any of them
                        ' keeps that column from being deleted at the end.
                        If (DIKEYSAAT = 14) Then
                            Saat14DersiVar = True
                        End If
                        If (DIKEYSAAT = 15) Then
                            Saat15DersiVar = True
                        End If
                        If (DIKEYSAAT = 16) Then
                            Saat16DersiVar = True
                        End If
                    End If
                    DERSSUTUN = DERSSUTUN + 1
                Next ARSATIR
            End If
            ' Each day advances CIKTISATIR by one row even when its grid is empty, so every day
            ' keeps its fixed row in the pasted table.
            CIKTISATIR = CIKTISATIR + 1

            If (SALI.Rows.Count > 0) Then
                ' Tuesday through Sunday repeat the Monday logic, reading on from the column where
                ' DERSSUTUN stopped.
                For ARSATIR As Integer = 0 To (SALI.Rows.Count - 1)
                    DIKEYSAAT = SALI.Rows.Item(ARSATIR).Cells(0).Value
                    DERSHUCRE = Trim(KAYNAKEXCEL.Cells(KAYNAKSATIR, DERSSUTUN).Value)
                    If (Len(DERSHUCRE) > 0) Then
                        ' Aradaki boşlukları sileceğiz
                        DERSHUCRE = DERSHUCRE.Replace("                ", " ")
                        CIKTIEXCEL.Cells(CIKTISATIR, DIKEYSAAT + 1).Value = DERSHUCRE
                        CIKTIEXCEL.Cells(CIKTISATIR + 21, DIKEYSAAT + 1).Value = DERSHUCRE
                        If (DIKEYSAAT = 14) Then
                            Saat14DersiVar = True
                        End If
                        If (DIKEYSAAT = 15) Then
                            Saat15DersiVar = True
                        End If
                        If (DIKEYSAAT = 16) Then
                            Saat16DersiVar = True
                        End If
                    End If
                    DERSSUTUN = DERSSUTUN + 1
                Next ARSATIR
            End If
            CIKTISATIR = CIKTISATIR + 1

            If (CARSAMBA.Rows.Count > 0) Then
                For ARSATIR As Integer = 0 To (CARSAMBA.Rows.Count - 1)
                    DIKEYSAAT = CARSAMBA.Rows.Item(ARSATIR).Cells(0).Value
                    DERSHUCRE = Trim(KAYNAKEXCEL.Cells(KAYNAKSATIR, DERSSUTUN).Value)
                    If (Len(DERSHUCRE) > 0) Then
                        ' Aradaki boşlukları sileceğiz
                        DERSHUCRE = DERSHUCRE.Replace("                ", " ")
                        CIKTIEXCEL.Cells(CIKTISATIR, DIKEYSAAT + 1).Value = DERSHUCRE
                        CIKTIEXCEL.Cells(CIKTISATIR + 21, DIKEYSAAT + 1).Value = DERSHUCRE
                        If (DIKEYSAAT = 14) Then
                            Saat14DersiVar = True
                        End If
                        If (DIKEYSAAT = 15) Then
                            Saat15DersiVar = True
                        End If
                        If (DIKEYSAAT = 16) Then
                            Saat16DersiVar = True
                        End If
                    End If
                    DERSSUTUN = DERSSUTUN + 1
                Next ARSATIR
            End If
            CIKTISATIR = CIKTISATIR + 1

            If (PERSEMBE.Rows.Count > 0) Then
                For ARSATIR As Integer = 0 To (PERSEMBE.Rows.Count - 1)
                    DIKEYSAAT = PERSEMBE.Rows.Item(ARSATIR).Cells(0).Value
                    DERSHUCRE = Trim(KAYNAKEXCEL.Cells(KAYNAKSATIR, DERSSUTUN).Value)
                    If (Len(DERSHUCRE) > 0) Then
                        ' Aradaki boşlukları sileceğiz
                        DERSHUCRE = DERSHUCRE.Replace("                ", " ")
                        CIKTIEXCEL.Cells(CIKTISATIR, DIKEYSAAT + 1).Value = DERSHUCRE
                        CIKTIEXCEL.Cells(CIKTISATIR + 21, DIKEYSAAT + 1).Value = DERSHUCRE
                        If (DIKEYSAAT = 14) Then
                            Saat14DersiVar = True
                        End If
                        If (DIKEYSAAT = 15) Then
                            Saat15DersiVar = True
                        End If
                        If (DIKEYSAAT = 16) Then
                            Saat16DersiVar = True
                        End If
                    End If
                    DERSSUTUN = DERSSUTUN + 1
                Next ARSATIR
            End If
            CIKTISATIR = CIKTISATIR + 1

            If (CUMA.Rows.Count > 0) Then
                For ARSATIR As Integer = 0 To (CUMA.Rows.Count - 1)
                    DIKEYSAAT = CUMA.Rows.Item(ARSATIR).Cells(0).Value
                    DERSHUCRE = Trim(KAYNAKEXCEL.Cells(KAYNAKSATIR, DERSSUTUN).Value)
                    If (Len(DERSHUCRE) > 0) Then
                        ' Aradaki boşlukları sileceğiz
                        DERSHUCRE = DERSHUCRE.Replace("                ", " ")
                        CIKTIEXCEL.Cells(CIKTISATIR, DIKEYSAAT + 1).Value = DERSHUCRE
                        CIKTIEXCEL.Cells(CIKTISATIR + 21, DIKEYSAAT + 1).Value = DERSHUCRE
                        If (DIKEYSAAT = 14) Then
                            Saat14DersiVar = True
                        End If
                        If (DIKEYSAAT = 15) Then
                            Saat15DersiVar = True
                        End If
                        If (DIKEYSAAT = 16) Then
                            Saat16DersiVar = True
                        End If
                    End If
                    DERSSUTUN = DERSSUTUN + 1
                Next ARSATIR
            End If
            CIKTISATIR = CIKTISATIR + 1

            If (CUMARTESI.Rows.Count > 0) Then
                For ARSATIR As Integer = 0 To (CUMARTESI.Rows.Count - 1)
                    DIKEYSAAT = CUMARTESI.Rows.Item(ARSATIR).Cells(0).Value
                    DERSHUCRE = Trim(KAYNAKEXCEL.Cells(KAYNAKSATIR, DERSSUTUN).Value)
                    If (Len(DERSHUCRE) > 0) Then
                        ' Aradaki boşlukları sileceğiz
                        DERSHUCRE = DERSHUCRE.Replace("                ", " ")
                        CIKTIEXCEL.Cells(CIKTISATIR, DIKEYSAAT + 1).Value = DERSHUCRE
                        CIKTIEXCEL.Cells(CIKTISATIR + 21, DIKEYSAAT + 1).Value = DERSHUCRE
                        If (DIKEYSAAT = 14) Then
                            Saat14DersiVar = True
                        End If
                        If (DIKEYSAAT = 15) Then
                            Saat15DersiVar = True
                        End If
                        If (DIKEYSAAT = 16) Then
                            Saat16DersiVar = True
                        End If
                    End If
                    DERSSUTUN = DERSSUTUN + 1
                Next ARSATIR
            End If
            CIKTISATIR = CIKTISATIR + 1

            If (PAZAR.Rows.Count > 0) Then
                For ARSATIR As Integer = 0 To (PAZAR.Rows.Count - 1)
                    DIKEYSAAT = PAZAR.Rows.Item(ARSATIR).Cells(0).Value
                    DERSHUCRE = Trim(KAYNAKEXCEL.Cells(KAYNAKSATIR, DERSSUTUN).Value)
                    If (Len(DERSHUCRE) > 0) Then
                        ' Aradaki boşlukları sileceğiz
                        DERSHUCRE = DERSHUCRE.Replace("                ", " ")
                        CIKTIEXCEL.Cells(CIKTISATIR, DIKEYSAAT + 1).Value = DERSHUCRE
                        CIKTIEXCEL.Cells(CIKTISATIR + 21, DIKEYSAAT + 1).Value = DERSHUCRE
                        If (DIKEYSAAT = 14) Then
                            Saat14DersiVar = True
                        End If
                        If (DIKEYSAAT = 15) Then
                            Saat15DersiVar = True
                        End If
                        If (DIKEYSAAT = 16) Then
                            Saat16DersiVar = True
                        End If
                    End If
                    DERSSUTUN = DERSSUTUN + 1
                Next ARSATIR
            End If
            ' After Sunday, CIKTISATIR sits just below the table, at the letter's start row + 17.
            CIKTISATIR = CIKTISATIR + 1

            'Toplam saati yazdıralım
            CIKTIEXCEL.Cells(CIKTISATIR, 1).Value = "Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " + Trim(DataGridView1.Rows.Item(OGRSIRA).Cells(1).Value)
            ' "Aslını Aldım" and the blank date line sit two and three rows below the total,
            ' merged over A to D. The principal's name and title share those rows over K to N.
            CIKTIEXCEL.Cells(CIKTISATIR + 2, 1).Value = "Aslını Aldım"

            CIKTIEXCEL.Cells(CIKTISATIR + 21, 1).Value = "Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " + Trim(DataGridView1.Rows.Item(OGRSIRA).Cells(1).Value)
            CIKTIEXCEL.Cells(CIKTISATIR + 23, 1).Value = "Aslını Aldım"

            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(CIKTISATIR + 2, 1), CIKTIEXCEL.Cells(CIKTISATIR + 2, 4)).Select()
            CIKTIEXCEL.Selection.Merge()
            CIKTIEXCEL.Selection.horizontalAlignment = 3
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(CIKTISATIR + 23, 1), CIKTIEXCEL.Cells(CIKTISATIR + 23, 4)).Select()
            CIKTIEXCEL.Selection.Merge()
            CIKTIEXCEL.Selection.horizontalAlignment = 3

            CIKTIEXCEL.Cells(CIKTISATIR + 3, 1).Value = "..... / ..... / ....."
            CIKTIEXCEL.Cells(CIKTISATIR + 24, 1).Value = "..... / ..... / ....."
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(CIKTISATIR + 3, 1), CIKTIEXCEL.Cells(CIKTISATIR + 3, 4)).Select()
            CIKTIEXCEL.Selection.Merge()
            CIKTIEXCEL.Selection.horizontalAlignment = 3
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(CIKTISATIR + 24, 1), CIKTIEXCEL.Cells(CIKTISATIR + 24, 4)).Select()
            CIKTIEXCEL.Selection.Merge()
            CIKTIEXCEL.Selection.horizontalAlignment = 3

            ' Kurumun bilgilerini koyacağız
            CIKTIEXCEL.Cells(CIKTISATIR + 2, 11).Value = MUDUR
            CIKTIEXCEL.Cells(CIKTISATIR + 23, 11).Value = MUDUR
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(CIKTISATIR + 2, 11), CIKTIEXCEL.Cells(CIKTISATIR + 2, 14)).Select()
            CIKTIEXCEL.Selection.Merge()
            CIKTIEXCEL.Selection.horizontalAlignment = 3
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(CIKTISATIR + 23, 11), CIKTIEXCEL.Cells(CIKTISATIR + 23, 14)).Select()
            CIKTIEXCEL.Selection.Merge()
            CIKTIEXCEL.Selection.horizontalAlignment = 3

            CIKTIEXCEL.Cells(CIKTISATIR + 3, 11).Value = "Okul Müdürü"
            CIKTIEXCEL.Cells(CIKTISATIR + 24, 11).Value = "Okul Müdürü"
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(CIKTISATIR + 3, 11), CIKTIEXCEL.Cells(CIKTISATIR + 3, 14)).Select()
            CIKTIEXCEL.Selection.Merge()
            CIKTIEXCEL.Selection.horizontalAlignment = 3
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(CIKTISATIR + 24, 11), CIKTIEXCEL.Cells(CIKTISATIR + 24, 14)).Select()
            CIKTIEXCEL.Selection.Merge()
            CIKTIEXCEL.Selection.horizontalAlignment = 3

            ' CIKTISATIR − 1 is the Sunday row, so these borders span the 10-row table, and colour 0
            ' draws them black. The second range covers the same rows 21 lower.
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(PROGRAMSATIR, 1), CIKTIEXCEL.Cells(CIKTISATIR - 1, 17)).Borders.Color = 0L
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(PROGRAMSATIR + 21, 1), CIKTIEXCEL.Cells(CIKTISATIR + 20, 17)).Borders.Color = 0L

            ' The two time rows get height 26 and the seven day rows 27, leaving room for wrapped
            ' lesson text.
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(PROGRAMSATIR + 1, 2), CIKTIEXCEL.Cells(PROGRAMSATIR + 2, 17)).rowheight = 26
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(PROGRAMSATIR + 3, 2), CIKTIEXCEL.Cells(CIKTISATIR - 1, 17)).rowheight = 27
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(PROGRAMSATIR + 22, 2), CIKTIEXCEL.Cells(PROGRAMSATIR + 23, 17)).rowheight = 26
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(PROGRAMSATIR + 24, 2), CIKTIEXCEL.Cells(CIKTISATIR + 20, 17)).rowheight = 27

            ' Font size 9 and wrapping apply only to columns B to Q of the time and day rows, so
            ' the header row and the day names in column A keep their formatting.
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(PROGRAMSATIR + 1, 2), CIKTIEXCEL.Cells(CIKTISATIR - 1, 17)).Select()
            CIKTIEXCEL.Selection.horizontalAlignment = 3
            CIKTIEXCEL.Selection.Font.Size = 9
            CIKTIEXCEL.Selection.WrapText = True
            CIKTIEXCEL.Range(CIKTIEXCEL.Cells(PROGRAMSATIR + 22, 2), CIKTIEXCEL.Cells(CIKTISATIR + 20, 17)).Select()
            CIKTIEXCEL.Selection.horizontalAlignment = 3
            CIKTIEXCEL.Selection.Font.Size = 9
            CIKTIEXCEL.Selection.WrapText = True

            ' CIKTISATIR + 25 is the next teacher's start row. For the first teacher, starting at
            ' row 1, the copies fill rows 1 to 21 and 22 to 42, and the next teacher starts at row
            ' 43, where the page break is set.
            CIKTISATIR = CIKTISATIR + 25
            CIKTISAYFA.Rows(CIKTISATIR).PageBreak = -4135

            ' The percentage is 90 times the teachers done divided by the total, plus 10,
            ' truncated. With 4 teachers, it shows 55 after the second.
            Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & Chr(13) & "Lutfen Bekleyiniz..." & Chr(13) & "% " & Int((90 * (OGRSIRA + 1) / OGRSAYISI) + 10)
            ExcelBekle.Refresh()
        Next

        ' Columns are deleted from the right (Q, then P, then O) so that each index still names
        ' the intended column. A column is removed only if no teacher had a lesson in that period,
        ' and each deletion applies to every letter on the sheet.
        If (Saat16DersiVar = False) Then
            CIKTIEXCEL.Columns(17).Delete()
        End If

        If (Saat15DersiVar = False) Then
            CIKTIEXCEL.Columns(16).Delete()
        End If

        If (Saat14DersiVar = False) Then
            CIKTIEXCEL.Columns(15).Delete()
        End If

        ' Each deleted column shifts the template block one column left from its original AY to BO
        ' position, so AV1:BO10 holds it however many were deleted.
        CIKTIEXCEL.Range("AV1:BO10").Clear()

        ' Selecting A1 leaves the view at the top of the first letter when the workbook is shown.
        CIKTIEXCEL.Range(CIKTIEXCEL.Cells(1, 1), CIKTIEXCEL.Cells(1, 1)).Select()

        ExcelBekle.Visible = False

        ' The output workbook is shown unsaved, and saving or printing is left to the user.
        CIKTIEXCEL.Visible = True
        Catch ex As Exception
            KAYNAKEXCEL.Workbooks.Close()
            KAYNAKEXCEL.Quit()
            Throw
        End Try

        ' Closing and quitting the hidden source instance keeps it from staying open after the
        ' output is shown.
        KAYNAKEXCEL.Workbooks.Close()
        KAYNAKEXCEL.Quit()
        GC.Collect()
    End Sub
End Class
