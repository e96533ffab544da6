Partial Public Class Form11
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds one weekly schedule letter per teacher from the hidden source workbook, in three
    ''' passes. It reads the teacher list, then the day and hour header, then writes each teacher's
    ''' letter into a new visible workbook. The seven day grids filled from the header decide which
    ''' source column feeds which cell of every letter.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i, a, satir As Integer
        Dim oneZ As Boolean
        Dim gunadi As String
        Dim dersadi As String
        Dim ilce As String
        Dim kurumAdi As String
        Dim mudur As String
        Dim nobet As String
        Dim ii, j, col, bas_sat, ogr_sat, ilk_sat As Integer
        Dim tmp, saat As String
        Dim bittis_saati, ogretmenadi, sinifogretmenligi, kolu As String

        ' Progress runs from 0 here, to 10 after the header scan, then up to 100 spread evenly
        ' over the teachers.
        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." + Chr(13) + "Lutfen Bekleyiniz..." + Chr(13) + "% " + "0"
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()


        Dim oExcel As Object
        Dim oExcel2 As Object
        Dim oBook As Object
        Dim oSheet As Object


        ' A separate hidden instance reads the source, so the output instance created later is the
        ' only one the user sees.
        oExcel = CreateObject("Excel.Application")
        Try
        oExcel.Visible = False
        oExcel.Workbooks.Open(My.Computer.FileSystem.CurrentDirectory + "\Guncel\guncel.xlsx")


        ' The grids are cleared first so a second click does not append to the rows of the
        ' previous run.
        PAZARTESI.Rows.Clear()
        SALI.Rows.Clear()
        CARSAMBA.Rows.Clear()
        PERSEMBE.Rows.Clear()
        CUMA.Rows.Clear()
        CUMARTESI.Rows.Clear()
        PAZAR.Rows.Clear()
        DataGridView1.Rows.Clear()

        ' Cell B6 holds the first teacher name; if it is empty after trimming, the sheet is
        ' rejected before anything is written.
        If Len(Trim(oExcel.Cells(6, 2).Value)) = 0 Then
            MsgBox("          Ice Aktarmis Oldugunuz, Ogretmene Gore Carsaf Liste Excel Dosyasi Hatali veya Kasif Programi Tarafindan Olusturulmus " & _
            "Bir Dosya Degil. Lutfen Ana Sayfadaki (Sabit Bilgiler) Bolumune Girip, Kasif Programinizdan Aldiginiz En Son ve Guncel Ogretmene Gore Carsaf Liste Excel Dosyanizi, Ice Aktarma Yapiniz.", MsgBoxStyle.OkOnly, "Hata")
            ExcelBekle.Visible = False
            ' Every early exit closes the workbooks and quits the hidden instance, so no invisible
            ' instance is left running with the file open.
            oExcel.Workbooks.Close()
            oExcel.Quit()
            Exit Sub
        End If

        ' Column 2 is the teacher name and column 3 is the weekly lesson count, which is printed
        ' later in each letter's footer.
        DataGridView1.Rows.Add(Trim(oExcel.Cells(6, 2).Value), Trim(oExcel.Cells(6, 3).Value))


        satir = 0
        i = 7

        ' The loop tests the row added last and only then adds the next one. With names in rows
        ' 6–8, rows 6, 7, 8 and the blank row 9 are added, and the loop stops on that blank row.
        While (Len(Trim(DataGridView1.Rows(satir).Cells(0).Value)) > 0)
            satir = satir + 1
            DataGridView1.Rows.Add(Trim(oExcel.Cells(i, 2).Value), Trim(oExcel.Cells(i, 3).Value))
            i = i + 1
        End While

        ' Removes the blank row that ended the loop, leaving exactly one grid row per teacher, in
        ' source row order.
        If DataGridView1.Rows.Count > 0 Then
            DataGridView1.Rows.RemoveAt(DataGridView1.Rows.Count - 1)
        End If


        j = 4

        ' Column 4 onward holds day names in row 4 and hour labels in row 5. A column counts as
        ' long as either row has text, so columns that show only an hour label are still scanned.
        While ((Len(Trim(oExcel.Cells(4, j).Value)) > 0) Or (Len(Trim(oExcel.Cells(5, j).Value)) > 0))

            tmp = Trim(oExcel.Cells(4, j).Value)
            ' A day name appears only where a new day starts, so gunadi carries it over the
            ' following hour-only columns.
            If (Len(tmp) > 0) Then gunadi = tmp

            If Trim(gunadi) = "PAZARTESİ" Then
                saat = oExcel.Cells(5, j).Value
                ' Keeps the first two characters of the hour label, trimmed: a label starting "7 "
                ' gives "7" and one starting "12" gives "12". A label shorter than two characters
                ' makes Substring throw.
                PAZARTESI.Rows.Add(Trim(saat.Substring(0, 2)))
            End If

            If Trim(gunadi) = "SALI" Then
                saat = oExcel.Cells(5, j).Value
                SALI.Rows.Add(Trim(saat.Substring(0, 2)))
            End If

            If Trim(gunadi) = "ÇARŞAMBA" Then
                saat = oExcel.Cells(5, j).Value
                CARSAMBA.Rows.Add(Trim(saat.Substring(0, 2)))
            End If

            If Trim(gunadi) = "PERŞEMBE" Then
                saat = oExcel.Cells(5, j).Value
                PERSEMBE.Rows.Add(Trim(saat.Substring(0, 2)))
            End If

            If Trim(gunadi) = "CUMA" Then
                saat = oExcel.Cells(5, j).Value
                CUMA.Rows.Add(Trim(saat.Substring(0, 2)))
            End If

            If Trim(gunadi) = "CUMARTESİ" Then
                saat = oExcel.Cells(5, j).Value
                CUMARTESI.Rows.Add(Trim(saat.Substring(0, 2)))
            End If

            If Trim(gunadi) = "PAZAR" Then
                saat = oExcel.Cells(5, j).Value
                PAZAR.Rows.Add(Trim(saat.Substring(0, 2)))
            End If

            j = j + 1
        End While


        ' j never moved, so column 4 had neither a day name nor an hour label.
        If j = 4 Then
            MsgBox("          Excel Tablonuzda Haftanin Gunlerine Ait Ders Bulunamadi.", MsgBoxStyle.OkOnly, "Hata")
            ExcelBekle.Visible = False
            oExcel.Workbooks.Close()
            oExcel.Quit()
            Exit Sub
        End If

        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." + Chr(13) + "Lutfen Bekleyiniz..." + Chr(13) + "% " + "10"
        ExcelBekle.Refresh()


        bas_sat = 1
        oneZ = False

        Dim Saat14DersiVar, Saat15DersiVar, Saat16DersiVar As Boolean

        Saat14DersiVar = False
        Saat15DersiVar = False
        Saat16DersiVar = False

        ' Only row 0 of the institution grid is used; its cells 0, 5 and 6 feed the letter header
        ' and the signature block.
        kurumAdi = Trim(KurumBilgiDataGridView.Rows(0).Cells(0).Value)
        ilce = Trim(KurumBilgiDataGridView.Rows(0).Cells(5).Value)
        mudur = Trim(KurumBilgiDataGridView.Rows(0).Cells(6).Value)

        ' The output goes to a second instance, which is made visible at the end and left open for
        ' the user.
        oExcel2 = CreateObject("Excel.Application")
        oBook = oExcel2.Workbooks.Add
        oSheet = oBook.Worksheets(1)

        oSheet.PageSetup.TopMargin = 5
        oSheet.PageSetup.BottomMargin = 5
        oSheet.PageSetup.Orientation = 1

        ' Column A holds the day names and B–Q hold hours 1–16; A–N is also the width over which
        ' the header lines are merged.
        oExcel2.Columns("A").columnwidth = 9
        oExcel2.Columns("B").columnwidth = 5
        oExcel2.Columns("C").columnwidth = 5
        oExcel2.Columns("D").columnwidth = 5
        oExcel2.Columns("E").columnwidth = 5
        oExcel2.Columns("F").columnwidth = 5
        oExcel2.Columns("G").columnwidth = 5
        oExcel2.Columns("H").columnwidth = 5
        oExcel2.Columns("I").columnwidth = 5
        oExcel2.Columns("J").columnwidth = 5
        oExcel2.Columns("K").columnwidth = 5
        oExcel2.Columns("L").columnwidth = 5
        oExcel2.Columns("M").columnwidth = 5
        oExcel2.Columns("N").columnwidth = 5
        oExcel2.Columns("O").columnwidth = 5
        oExcel2.Columns("P").columnwidth = 5
        oExcel2.Columns("Q").columnwidth = 5

        ' Rows 1–10 of columns 51–67 form a template table: the hour numbers, two time rows and
        ' the seven day names. It is copied into every letter and cleared at the end.
        oExcel2.Cells(1, 51).Value = "Ders"
        oExcel2.Cells(1, 52).Value = "1"
        oExcel2.Cells(1, 53).Value = "2"
        oExcel2.Cells(1, 54).Value = "3"
        oExcel2.Cells(1, 55).Value = "4"
        oExcel2.Cells(1, 56).Value = "5"
        oExcel2.Cells(1, 57).Value = "6"
        oExcel2.Cells(1, 58).Value = "7"
        oExcel2.Cells(1, 59).Value = "8"
        oExcel2.Cells(1, 60).Value = "9"
        oExcel2.Cells(1, 61).Value = "10"
        oExcel2.Cells(1, 62).Value = "11"
        oExcel2.Cells(1, 63).Value = "12"
        oExcel2.Cells(1, 64).Value = "13"
        oExcel2.Cells(1, 65).Value = "14"
        oExcel2.Cells(1, 66).Value = "15"
        oExcel2.Cells(1, 67).Value = "16"
        oExcel2.Cells(2, 51).Value = "H.İÇİ"

        For j = 2 To 17
            ' TABLO_SAATDataGridView rows 0–15 and 16–31 give the two values for hours 1–16 on the
            ' first time row. Values "08:30" and "09:10" produce "08:30 09:10".
            bittis_saati = Trim(TABLO_SAATDataGridView.Rows(j - 2).Cells(1).Value) + " " + Trim(TABLO_SAATDataGridView.Rows(j + 14).Cells(1).Value)
            ' When both values trim to ":", the joined text is ": :" and that hour's time cell
            ' stays empty.
            If (bittis_saati <> ": :") Then
                oExcel2.Cells(2, j + 50).Value = bittis_saati
            End If
        Next

        oExcel2.Cells(3, 51).Value = "H.SONU"

        For j = 2 To 17
            ' The second time row takes hours 1–16 from grid rows 32–47 and 48–63.
            bittis_saati = Trim(TABLO_SAATDataGridView.Rows(j + 30).Cells(1).Value) + " " + Trim(TABLO_SAATDataGridView.Rows(j + 46).Cells(1).Value)
            If (bittis_saati <> ": :") Then
                oExcel2.Cells(3, j + 50).Value = bittis_saati
            End If
        Next

        oExcel2.Cells(4, 51).Value = "Pazartesi"
        oExcel2.Cells(5, 51).Value = "Salı"
        oExcel2.Cells(6, 51).Value = "Çarşamba"
        oExcel2.Cells(7, 51).Value = "Perşembe"
        oExcel2.Cells(8, 51).Value = "Cuma"
        oExcel2.Cells(9, 51).Value = "Cumartesi"
        oExcel2.Cells(10, 51).Value = "Pazar"

        a = DataGridView1.Rows.Count
        For i = 0 To a - 1
            ' Teacher i's lessons are in source row i + 6, because the teacher list starts at row
            ' 6.
            ogr_sat = i + 6
            ogretmenadi = Trim(DataGridView1.Rows(i).Cells(0).Value)
            ' Looks up the teacher by name and reads the first result row. If nothing matches, the
            ' three fields print as empty after their labels.
            Ogretmen_bilgiTableAdapter.Ogretmen_Bul(AsistanDataSet.ogretmen_bilgi, ogretmenadi)
            If Ogretmen_bilgiDataGridView.Rows.Count > 0 Then
                sinifogretmenligi = Trim(Ogretmen_bilgiDataGridView.Rows(0).Cells(2).Value)
                kolu = Trim(Ogretmen_bilgiDataGridView.Rows(0).Cells(3).Value)
                nobet = Trim(Ogretmen_bilgiDataGridView.Rows(0).Cells(6).Value)
            Else
                sinifogretmenligi = ""
                kolu = ""
                nobet = ""
            End If
            ' Header layout: three centred lines merged across A–N, then four lines of two columns
            ' each, with the left text in A and the right text in F.
            oExcel2.Range(oExcel2.Cells(bas_sat, 1), oExcel2.Cells(bas_sat, 14)).Merge
            oExcel2.Cells(bas_sat, 1).horizontalAlignment = 3
            oExcel2.Cells(bas_sat, 1).Value() = "T.C."
            bas_sat = bas_sat + 1
            oExcel2.Range(oExcel2.Cells(bas_sat, 1), oExcel2.Cells(bas_sat, 14)).Merge
            oExcel2.Cells(bas_sat, 1).horizontalAlignment = 3
            oExcel2.Cells(bas_sat, 1).Value() = UCase(ilce) & " KAYMAKAMLIĞI"
            oExcel2.Range(oExcel2.Cells(bas_sat + 1, 1), oExcel2.Cells(bas_sat + 1, 14)).Merge
            oExcel2.Cells(bas_sat + 1, 1).horizontalAlignment = 3
            oExcel2.Cells(bas_sat + 1, 1).Value() = UCase(kurumAdi)
            bas_sat = bas_sat + 2
            oExcel2.Cells(bas_sat, 1).Value() = "Sayı : " + Trim(TextBox1.Text)
            oExcel2.Cells(bas_sat, 6).Value() = "Sınıf Öğretmenliği : " + sinifogretmenligi
            oExcel2.Cells(bas_sat + 1, 1).Value() = "Konu : Haftalık Ders Programı"
            oExcel2.Cells(bas_sat + 1, 6).Value() = "Eğitici Kolu (Kulüp) : " + kolu
            oExcel2.Cells(bas_sat + 2, 1).Value() = "Sayın " + UCase(ogretmenadi)
            oExcel2.Cells(bas_sat + 2, 6).Value() = "Nöbeti : " + nobet
            ' The picker text is parsed to a date and turned back into text, so it prints in the
            ' current culture's date format.
            oExcel2.Cells(bas_sat + 3, 1).Value() = CStr(CDate(DateTimePicker1.Text)) + " Tarihinde Başlayan Ders Programınız Aşağıdaki Gibidir."
            oExcel2.Cells(bas_sat + 3, 12).Value() = "Kaşif ders programı"

            bas_sat = bas_sat + 4

            ' ilk_sat marks the table's first row, the hour-number row, and is used later for
            ' borders and row heights.
            ilk_sat = bas_sat

            ' Pastes the 10-row template at the current row. For the first letter that is row 8,
            ' below the 7 header rows, and it does not reach the template area at column 51.
            oExcel2.Range(oExcel2.Cells(1, 51), oExcel2.Cells(10, 67)).Copy()
            oExcel2.Range(oExcel2.Cells(bas_sat, 1), oExcel2.Cells(bas_sat + 9, 17)).Select
            oSheet.Paste

            ' Skips the hour-number row and the two time rows, so bas_sat now points at the Monday
            ' row.
            bas_sat = bas_sat + 3

            ' ii walks the source columns from 4 without resetting between days. It therefore
            ' follows the order the day grids were filled, which was Monday through Sunday in
            ' header order. This matches the source only when the source's day blocks run in that
            ' order and every scanned column belongs to one of the seven names.
            ii = 4 '4. Satirdan baslayarak yaziyoruz.

            If PAZARTESI.Rows.Count > 0 Then
                For j = 0 To PAZARTESI.Rows.Count - 1

                    ' col is the hour number stored as text and is used as an integer. Hour n goes
                    ' to column n + 1 because column 1 holds the day names, so hour 3 lands in
                    ' column D, under the header "3".
                    col = PAZARTESI.Rows(j).Cells(0).Value
                    dersadi = Trim(oExcel.Cells(ogr_sat, ii).Value)

                    If Len(dersadi) > 0 Then

                        ' Collapses each run of sixteen spaces in the lesson text into one space.
                        dersadi = dersadi.Replace("                ", " ")

                        oExcel2.Cells(bas_sat, col + 1).Value() = dersadi

                        ' Hours 14, 15 and 16 (output columns 15–17) are tracked across all
                        ' teachers and all days. A column is kept if any teacher has any lesson in
                        ' that hour.
                        If col = 14 Then
                            Saat14DersiVar = True
                        End If

                        If col = 15 Then
                            Saat15DersiVar = True
                        End If

                        If col = 16 Then
                            Saat16DersiVar = True
                        End If

                    End If

                    ' ii advances even when the cell is empty, so the next hour still reads its
                    ' own source column.
                    ii = ii + 1

                Next

            End If

            ' Each day, whether or not it had lessons, takes one table row, so the Monday–Sunday
            ' rows always line up with the template's labels.
            bas_sat = bas_sat + 1

            If SALI.Rows.Count > 0 Then

                For j = 0 To SALI.Rows.Count - 1

                    col = SALI.Rows(j).Cells(0).Value
                    dersadi = Trim(oExcel.Cells(ogr_sat, ii).Value)

                    If (Len(dersadi) > 0) Then

                        dersadi = dersadi.Replace("                ", " ")

                        oExcel2.Cells(bas_sat, col + 1).Value() = dersadi

                        If col = 14 Then
                            Saat14DersiVar = True
                        End If

                        If col = 15 Then
                            Saat15DersiVar = True
                        End If

                        If col = 16 Then
                            Saat16DersiVar = True
                        End If

                    End If

                    ii = ii + 1

                Next

            End If

            bas_sat = bas_sat + 1

            If CARSAMBA.Rows.Count > 0 Then

                For j = 0 To CARSAMBA.Rows.Count - 1

                    col = CARSAMBA.Rows(j).Cells(0).Value
                    dersadi = Trim(oExcel.Cells(ogr_sat, ii).Value)

                    If (Len(dersadi) > 0) Then

                        dersadi = dersadi.Replace("                ", " ")

                        oExcel2.Cells(bas_sat, col + 1).Value() = dersadi

                        If col = 14 Then
                            Saat14DersiVar = True
                        End If

                        If col = 15 Then
                            Saat15DersiVar = True
                        End If

                        If col = 16 Then
                            Saat16DersiVar = True
                        End If

                    End If

                    ii = ii + 1

                Next

            End If

            bas_sat = bas_sat + 1

            If PERSEMBE.Rows.Count > 0 Then

                For j = 0 To PERSEMBE.Rows.Count - 1

                    col = PERSEMBE.Rows(j).Cells(0).Value
                    dersadi = Trim(oExcel.Cells(ogr_sat, ii).Value)

                    If Len(dersadi) > 0 Then

                        dersadi = dersadi.Replace("                ", " ")

                        oExcel2.Cells(bas_sat, col + 1).Value() = dersadi

                        If col = 14 Then
                            Saat14DersiVar = True
                        End If

                        If col = 15 Then
                            Saat15DersiVar = True
                        End If

                        If col = 16 Then
                            Saat16DersiVar = True
                        End If

                    End If

                    ii = ii + 1

                Next

            End If

            bas_sat = bas_sat + 1

            If CUMA.Rows.Count > 0 Then

                For j = 0 To CUMA.Rows.Count - 1

                    col = CUMA.Rows(j).Cells(0).Value
                    dersadi = Trim(oExcel.Cells(ogr_sat, ii).Value)

                    If Len(dersadi) > 0 Then

                        dersadi = dersadi.Replace("                ", " ")

                        oExcel2.Cells(bas_sat, col + 1).Value() = dersadi

                        If col = 14 Then
                            Saat14DersiVar = True
                        End If

                        If col = 15 Then
                            Saat15DersiVar = True
                        End If

                        If col = 16 Then
                            Saat16DersiVar = True
                        End If

                    End If

                    ii = ii + 1

                Next

            End If

            bas_sat = bas_sat + 1

            If CUMARTESI.Rows.Count > 0 Then

                For j = 0 To CUMARTESI.Rows.Count - 1

                    col = CUMARTESI.Rows(j).Cells(0).Value
                    dersadi = Trim(oExcel.Cells(ogr_sat, ii).Value)

                    If (Len(dersadi) > 0) Then

                        dersadi = dersadi.Replace("                ", " ")

                        oExcel2.Cells(bas_sat, col + 1).Value() = dersadi

                        If col = 14 Then
                            Saat14DersiVar = True
                        End If

                        If col = 15 Then
                            Saat15DersiVar = True
                        End If

                        If col = 16 Then
                            Saat16DersiVar = True
                        End If

                    End If

                    ii = ii + 1

                Next

            End If

            bas_sat = bas_sat + 1

            If PAZAR.Rows.Count > 0 Then

                For j = 0 To PAZAR.Rows.Count - 1

                    col = PAZAR.Rows(j).Cells(0).Value
                    dersadi = Trim(oExcel.Cells(ogr_sat, ii).Value)

                    If Len(dersadi) > 0 Then

                        dersadi = dersadi.Replace("                ", " ")

                        oExcel2.Cells(bas_sat, col + 1).Value() = dersadi

                        If col = 14 Then
                            Saat14DersiVar = True
                        End If

                        If col = 15 Then
                            Saat15DersiVar = True
                        End If

                        If col = 16 Then
                            Saat16DersiVar = True
                        End If

                    End If

                    ii = ii + 1

                Next

            End If

            bas_sat = bas_sat + 1

            ' The footer starts just below the Sunday row. It holds the weekly count, then two
            ' rows later two merged signature blocks: A–D on the left and K–N on the right.
            oExcel2.Cells(bas_sat, 1).Value() = "Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " + Trim(DataGridView1.Rows(i).Cells(1).Value)
            oExcel2.Cells(bas_sat + 2, 1).Value() = "Aslını Aldım"
            oExcel2.Range(oExcel2.Cells(bas_sat + 2, 1), oExcel2.Cells(bas_sat + 2, 4)).Select
            oExcel2.Selection.Merge
            oExcel2.Selection.horizontalAlignment = 3
            oExcel2.Cells(bas_sat + 3, 1).Value() = "..... / ..... / ....."
            oExcel2.Range(oExcel2.Cells(bas_sat + 3, 1), oExcel2.Cells(bas_sat + 3, 4)).Select
            oExcel2.Selection.Merge
            oExcel2.Selection.horizontalAlignment = 3
            oExcel2.Cells(bas_sat + 2, 11).Value() = mudur
            oExcel2.Range(oExcel2.Cells(bas_sat + 2, 11), oExcel2.Cells(bas_sat + 2, 14)).Select
            oExcel2.Selection.Merge
            oExcel2.Selection.horizontalAlignment = 3
            oExcel2.Cells(bas_sat + 3, 11).Value() = "Okul Müdürü"
            oExcel2.Range(oExcel2.Cells(bas_sat + 3, 11), oExcel2.Cells(bas_sat + 3, 14)).Select
            oExcel2.Selection.Merge
            oExcel2.Selection.horizontalAlignment = 3

            ' ilk_sat through bas_sat − 1 spans exactly the 10 table rows; the borders are
            ' coloured 0.
            oExcel2.Range(oExcel2.Cells(ilk_sat, 1), oExcel2.Cells(bas_sat - 1, 17)).Borders.Color = 0L
            ' Row height is set on whole sheet rows: 27 for the seven day rows and 26 for the two
            ' time rows.
            oExcel2.Range(oExcel2.Cells(ilk_sat + 3, 2), oExcel2.Cells(bas_sat - 1, 17)).rowheight = 27
            oExcel2.Range(oExcel2.Cells(ilk_sat + 1, 2), oExcel2.Cells(ilk_sat + 2, 17)).rowheight = 26
            oExcel2.Range(oExcel2.Cells(ilk_sat + 1, 2), oExcel2.Cells(bas_sat - 1, 17)).Select
            oExcel2.Selection.horizontalAlignment = 3
            oExcel2.Selection.Font.Size = 9
            oExcel2.Selection.WrapText = True

            ' Moves past the four footer rows. The extra row added below makes each letter 21 rows
            ' plus one blank, so the second letter starts at row 22.
            bas_sat = bas_sat + 3

            ' oneZ alternates between letters. After every second letter, the PageBreak property
            ' is set on the next starting row (43, 85, …), so each page holds two letters.
            If oneZ = False Then
                bas_sat = bas_sat + 1
                oneZ = True
            Else
                bas_sat = bas_sat + 1
                oSheet.Rows(bas_sat).PageBreak = -4135
                oneZ = False
            End If

            ' Int truncates the value: with three teachers, the first finished letter shows 40 and
            ' the last shows 100. B6 was checked as non-empty, so a is at least 1.
            ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." + Chr(13) + "Lutfen Bekleyiniz..." + Chr(13) + "% " + CStr(Int(((90 * (i + 1) / a) + 10)))
            ExcelBekle.Refresh()

        Next

        ' Columns are deleted from the right (17, then 16, then 15) so each deletion leaves the
        ' indexes of the others unchanged. Deleting a whole column removes it from every letter on
        ' the sheet.
        If Saat16DersiVar = False Then
            oExcel2.Columns(17).Delete()
        End If

        If Saat15DersiVar = False Then
            oExcel2.Columns(16).Delete()
        End If

        If Saat14DersiVar = False Then
            oExcel2.Columns(15).Delete()
        End If

        ' AV1:BO10 is columns 48–67. However many hour columns were deleted, the template block
        ' that began at 51–67 lies within this range.
        oExcel2.Range("AV1:BO10").Clear()

        oExcel2.Range(oExcel2.Cells(1, 1), oExcel2.Cells(1, 1)).Select

        ExcelBekle.Visible = False

        ' The output workbook stays open and visible and is never saved here. The source instance
        ' is closed and quit, and GC.Collect runs afterwards to collect its released references.
        oExcel2.Visible = True
        oExcel.Workbooks.Close()
        oExcel.Quit()
        GC.Collect()
        Catch ex As Exception
            ExcelBekle.Visible = False
            oExcel.Workbooks.Close()
            oExcel.Quit()
            Throw
        End Try

    End Sub
End Class
