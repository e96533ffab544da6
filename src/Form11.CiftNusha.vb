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
        Dim SINIFH, SATIR, SALUP As String
        Dim OGRETMEN As String
        Dim ARISAK As String
        Dim SAATMK As String
        Dim CADCL, BACKAM, ARGUNSS As String
        Dim SINIF, EKOL, ARNOBET As String
        ' ACSYF and ACSTM drive the scan of the teacher list, and ACKOLON walks the header
        ' columns. ACMSTM is the source column read for each lesson, and ACEXCELM is the source
        ' row of the current teacher.
        Dim ACSYF, ACSTM, ACEXCELM, ACMSTM, ACKOLON As Integer
        ' DIKEYSAAT holds a period number taken from a day grid. SATIRSS is the output row cursor,
        ' and ARISSS is the first row of the current letter's pasted table.
        Dim DIKEYSAAT, SATIRSS, ARISSS, OGRSAYISI As Integer
        Dim ACEXCELS, ACEXCEL, ACKADEM, EXCELS As Object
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

        ' A separate hidden Excel instance is used only to read the source, and ACEXCELS.Cells
        ' below addresses the active sheet of the workbook opened next.
        ACEXCELS = CreateObject("Excel.Application")
        Try
        ACEXCELS.Visible = False
        ' The path is built from the process's current directory, so guncel.xlsx must be in a
        ' Guncel folder beneath the working directory.
        ACEXCELS.Workbooks.Open(My.Computer.FileSystem.CurrentDirectory + "\Guncel\guncel.xlsx")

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
        If Len(Trim(ACEXCELS.Cells(6, 2).Value)) = 0 Then
            'Çarşaf liste excel dosyası hatalı ise veya Kasif Programdan gelmiş bir dosya değilse
            MsgBox("          Ice Aktarmis Oldugunuz, Ogretmene Gore Carsaf Liste Excel Dosyasi Hatali veya Kasif Programi Tarafindan Olusturulmus Bir Dosya Degil. Lutfen Ana Sayfadaki (Sabit Bilgiler) Bolumune Girip, Kasif Programinizdan Aldiginiz En Son ve Guncel Ogretmene Gore Carsaf Liste Excel Dosyanizi, Ice Aktarma Yapiniz.", MsgBoxStyle.OkOnly, "Hata")
            ' Close and Quit are needed on every early exit, otherwise the hidden source instance
            ' keeps running with the workbook open.
            ExcelBekle.Visible = False
            ACEXCELS.Workbooks.Close()
            ACEXCELS.Quit()
            Exit Sub
        End If
        ' Teacher rows start at sheet row 6, where column 2 holds the name and column 3 the weekly
        ' hour total printed later on the letter. Grid row i therefore matches sheet row i + 6.
        DataGridView1.Rows.Add(Trim(ACEXCELS.Cells(6, 2).Value), Trim(ACEXCELS.Cells(6, 3).Value))
        ACSYF = 0
        ACSTM = 7
        ' The loop tests the row it added last and stops only after adding one with an empty name.
        ' For three teachers in sheet rows 6 to 8, rows 6 to 9 are added, and row 9's blank entry
        ' ends the loop.
        While Len(Trim(DataGridView1.Rows.Item(ACSYF).Cells(0).Value)) > 0
            ACSYF = ACSYF + 1
            DataGridView1.Rows.Add(Trim(ACEXCELS.Cells(ACSTM, 2).Value), Trim(ACEXCELS.Cells(ACSTM, 3).Value))
            ACSTM = ACSTM + 1
        End While
        ' Removes that trailing blank row so that only real teachers remain for the output loop.
        If DataGridView1.Rows.Count > 0 Then
            DataGridView1.Rows.RemoveAt(DataGridView1.Rows.Count - 1)
        End If

        'Ders Program Kısmı
        ACKOLON = 4

        ' Scans header columns from D rightwards until both row 4 and row 5 are empty. Row 4
        ' carries a day name only in the first column of each day's block, so SINIFH keeps the
        ' last name seen for the columns that follow.
        While Len(Trim(ACEXCELS.Cells(4, ACKOLON).Value)) > 0 Or Len(Trim(ACEXCELS.Cells(5, ACKOLON).Value)) > 0
            SATIR = Trim(ACEXCELS.Cells(4, ACKOLON).Value)
            If Len(SATIR) > 0 Then
                SINIFH = SATIR
            End If
            ' Day names must match exactly, in upper case with Turkish letters. The walk for each
            ' teacher later advances one source column per grid row, Monday first through Sunday,
            ' so source day blocks must run in that order and every scanned column must fall under
            ' one of these seven names.
            If (Trim(SINIFH) = "PAZARTESİ") Then
                ' The period number is the first two characters of the row 5 label, trimmed, so
                ' each label must be at least two characters long or Substring throws.
                SALUP = ACEXCELS.Cells(5, ACKOLON).Value
                Me.PAZARTESI.Rows.Add(Trim(SALUP.Substring(0, 2)))
            End If
            If (Trim(SINIFH) = "SALI") Then
                SALUP = ACEXCELS.Cells(5, ACKOLON).Value
                Me.SALI.Rows.Add(Trim(SALUP.Substring(0, 2)))
            End If
            If (Trim(SINIFH) = "ÇARŞAMBA") Then
                SALUP = ACEXCELS.Cells(5, ACKOLON).Value
                Me.CARSAMBA.Rows.Add(Trim(SALUP.Substring(0, 2)))
            End If
            If (Trim(SINIFH) = "PERŞEMBE") Then
                SALUP = ACEXCELS.Cells(5, ACKOLON).Value
                Me.PERSEMBE.Rows.Add(Trim(SALUP.Substring(0, 2)))
            End If
            If (Trim(SINIFH) = "CUMA") Then
                SALUP = ACEXCELS.Cells(5, ACKOLON).Value
                Me.CUMA.Rows.Add(Trim(SALUP.Substring(0, 2)))
            End If
            If (Trim(SINIFH) = "CUMARTESİ") Then
                SALUP = ACEXCELS.Cells(5, ACKOLON).Value
                Me.CUMARTESI.Rows.Add(Trim(SALUP.Substring(0, 2)))
            End If
            If (Trim(SINIFH) = "PAZAR") Then
                SALUP = ACEXCELS.Cells(5, ACKOLON).Value
                Me.PAZAR.Rows.Add(Trim(SALUP.Substring(0, 2)))
            End If
            ACKOLON = ACKOLON + 1
        End While
        ' ACKOLON still being 4 means column D had neither a day nor a period label, so there are
        ' no lesson columns to place.
        If (ACKOLON = 4) Then
            MsgBox("          Excel Tablonuzda Haftanin Gunlerine Ait Ders Bulunamadi.", MsgBoxStyle.OkOnly, "Hata")
            ExcelBekle.Visible = False
            ACEXCELS.Workbooks.Close()
            ACEXCELS.Quit()
            Exit Sub
        End If

        ' The header parse counts as the first 10 percent, and the loop over teachers fills the
        ' remaining 90.
        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & Chr(13) & "Lutfen Bekleyiniz..." & Chr(13) & "% 10"
        ExcelBekle.Refresh()

        ' Output starts at row 1. Each teacher then uses 42 rows: two copies of 21 rows each.
        SATIRSS = 1
        SALOK = False
        Saat14DersiVar = False
        Saat15DersiVar = False
        Saat16DersiVar = False

        ' Institution values come from the first row of KurumBilgiDataGridView, so it must have at
        ' least one row. Cell 0 becomes the third heading line, cell 5 is printed before "
        ' KAYMAKAMLIĞI", and cell 6 goes above the "Okul Müdürü" title.
        CADCL = Trim(KurumBilgiDataGridView.Rows.Item(0).Cells(0).Value)
        BACKAM = Trim(KurumBilgiDataGridView.Rows.Item(0).Cells(5).Value)
        ARGUNSS = Trim(KurumBilgiDataGridView.Rows.Item(0).Cells(6).Value)

        'Excel açmak için
        ACEXCEL = CreateObject("Excel.Application")
        ACKADEM = ACEXCEL.Workbooks.Add
        ' Every letter is written to this first worksheet, so the page setup below applies to all
        ' of them.
        EXCELS = ACKADEM.Worksheets(1)
        EXCELS.PageSetup.TopMargin = 5
        EXCELS.PageSetup.BottomMargin = 5
        EXCELS.PageSetup.Orientation = 1
        ' Column A holds the day names. B to Q hold periods 1 to 16, one column each, so period n
        ' lands in column n + 1.
        ACEXCEL.Columns("A").columnwidth = 9
        ACEXCEL.Columns("B").columnwidth = 5
        ACEXCEL.Columns("C").columnwidth = 5
        ACEXCEL.Columns("D").columnwidth = 5
        ACEXCEL.Columns("E").columnwidth = 5
        ACEXCEL.Columns("F").columnwidth = 5
        ACEXCEL.Columns("G").columnwidth = 5
        ACEXCEL.Columns("H").columnwidth = 5
        ACEXCEL.Columns("I").columnwidth = 5
        ACEXCEL.Columns("J").columnwidth = 5
        ACEXCEL.Columns("K").columnwidth = 5
        ACEXCEL.Columns("L").columnwidth = 5
        ACEXCEL.Columns("M").columnwidth = 5
        ACEXCEL.Columns("N").columnwidth = 5
        ACEXCEL.Columns("O").columnwidth = 5
        ACEXCEL.Columns("P").columnwidth = 5
        ACEXCEL.Columns("Q").columnwidth = 5

        ' The template table is built once, to the side in columns 51 to 67 (AY to BO), rows 1 to
        ' 10. It has a header of period numbers, a weekday time row, a weekend time row and seven
        ' day-name rows. Each letter pastes it so that column 51 lands in A.
        ACEXCEL.Cells(1, 51).Value = "Ders"
        ACEXCEL.Cells(1, 52).Value = "1"
        ACEXCEL.Cells(1, 53).Value = "2"
        ACEXCEL.Cells(1, 54).Value = "3"
        ACEXCEL.Cells(1, 55).Value = "4"
        ACEXCEL.Cells(1, 56).Value = "5"
        ACEXCEL.Cells(1, 57).Value = "6"
        ACEXCEL.Cells(1, 58).Value = "7"
        ACEXCEL.Cells(1, 59).Value = "8"
        ACEXCEL.Cells(1, 60).Value = "9"
        ACEXCEL.Cells(1, 61).Value = "10"
        ACEXCEL.Cells(1, 62).Value = "11"
        ACEXCEL.Cells(1, 63).Value = "12"
        ACEXCEL.Cells(1, 64).Value = "13"
        ACEXCEL.Cells(1, 65).Value = "14"
        ACEXCEL.Cells(1, 66).Value = "15"
        ACEXCEL.Cells(1, 67).Value = "16"
        ACEXCEL.Cells(2, 51).Value = "H.İÇİ"

        ' For period n = QSAAT − 1, weekday start and end times come from rows n − 1 and n + 15 of
        ' TABLO_SAATDataGridView, and weekend times from rows n + 31 and n + 47. The grid
        ' therefore needs at least 64 rows. Period 1 reads rows 0 and 16 and writes to column 52.
        For QSAAT As Integer = 2 To 17
            SAATMK = Trim(TABLO_SAATDataGridView.Rows.Item(QSAAT - 2).Cells(1).Value) + " " + Trim(TABLO_SAATDataGridView.Rows.Item(QSAAT + 14).Cells(1).Value)
            ' When both halves are the bare ":" value, the joined text is ": :" and the cell is
            ' left blank.
            If (SAATMK <> ": :") Then
                ACEXCEL.Cells(2, QSAAT + 50).Value = SAATMK
            End If
        Next
        ACEXCEL.Cells(3, 51).Value = "H.SONU"

        For QSAAT As Integer = 2 To 17
            ' Weekend times use the third and fourth blocks of 16 rows, so period 16 reads rows 47
            ' and 63.
            SAATMK = Trim(TABLO_SAATDataGridView.Rows.Item(QSAAT + 30).Cells(1).Value) + " " + Trim(TABLO_SAATDataGridView.Rows.Item(QSAAT + 46).Cells(1).Value)
            If (SAATMK <> ": :") Then
                ACEXCEL.Cells(3, QSAAT + 50).Value = SAATMK
            End If
        Next
        ACEXCEL.Cells(4, 51).Value = "Pazartesi"
        ACEXCEL.Cells(5, 51).Value = "Salı"
        ACEXCEL.Cells(6, 51).Value = "Çarşamba"
        ACEXCEL.Cells(7, 51).Value = "Perşembe"
        ACEXCEL.Cells(8, 51).Value = "Cuma"
        ACEXCEL.Cells(9, 51).Value = "Cumartesi"
        ACEXCEL.Cells(10, 51).Value = "Pazar"
        ' The count is taken after the trailing blank row has been removed, so it equals the
        ' number of real teachers.
        OGRSAYISI = DataGridView1.Rows.Count

        For ACKADEMR As Integer = 0 To OGRSAYISI - 1
            ' This is the teacher's source row, using the same + 6 offset as when the list was
            ' read.
            ACEXCELM = ACKADEMR + 6
            OGRETMEN = Trim(DataGridView1.Rows.Item(ACKADEMR).Cells(0).Value)
            ' Ogretmen_Bul fills the ogretmen_bilgi table by teacher name, and the values are read
            ' back through Ogretmen_bilgiDataGridView, so that grid must display this table. Its
            ' cells 2, 3 and 6 become the class, club and duty lines, which print with empty
            ' values when nothing matches.
            Ogretmen_bilgiTableAdapter.Ogretmen_Bul(Me.AsistanDataSet.ogretmen_bilgi, OGRETMEN)
            If (Ogretmen_bilgiDataGridView.Rows.Count > 0) Then
                SINIF = Trim(Ogretmen_bilgiDataGridView.Rows.Item(0).Cells(2).Value)
                EKOL = Trim(Ogretmen_bilgiDataGridView.Rows.Item(0).Cells(3).Value)
                ARNOBET = Trim(Ogretmen_bilgiDataGridView.Rows.Item(0).Cells(6).Value)
            Else
                SINIF = ""
                EKOL = ""
                ARNOBET = ""
            End If

            ' Every line is written twice, at SATIRSS and SATIRSS + 21, so the second copy
            ' duplicates the first 21 rows lower. The three heading lines are merged across
            ' columns A to N.
            ACEXCEL.Cells(SATIRSS, 1).Value = "T.C."
            ACEXCEL.Cells(SATIRSS + 1, 1).Value = UCase(BACKAM) + " KAYMAKAMLIĞI"
            ACEXCEL.Cells(SATIRSS + 21, 1).Value = "T.C."
            ACEXCEL.Cells(SATIRSS + 22, 1).Value = UCase(BACKAM) + " KAYMAKAMLIĞI"
            ACEXCEL.Range(ACEXCEL.Cells(SATIRSS, 1), ACEXCEL.Cells(SATIRSS, 14)).Select()
            ACEXCEL.Selection.Merge()
            ACEXCEL.Selection.horizontalAlignment = 3
            ACEXCEL.Range(ACEXCEL.Cells(SATIRSS + 1, 1), ACEXCEL.Cells(SATIRSS + 1, 14)).Select()
            ACEXCEL.Selection.Merge()
            ACEXCEL.Selection.horizontalAlignment = 3
            ACEXCEL.Range(ACEXCEL.Cells(SATIRSS + 21, 1), ACEXCEL.Cells(SATIRSS + 21, 14)).Select()
            ACEXCEL.Selection.Merge()
            ACEXCEL.Selection.horizontalAlignment = 3
            ACEXCEL.Range(ACEXCEL.Cells(SATIRSS + 22, 1), ACEXCEL.Cells(SATIRSS + 22, 14)).Select()
            ACEXCEL.Selection.Merge()
            ACEXCEL.Selection.horizontalAlignment = 3

            ACEXCEL.Cells(SATIRSS + 2, 1).Value = UCase(CADCL)
            ACEXCEL.Cells(SATIRSS + 23, 1).Value = UCase(CADCL)
            ACEXCEL.Range(ACEXCEL.Cells(SATIRSS + 2, 1), ACEXCEL.Cells(SATIRSS + 2, 14)).Select()
            ACEXCEL.Selection.Merge()
            ACEXCEL.Selection.horizontalAlignment = 3
            ACEXCEL.Range(ACEXCEL.Cells(SATIRSS + 23, 1), ACEXCEL.Cells(SATIRSS + 23, 14)).Select()
            ACEXCEL.Selection.Merge()
            ACEXCEL.Selection.horizontalAlignment = 3

            ' Moves to the four information lines: number, subject, addressee and start date on
            ' the left, and class, club and duty from column F.
            SATIRSS = SATIRSS + 3
            ACEXCEL.Cells(SATIRSS, 1).Value = "Sayı : " + "" + Trim(TextBox1.Text)
            ACEXCEL.Cells(SATIRSS, 6).Value = "Sınıf Öğretmenliği : " + SINIF
            ACEXCEL.Cells(SATIRSS + 1, 1).Value = "Konu : " + "Haftalık Ders Programı"
            ACEXCEL.Cells(SATIRSS + 1, 6).Value = "Eğitici Kolu (Kulüp) : " + EKOL
            ACEXCEL.Cells(SATIRSS + 2, 1).Value = "Sayın " + UCase(OGRETMEN)
            ACEXCEL.Cells(SATIRSS + 2, 6).Value = "Nöbeti : " + ARNOBET
            ' CDate parses the picker's text and CStr formats it back with the current culture, so
            ' the text must be a valid date or this line throws.
            ACEXCEL.Cells(SATIRSS + 3, 1).Value = CStr(CDate(DateTimePicker1.Text)) + " Tarihinde Başlayan Ders Programınız Aşağıdaki Gibidir."
            ACEXCEL.Cells(SATIRSS + 3, 12).Value = "Kaşif ders programı"

            ACEXCEL.Cells(SATIRSS + 21, 1).Value = "Sayı : " + "" + Trim(TextBox1.Text)
            ACEXCEL.Cells(SATIRSS + 21, 6).Value = "Sınıf Öğretmenliği : " + SINIF
            ACEXCEL.Cells(SATIRSS + 22, 1).Value = "Konu : " + "Haftalık Ders Programı"
            ACEXCEL.Cells(SATIRSS + 22, 6).Value = "Eğitici Kolu (Kulüp) : " + EKOL
            ACEXCEL.Cells(SATIRSS + 23, 1).Value = "Sayın " + UCase(OGRETMEN)
            ACEXCEL.Cells(SATIRSS + 23, 6).Value = "Nöbeti : " + ARNOBET
            ACEXCEL.Cells(SATIRSS + 24, 1).Value = CStr(CDate(DateTimePicker1.Text)) + " Tarihinde Başlayan Ders Programınız Aşağıdaki Gibidir."
            ACEXCEL.Cells(SATIRSS + 24, 12).Value = "Kaşif ders programı"

            ' ARISSS marks the first table row, at the letter's start row + 7, and is reused below
            ' for borders, row heights and fonts.
            SATIRSS = SATIRSS + 4
            ARISSS = SATIRSS

            ' The template is copied once and pasted into the current selection for each copy,
            ' giving a 10-row block over columns A to Q.
            ACEXCEL.Range(ACEXCEL.Cells(1, 51), ACEXCEL.Cells(10, 67)).Copy()

            ACEXCEL.Range(ACEXCEL.Cells(SATIRSS, 1), ACEXCEL.Cells(SATIRSS + 9, 17)).Select()
            EXCELS.Paste()
            ACEXCEL.Range(ACEXCEL.Cells(SATIRSS + 21, 1), ACEXCEL.Cells(SATIRSS + 30, 17)).Select()
            EXCELS.Paste()

            ' Skips the header row and the two time rows so that SATIRSS points at the Monday row.
            SATIRSS = SATIRSS + 3

            ' ACMSTM restarts at column 4 for each teacher and moves one column per grid row,
            ' mirroring the header scan, even when the cell is empty. If Monday has 8 periods,
            ' Tuesday's first lesson is read from column 12.
            ACMSTM = 4

            If (PAZARTESI.Rows.Count > 0) Then
                For ARSATIR As Integer = 0 To (PAZARTESI.Rows.Count - 1)
                    ' The period number selects the target column: period 3 goes to column 4,
                    ' under the pasted "3" header.
                    DIKEYSAAT = PAZARTESI.Rows.Item(ARSATIR).Cells(0).Value
                    ARISAK = Trim(ACEXCELS.Cells(ACEXCELM, ACMSTM).Value)
                    If (Len(ARISAK) > 0) Then
                        ' Aradaki boşlukları sileceğiz
                        ARISAK = ARISAK.Replace("                ", " ")
                        ' Each run of exactly sixteen spaces becomes a single space, so a run of
                        ' thirty-two leaves two spaces.
                        ACEXCEL.Cells(SATIRSS, DIKEYSAAT + 1).Value = ARISAK
                        ACEXCEL.Cells(SATIRSS + 21, DIKEYSAAT + 1).Value = ARISAK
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
                    ACMSTM = ACMSTM + 1
                Next ARSATIR
            End If
            ' Each day advances SATIRSS by one row even when its grid is empty, so every day keeps
            ' its fixed row in the pasted table.
            SATIRSS = SATIRSS + 1

            If (SALI.Rows.Count > 0) Then
                ' Tuesday through Sunday repeat the Monday logic, reading on from the column where
                ' ACMSTM stopped.
                For ARSATIR As Integer = 0 To (SALI.Rows.Count - 1)
                    DIKEYSAAT = SALI.Rows.Item(ARSATIR).Cells(0).Value
                    ARISAK = Trim(ACEXCELS.Cells(ACEXCELM, ACMSTM).Value)
                    If (Len(ARISAK) > 0) Then
                        ' Aradaki boşlukları sileceğiz
                        ARISAK = ARISAK.Replace("                ", " ")
                        ACEXCEL.Cells(SATIRSS, DIKEYSAAT + 1).Value = ARISAK
                        ACEXCEL.Cells(SATIRSS + 21, DIKEYSAAT + 1).Value = ARISAK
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
                    ACMSTM = ACMSTM + 1
                Next ARSATIR
            End If
            SATIRSS = SATIRSS + 1

            If (CARSAMBA.Rows.Count > 0) Then
                For ARSATIR As Integer = 0 To (CARSAMBA.Rows.Count - 1)
                    DIKEYSAAT = CARSAMBA.Rows.Item(ARSATIR).Cells(0).Value
                    ARISAK = Trim(ACEXCELS.Cells(ACEXCELM, ACMSTM).Value)
                    If (Len(ARISAK) > 0) Then
                        ' Aradaki boşlukları sileceğiz
                        ARISAK = ARISAK.Replace("                ", " ")
                        ACEXCEL.Cells(SATIRSS, DIKEYSAAT + 1).Value = ARISAK
                        ACEXCEL.Cells(SATIRSS + 21, DIKEYSAAT + 1).Value = ARISAK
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
                    ACMSTM = ACMSTM + 1
                Next ARSATIR
            End If
            SATIRSS = SATIRSS + 1

            If (PERSEMBE.Rows.Count > 0) Then
                For ARSATIR As Integer = 0 To (PERSEMBE.Rows.Count - 1)
                    DIKEYSAAT = PERSEMBE.Rows.Item(ARSATIR).Cells(0).Value
                    ARISAK = Trim(ACEXCELS.Cells(ACEXCELM, ACMSTM).Value)
                    If (Len(ARISAK) > 0) Then
                        ' Aradaki boşlukları sileceğiz
                        ARISAK = ARISAK.Replace("                ", " ")
                        ACEXCEL.Cells(SATIRSS, DIKEYSAAT + 1).Value = ARISAK
                        ACEXCEL.Cells(SATIRSS + 21, DIKEYSAAT + 1).Value = ARISAK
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
                    ACMSTM = ACMSTM + 1
                Next ARSATIR
            End If
            SATIRSS = SATIRSS + 1

            If (CUMA.Rows.Count > 0) Then
                For ARSATIR As Integer = 0 To (CUMA.Rows.Count - 1)
                    DIKEYSAAT = CUMA.Rows.Item(ARSATIR).Cells(0).Value
                    ARISAK = Trim(ACEXCELS.Cells(ACEXCELM, ACMSTM).Value)
                    If (Len(ARISAK) > 0) Then
                        ' Aradaki boşlukları sileceğiz
                        ARISAK = ARISAK.Replace("                ", " ")
                        ACEXCEL.Cells(SATIRSS, DIKEYSAAT + 1).Value = ARISAK
                        ACEXCEL.Cells(SATIRSS + 21, DIKEYSAAT + 1).Value = ARISAK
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
                    ACMSTM = ACMSTM + 1
                Next ARSATIR
            End If
            SATIRSS = SATIRSS + 1

            If (CUMARTESI.Rows.Count > 0) Then
                For ARSATIR As Integer = 0 To (CUMARTESI.Rows.Count - 1)
                    DIKEYSAAT = CUMARTESI.Rows.Item(ARSATIR).Cells(0).Value
                    ARISAK = Trim(ACEXCELS.Cells(ACEXCELM, ACMSTM).Value)
                    If (Len(ARISAK) > 0) Then
                        ' Aradaki boşlukları sileceğiz
                        ARISAK = ARISAK.Replace("                ", " ")
                        ACEXCEL.Cells(SATIRSS, DIKEYSAAT + 1).Value = ARISAK
                        ACEXCEL.Cells(SATIRSS + 21, DIKEYSAAT + 1).Value = ARISAK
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
                    ACMSTM = ACMSTM + 1
                Next ARSATIR
            End If
            SATIRSS = SATIRSS + 1

            If (PAZAR.Rows.Count > 0) Then
                For ARSATIR As Integer = 0 To (PAZAR.Rows.Count - 1)
                    DIKEYSAAT = PAZAR.Rows.Item(ARSATIR).Cells(0).Value
                    ARISAK = Trim(ACEXCELS.Cells(ACEXCELM, ACMSTM).Value)
                    If (Len(ARISAK) > 0) Then
                        ' Aradaki boşlukları sileceğiz
                        ARISAK = ARISAK.Replace("                ", " ")
                        ACEXCEL.Cells(SATIRSS, DIKEYSAAT + 1).Value = ARISAK
                        ACEXCEL.Cells(SATIRSS + 21, DIKEYSAAT + 1).Value = ARISAK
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
                    ACMSTM = ACMSTM + 1
                Next ARSATIR
            End If
            ' After Sunday, SATIRSS sits just below the table, at the letter's start row + 17.
            SATIRSS = SATIRSS + 1

            'Toplam saati yazdıralım
            ACEXCEL.Cells(SATIRSS, 1).Value = "Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " + Trim(DataGridView1.Rows.Item(ACKADEMR).Cells(1).Value)
            ' "Aslını Aldım" and the blank date line sit two and three rows below the total,
            ' merged over A to D. The principal's name and title share those rows over K to N.
            ACEXCEL.Cells(SATIRSS + 2, 1).Value = "Aslını Aldım"

            ACEXCEL.Cells(SATIRSS + 21, 1).Value = "Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " + Trim(DataGridView1.Rows.Item(ACKADEMR).Cells(1).Value)
            ACEXCEL.Cells(SATIRSS + 23, 1).Value = "Aslını Aldım"

            ACEXCEL.Range(ACEXCEL.Cells(SATIRSS + 2, 1), ACEXCEL.Cells(SATIRSS + 2, 4)).Select()
            ACEXCEL.Selection.Merge()
            ACEXCEL.Selection.horizontalAlignment = 3
            ACEXCEL.Range(ACEXCEL.Cells(SATIRSS + 23, 1), ACEXCEL.Cells(SATIRSS + 23, 4)).Select()
            ACEXCEL.Selection.Merge()
            ACEXCEL.Selection.horizontalAlignment = 3

            ACEXCEL.Cells(SATIRSS + 3, 1).Value = "..... / ..... / ....."
            ACEXCEL.Cells(SATIRSS + 24, 1).Value = "..... / ..... / ....."
            ACEXCEL.Range(ACEXCEL.Cells(SATIRSS + 3, 1), ACEXCEL.Cells(SATIRSS + 3, 4)).Select()
            ACEXCEL.Selection.Merge()
            ACEXCEL.Selection.horizontalAlignment = 3
            ACEXCEL.Range(ACEXCEL.Cells(SATIRSS + 24, 1), ACEXCEL.Cells(SATIRSS + 24, 4)).Select()
            ACEXCEL.Selection.Merge()
            ACEXCEL.Selection.horizontalAlignment = 3

            ' Kurumun bilgilerini koyacağız
            ACEXCEL.Cells(SATIRSS + 2, 11).Value = ARGUNSS
            ACEXCEL.Cells(SATIRSS + 23, 11).Value = ARGUNSS
            ACEXCEL.Range(ACEXCEL.Cells(SATIRSS + 2, 11), ACEXCEL.Cells(SATIRSS + 2, 14)).Select()
            ACEXCEL.Selection.Merge()
            ACEXCEL.Selection.horizontalAlignment = 3
            ACEXCEL.Range(ACEXCEL.Cells(SATIRSS + 23, 11), ACEXCEL.Cells(SATIRSS + 23, 14)).Select()
            ACEXCEL.Selection.Merge()
            ACEXCEL.Selection.horizontalAlignment = 3

            ACEXCEL.Cells(SATIRSS + 3, 11).Value = "Okul Müdürü"
            ACEXCEL.Cells(SATIRSS + 24, 11).Value = "Okul Müdürü"
            ACEXCEL.Range(ACEXCEL.Cells(SATIRSS + 3, 11), ACEXCEL.Cells(SATIRSS + 3, 14)).Select()
            ACEXCEL.Selection.Merge()
            ACEXCEL.Selection.horizontalAlignment = 3
            ACEXCEL.Range(ACEXCEL.Cells(SATIRSS + 24, 11), ACEXCEL.Cells(SATIRSS + 24, 14)).Select()
            ACEXCEL.Selection.Merge()
            ACEXCEL.Selection.horizontalAlignment = 3

            ' SATIRSS − 1 is the Sunday row, so these borders span the 10-row table, and colour 0
            ' draws them black. The second range covers the same rows 21 lower.
            ACEXCEL.Range(ACEXCEL.Cells(ARISSS, 1), ACEXCEL.Cells(SATIRSS - 1, 17)).Borders.Color = 0L
            ACEXCEL.Range(ACEXCEL.Cells(ARISSS + 21, 1), ACEXCEL.Cells(SATIRSS + 20, 17)).Borders.Color = 0L

            ' The two time rows get height 26 and the seven day rows 27, leaving room for wrapped
            ' lesson text.
            ACEXCEL.Range(ACEXCEL.Cells(ARISSS + 1, 2), ACEXCEL.Cells(ARISSS + 2, 17)).rowheight = 26
            ACEXCEL.Range(ACEXCEL.Cells(ARISSS + 3, 2), ACEXCEL.Cells(SATIRSS - 1, 17)).rowheight = 27
            ACEXCEL.Range(ACEXCEL.Cells(ARISSS + 22, 2), ACEXCEL.Cells(ARISSS + 23, 17)).rowheight = 26
            ACEXCEL.Range(ACEXCEL.Cells(ARISSS + 24, 2), ACEXCEL.Cells(SATIRSS + 20, 17)).rowheight = 27

            ' Font size 9 and wrapping apply only to columns B to Q of the time and day rows, so
            ' the header row and the day names in column A keep their formatting.
            ACEXCEL.Range(ACEXCEL.Cells(ARISSS + 1, 2), ACEXCEL.Cells(SATIRSS - 1, 17)).Select()
            ACEXCEL.Selection.horizontalAlignment = 3
            ACEXCEL.Selection.Font.Size = 9
            ACEXCEL.Selection.WrapText = True
            ACEXCEL.Range(ACEXCEL.Cells(ARISSS + 22, 2), ACEXCEL.Cells(SATIRSS + 20, 17)).Select()
            ACEXCEL.Selection.horizontalAlignment = 3
            ACEXCEL.Selection.Font.Size = 9
            ACEXCEL.Selection.WrapText = True

            ' SATIRSS + 25 is the next teacher's start row. For the first teacher, starting at row
            ' 1, the copies fill rows 1 to 21 and 22 to 42, and the next teacher starts at row 43,
            ' where the page break is set.
            SATIRSS = SATIRSS + 25
            EXCELS.Rows(SATIRSS).PageBreak = -4135

            ' The percentage is 90 times the teachers done divided by the total, plus 10,
            ' truncated. With 4 teachers, it shows 55 after the second.
            Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & Chr(13) & "Lutfen Bekleyiniz..." & Chr(13) & "% " & Int((90 * (ACKADEMR + 1) / OGRSAYISI) + 10)
            ExcelBekle.Refresh()
        Next

        ' Columns are deleted from the right (Q, then P, then O) so that each index still names
        ' the intended column. A column is removed only if no teacher had a lesson in that period,
        ' and each deletion applies to every letter on the sheet.
        If (Saat16DersiVar = False) Then
            ACEXCEL.Columns(17).Delete()
        End If

        If (Saat15DersiVar = False) Then
            ACEXCEL.Columns(16).Delete()
        End If

        If (Saat14DersiVar = False) Then
            ACEXCEL.Columns(15).Delete()
        End If

        ' Each deleted column shifts the template block one column left from its original AY to BO
        ' position, so AV1:BO10 holds it however many were deleted.
        ACEXCEL.Range("AV1:BO10").Clear()

        ' Selecting A1 leaves the view at the top of the first letter when the workbook is shown.
        ACEXCEL.Range(ACEXCEL.Cells(1, 1), ACEXCEL.Cells(1, 1)).Select()

        ExcelBekle.Visible = False

        ' The output workbook is shown unsaved, and saving or printing is left to the user.
        ACEXCEL.Visible = True
        Catch ex As Exception
            ACEXCELS.Workbooks.Close()
            ACEXCELS.Quit()
            Throw
        End Try

        ' Closing and quitting the hidden source instance keeps it from staying open after the
        ' output is shown.
        ACEXCELS.Workbooks.Close()
        ACEXCELS.Quit()
        GC.Collect()
    End Sub
End Class
