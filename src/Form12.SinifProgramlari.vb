Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one output workbook from the exported class schedule sheet. It reads each class's
    ''' name and total hours, and maps every source column to a day and period number. Then, for
    ''' each class, it writes a header, a copy of the day-by-period template grid, the lesson codes,
    ''' a footer with a signature block and a course list with teacher names. Finally it deletes
    ''' period columns 14–16 if no class used them and shows the new workbook.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & Chr(13) & "Lutfen Bekleyiniz..." & Chr(13) & "% 0"
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim uzman As String
        Dim sira, sira7, artis1, sira3 As Integer
        Dim Mudur_Adi, Kurum_Adi, Ilce_Adi, Kod, ogretmen, Kodu, aa As String
        Dim ii, sonsatir, ogretmen_say1, baslangic As Integer
        Dim ogretmen_say, son_idari_mudur, DEGER, ayraci As Integer
        Dim Cells4, gun, saat As String
        Dim dizi_ogretmenleri(), dizi1() As String
        Dim Saat14DersiVar, Saat15DersiVar, Saat16DersiVar, uzman_farki4 As Boolean
        ' The source workbook opens in a hidden Excel instance, and every later Excel.Cells read
        ' goes to its active sheet. The sheet must exist under the Guncel folder of the current
        ' directory, or Open fails before any check runs.
        Dim Excel As Object = CreateObject("Excel.Application") : Excel.Visible = False : Excel.Workbooks.Open(My.Computer.FileSystem.CurrentDirectory & "\Guncel\guncels.xlsx")
        Dim oApp As Object = Nothing
        Try

        ' The day grids and class list are cleared first, so pressing the button again does not
        ' stack rows from an earlier run.
        PAZARTESI.Rows.Clear() : SALI.Rows.Clear() : CARSAMBA.Rows.Clear() : PERSEMBE.Rows.Clear() : CUMA.Rows.Clear() : CUMARTESI.Rows.Clear()
        PAZAR.Rows.Clear() : DataGridView1.Rows.Clear()
        ' An empty C6 means the file is rejected, because class names must start at row 6. The
        ' source Excel instance is closed and quit before leaving.
        If Len(Trim(Excel.Cells(6, 3).Value)) = 0 Then
            MsgBox("          Ice Aktarmis Oldugunuz, Sinifa Gore Carsaf Liste Excel Dosyasi Hatali veya Kasif Programi Tarafindan Olusturulmus Bir Dosya Degil. Lutfen Ana Sayfadaki (Kurum Bilgileri ve Carsaf Listeler) Bolumune Girip, Kasif Programinizdan Aldiginiz En Son ve Guncel Sinifa Gore Carsaf Liste Excel Dosyanizi, Ice Aktarma Yapiniz.", MsgBoxStyle.OkOnly, "Hata")
            ExcelBekle.Visible = False
            Excel.Workbooks.Close()
            Excel.Quit()

            Exit Sub
        End If
        DataGridView1.Rows.Add(Trim(Excel.Cells(6, 3).Value), Trim(Excel.Cells(6, 4).Value))

        sira7 = 0 : sira3 = 7
        Do While Len(Trim(DataGridView1.Rows(sira7).Cells(0).Value)) > 0
            sira7 = sira7 + 1
            DataGridView1.Rows.Add(Trim(Excel.Cells(sira3, 3).Value), Trim(Excel.Cells(sira3, 4).Value))
            sira3 = sira3 + 1
        Loop
        If DataGridView1.Rows.Count > 0 Then DataGridView1.Rows.RemoveAt(DataGridView1.Rows.Count - 1)

        sira = 5
        ' Columns are scanned from column 5 while either header row 4 or header row 5 is
        ' non-blank. Row 4 names a day only in the first column of its block, so uzman carries the
        ' last day seen across the following columns. Each period label in row 5 is cut to its
        ' first two characters and trimmed, so "10…" gives "10" and "9 …" gives "9". A label
        ' shorter than two characters would throw.
        Do While Len(Trim(Excel.Cells(4, sira).Value)) > 0 Or Len(Trim(Excel.Cells(5, sira).Value)) > 0
            Cells4 = Trim(Excel.Cells(4, sira).Value)
            If Len(Cells4) > 0 Then uzman = Cells4
            If Trim(uzman) = "PAZARTESİ" Then gun = Excel.Cells(5, sira).Value : PAZARTESI.Rows.Add(Trim(gun.Substring(0, 2)))
            If Trim(uzman) = "SALI" Then gun = Excel.Cells(5, sira).Value : SALI.Rows.Add(Trim(gun.Substring(0, 2)))
            If Trim(uzman) = "ÇARŞAMBA" Then gun = Excel.Cells(5, sira).Value : CARSAMBA.Rows.Add(Trim(gun.Substring(0, 2)))
            If Trim(uzman) = "PERŞEMBE" Then gun = Excel.Cells(5, sira).Value : PERSEMBE.Rows.Add(Trim(gun.Substring(0, 2)))
            If Trim(uzman) = "CUMA" Then gun = Excel.Cells(5, sira).Value : CUMA.Rows.Add(Trim(gun.Substring(0, 2)))
            If Trim(uzman) = "CUMARTESİ" Then gun = Excel.Cells(5, sira).Value : CUMARTESI.Rows.Add(Trim(gun.Substring(0, 2)))
            If Trim(uzman) = "PAZAR" Then gun = Excel.Cells(5, sira).Value : PAZAR.Rows.Add(Trim(gun.Substring(0, 2)))
            sira = sira + 1
        Loop

        ' If sira is still 5, column 5 had nothing in rows 4 or 5, so no periods were found.
        If sira = 5 Then MsgBox("          Excel Tablonuzda Haftanin Gunlerine Ait Ders Bulunamadi.", MsgBoxStyle.OkOnly, "Hata") : ExcelBekle.Visible = False : Excel.Workbooks.Close() : Excel.Quit() : Exit Sub

        ' The first 10 % of progress covers the source parsing. The per-class loop fills the
        ' remaining 90 %.
        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & Chr(13) & "Lutfen Bekleyiniz..." & Chr(13) & "% 10"
        ExcelBekle.Refresh()

        'DIZI SAATLERI
        artis1 = 1
        ReDim dizi_ogretmenleri(200)
        Saat14DersiVar = False
        Saat15DersiVar = False
        Saat16DersiVar = False
        uzman_farki4 = False
        dizi_ogretmenleri(0) = "-"

        Kurum_Adi = Trim(KurumBilgiDataGridView.Rows(0).Cells(0).Value)
        Ilce_Adi = Trim(KurumBilgiDataGridView.Rows(0).Cells(5).Value)
        Mudur_Adi = Trim(KurumBilgiDataGridView.Rows(0).Cells(6).Value)

        ' A second Excel instance holds the output, separate from the hidden source instance,
        ' which is quit at the end.
        oApp = CreateObject("Excel.Application")
        Dim oWB As Object = oApp.Workbooks.Add
        Dim oSheet As Object = oWB.Worksheets(1)
        oSheet.PageSetup.TopMargin = 5
        oSheet.PageSetup.BottomMargin = 5
        ' Orientation 1 is portrait. The small top and bottom margins leave room for a full class
        ' page.
        oSheet.PageSetup.Orientation = 1
        ' Column A holds the day names. Columns B–Q hold periods 1–16, so period p lands in column
        ' p+1.
        oApp.Columns("A").columnwidth = 9
        oApp.Columns("B").columnwidth = 5
        oApp.Columns("C").columnwidth = 5
        oApp.Columns("D").columnwidth = 5
        oApp.Columns("E").columnwidth = 5
        oApp.Columns("F").columnwidth = 5
        oApp.Columns("G").columnwidth = 5
        oApp.Columns("H").columnwidth = 5
        oApp.Columns("I").columnwidth = 5
        oApp.Columns("J").columnwidth = 5
        oApp.Columns("K").columnwidth = 5
        oApp.Columns("L").columnwidth = 5
        oApp.Columns("M").columnwidth = 5
        oApp.Columns("N").columnwidth = 5
        oApp.Columns("O").columnwidth = 5
        oApp.Columns("P").columnwidth = 5
        oApp.Columns("Q").columnwidth = 5
        ' Columns 51–67 (AY:BO), rows 1–10, form a template block that is pasted once per class.
        ' It holds a period-number row, a weekday time row, a weekend time row and seven day-name
        ' rows.
        oApp.Cells(1, 51).Value = "Ders"
        oApp.Cells(1, 52).Value = "1"
        oApp.Cells(1, 53).Value = "2"
        oApp.Cells(1, 54).Value = "3"
        oApp.Cells(1, 55).Value = "4"
        oApp.Cells(1, 56).Value = "5"
        oApp.Cells(1, 57).Value = "6"
        oApp.Cells(1, 58).Value = "7"
        oApp.Cells(1, 59).Value = "8"
        oApp.Cells(1, 60).Value = "9"
        oApp.Cells(1, 61).Value = "10"
        oApp.Cells(1, 62).Value = "11"
        oApp.Cells(1, 63).Value = "12"
        oApp.Cells(1, 64).Value = "13"
        oApp.Cells(1, 65).Value = "14"
        oApp.Cells(1, 66).Value = "15"
        oApp.Cells(1, 67).Value = "16"

        oApp.Cells(2, 51).Value = "H.İÇİ"
        For sira = 2 To 17
            ' The time table rows are read in four blocks of 16. Weekday start times are in rows
            ' 0–15 and weekday end times in rows 16–31. Weekend start times are in rows 32–47 and
            ' weekend end times in rows 48–63. For sira = 2, rows 0 and 16 are joined into the
            ' period 1 cell.
            saat = Trim(TABLO_SAATDataGridView.Rows(sira - 2).Cells(1).Value) & " " & Trim(TABLO_SAATDataGridView.Rows(sira + 14).Cells(1).Value)
            ' A combined value of ": :" (both parts only a colon) is skipped, leaving that
            ' period's time cell blank.
            If saat <> ": :" Then oApp.Cells(2, sira + 50).Value = saat
        Next

        oApp.Cells(3, 51).Value = "H.SONU"
        For sira = 2 To 17
            saat = Trim(TABLO_SAATDataGridView.Rows(sira + 30).Cells(1).Value) & " " & Trim(TABLO_SAATDataGridView.Rows(sira + 46).Cells(1).Value)
            If saat <> ": :" Then oApp.Cells(3, sira + 50).Value = saat
        Next

        oApp.Cells(4, 51).Value = "Pazartesi"
        oApp.Cells(5, 51).Value = "Salı"
        oApp.Cells(6, 51).Value = "Çarşamba"
        oApp.Cells(7, 51).Value = "Perşembe"
        oApp.Cells(8, 51).Value = "Cuma"
        oApp.Cells(9, 51).Value = "Cumartesi"
        oApp.Cells(10, 51).Value = "Pazar"


        Dim dersin_ogretmeni As String

        sonsatir = DataGridView1.Rows.Count
        ogretmen_say1 = 1
        ' Each class d was read from source row d+6. That row is stored in ii and its cells are
        ' walked column by column in the same order the day tables were built.
        For d = 0 To sonsatir - 1

            ' Cesitler is cleared per class and read back after the grid is filled to build the
            ' course list. baslangic records where this class's page begins.
            Cesitler.Rows.Clear() : baslangic = artis1


            ii = d + 6 : uzman = Trim(DataGridView1.Rows(d).Cells(0).Value)
            ' The class teacher lookup fills ogretmen_bilgi. If no row matches, an empty name is
            ' used.
            Ogretmen_bilgiTableAdapter.Sinif_Ogretmeni_Bul(Me.AsistanDataSet.ogretmen_bilgi, uzman)
            If Ogretmen_bilgiDataGridView.Rows.Count > 0 Then dersin_ogretmeni = Trim(Ogretmen_bilgiDataGridView.Rows(0).Cells(1).Value) Else dersin_ogretmeni = ""

            'TABLO1
            'BURASI OGRETMEN BILGI
            oApp.Cells(artis1, 1).Value = "T.C." : oApp.Cells(artis1 + 1, 1).Value = UCase(Ilce_Adi) & " KAYMAKAMLIĞI"
            ' The three header lines are each merged across A:N and centred.
            oApp.Range(oApp.Cells(artis1, 1), oApp.Cells(artis1, 14)).Merge()
            oApp.Cells(artis1, 1).horizontalAlignment = 3
            oApp.Range(oApp.Cells(artis1 + 1, 1), oApp.Cells(artis1 + 1, 14)).Merge()
            oApp.Cells(artis1 + 1, 1).horizontalAlignment = 3
            oApp.Cells(artis1 + 2, 1).Value = UCase(Kurum_Adi)
            oApp.Range(oApp.Cells(artis1 + 2, 1), oApp.Cells(artis1 + 2, 14)).Merge()
            oApp.Cells(artis1 + 2, 1).horizontalAlignment = 3
            artis1 = artis1 + 3
            oApp.Cells(artis1, 1).Value = "Sınıf : " & uzman
            oApp.Cells(artis1, 4).Value = "Toplam Ders Saati : " & Trim(DataGridView1.Rows(d).Cells(1).Value)
            oApp.Cells(artis1, 8).Value = "Sınıf Öğretmeni : " & dersin_ogretmeni
            artis1 = artis1 + 1
            ' son_idari_mudur keeps the first row of the pasted grid. The border, row height and
            ' font ranges below are measured from it.
            son_idari_mudur = artis1

            'SIRA 51 DEN BASLASA SIRA 67 YE KADAR DERS, 1 DEN BASLASA 14 E KADAR 1,2,3,4...SAATLER OLACAK
            oApp.Range(oApp.Cells(1, 51), oApp.Cells(10, 67)).Copy()
            oApp.Range(oApp.Cells(artis1, 1), oApp.Cells(artis1 + 9, 17)).Select()
            oSheet.Paste()
            artis1 = artis1 + 3

            ' ayraci is one running source column pointer that keeps advancing across all seven
            ' days. The day tables must therefore follow the left-to-right order of the source
            ' sheet. Skipped empty cells still advance it.
            ayraci = 5
            If PAZARTESI.Rows.Count > 0 Then
                For sira = 0 To PAZARTESI.Rows.Count - 1
                    sira7 = PAZARTESI.Rows(sira).Cells(0).Value
                    Kod = Excel.Cells(ii, ayraci).Value
                    If Len(Kod) > 0 Then
                        ' The raw code, still holding its nine-space separator, is passed on
                        ' before that separator is collapsed to one space for display.
                        Detay_Icin_Tabloya_Dagit(Kod)
                        Kod = Kod.Replace("         ", " ")
                        oApp.Cells(artis1, sira7 + 1).Value = Kod
                        ' Periods 14, 15 and 16 fall in columns O, P and Q. Once any class uses
                        ' one of them, its flag stays set for the whole run and that column is
                        ' kept.
                        If sira7 = 14 Then Saat14DersiVar = True
                        If sira7 = 15 Then Saat15DersiVar = True
                        If sira7 = 16 Then Saat16DersiVar = True
                    End If
                    ayraci = ayraci + 1
                Next
            End If
            ' The output row advances once per day even when a day has no periods, keeping the
            ' seven day rows aligned with the template labels.
            artis1 = artis1 + 1

            If SALI.Rows.Count > 0 Then
                For sira = 0 To SALI.Rows.Count - 1
                    sira7 = SALI.Rows(sira).Cells(0).Value
                    Kod = Excel.Cells(ii, ayraci).Value
                    If Len(Kod) > 0 Then
                        Detay_Icin_Tabloya_Dagit(Kod)
                        Kod = Kod.Replace("         ", " ")
                        oApp.Cells(artis1, sira7 + 1).Value = Kod
                        If sira7 = 14 Then Saat14DersiVar = True
                        If sira7 = 15 Then Saat15DersiVar = True
                        If sira7 = 16 Then Saat16DersiVar = True
                    End If
                    ayraci = ayraci + 1
                Next
            End If
            artis1 = artis1 + 1

            If CARSAMBA.Rows.Count > 0 Then
                For sira = 0 To CARSAMBA.Rows.Count - 1
                    sira7 = CARSAMBA.Rows(sira).Cells(0).Value
                    Kod = Excel.Cells(ii, ayraci).Value
                    If Len(Kod) > 0 Then
                        Detay_Icin_Tabloya_Dagit(Kod)
                        Kod = Kod.Replace("         ", " ")
                        oApp.Cells(artis1, sira7 + 1).Value = Kod
                        If sira7 = 14 Then Saat14DersiVar = True
                        If sira7 = 15 Then Saat15DersiVar = True
                        If sira7 = 16 Then Saat16DersiVar = True
                    End If
                    ayraci = ayraci + 1
                Next
            End If
            artis1 = artis1 + 1

            If PERSEMBE.Rows.Count > 0 Then
                For sira = 0 To PERSEMBE.Rows.Count - 1
                    sira7 = PERSEMBE.Rows(sira).Cells(0).Value
                    Kod = Excel.Cells(ii, ayraci).Value
                    If Len(Kod) > 0 Then
                        Detay_Icin_Tabloya_Dagit(Kod)
                        Kod = Kod.Replace("         ", " ")
                        oApp.Cells(artis1, sira7 + 1).Value = Kod
                        If sira7 = 14 Then Saat14DersiVar = True
                        If sira7 = 15 Then Saat15DersiVar = True
                        If sira7 = 16 Then Saat16DersiVar = True
                    End If
                    ayraci = ayraci + 1
                Next
            End If
            artis1 = artis1 + 1

            If CUMA.Rows.Count > 0 Then
                For sira = 0 To CUMA.Rows.Count - 1
                    sira7 = CUMA.Rows(sira).Cells(0).Value
                    Kod = Excel.Cells(ii, ayraci).Value
                    If Len(Kod) > 0 Then
                        Detay_Icin_Tabloya_Dagit(Kod)
                        Kod = Kod.Replace("         ", " ")
                        oApp.Cells(artis1, sira7 + 1).Value = Kod
                        If sira7 = 14 Then Saat14DersiVar = True
                        If sira7 = 15 Then Saat15DersiVar = True
                        If sira7 = 16 Then Saat16DersiVar = True
                    End If
                    ayraci = ayraci + 1
                Next
            End If
            artis1 = artis1 + 1

            If CUMARTESI.Rows.Count > 0 Then
                For sira = 0 To CUMARTESI.Rows.Count - 1
                    sira7 = CUMARTESI.Rows(sira).Cells(0).Value
                    Kod = Excel.Cells(ii, ayraci).Value
                    If Len(Kod) > 0 Then
                        Detay_Icin_Tabloya_Dagit(Kod)
                        Kod = Kod.Replace("         ", " ")
                        oApp.Cells(artis1, sira7 + 1).Value = Kod
                        If sira7 = 14 Then Saat14DersiVar = True
                        If sira7 = 15 Then Saat15DersiVar = True
                        If sira7 = 16 Then Saat16DersiVar = True
                    End If
                    ayraci = ayraci + 1
                Next
            End If
            artis1 = artis1 + 1

            If PAZAR.Rows.Count > 0 Then
                For sira = 0 To PAZAR.Rows.Count - 1
                    sira7 = PAZAR.Rows(sira).Cells(0).Value
                    Kod = Excel.Cells(ii, ayraci).Value
                    If Len(Kod) > 0 Then
                        Detay_Icin_Tabloya_Dagit(Kod)
                        Kod = Kod.Replace("         ", " ")
                        oApp.Cells(artis1, sira7 + 1).Value = Kod
                        If sira7 = 14 Then Saat14DersiVar = True
                        If sira7 = 15 Then Saat15DersiVar = True
                        If sira7 = 16 Then Saat16DersiVar = True
                    End If
                    ayraci = ayraci + 1
                Next
            End If
            artis1 = artis1 + 1



            ' After the Sunday row, a footer line is written. Two rows below it, the institution
            ' name and the principal's title are each merged across K:N and centred as the
            ' signature block.
            oApp.Cells(artis1, 1).Value = "Kaşif ders programı"
            oApp.Cells(artis1 + 2, 11).Value = Mudur_Adi
            oApp.Range(oApp.Cells(artis1 + 2, 11), oApp.Cells(artis1 + 2, 14)).Select()
            oApp.Selection.Merge()
            oApp.Selection.horizontalAlignment = 3
            oApp.Cells(artis1 + 3, 11).Value = "Okul Müdürü"
            oApp.Range(oApp.Cells(artis1 + 3, 11), oApp.Cells(artis1 + 3, 14)).Select()
            oApp.Selection.Merge()
            oApp.Selection.horizontalAlignment = 3

            ' Borders cover the whole grid, from the period-number row to the Sunday row across
            ' A:Q. The seven day rows start at son_idari_mudur+3 and get a height of 27. The two
            ' time rows get a height of 26.
            oApp.Range(oApp.Cells(son_idari_mudur, 1), oApp.Cells(artis1 - 1, 17)).Borders.Color = 0L
            oApp.Range(oApp.Cells(son_idari_mudur + 3, 2), oApp.Cells(artis1 - 1, 17)).rowheight = 27
            oApp.Range(oApp.Cells(son_idari_mudur + 1, 2), oApp.Cells(son_idari_mudur + 2, 17)).rowheight = 26
            ' Grid cells from column B get centred 7-point wrapped text. The two time rows are
            ' then raised to 9-point.
            oApp.Range(oApp.Cells(son_idari_mudur + 1, 2), oApp.Cells(artis1 - 1, 17)).Select()
            oApp.Selection.horizontalAlignment = 3
            oApp.Selection.Font.Size = 7
            oApp.Selection.WrapText = True
            oApp.Range(oApp.Cells(son_idari_mudur + 1, 2), oApp.Cells(son_idari_mudur + 2, 17)).Font.Size = 9
            ' Moving on by 6 skips past the footer and signature rows before the course list
            ' header.
            artis1 = artis1 + 6

            oApp.Range(oApp.Cells(artis1, 1), oApp.Cells(artis1, 2)).Merge()
            oApp.Cells(artis1, 1).Value = "DERS"
            oApp.Range(oApp.Cells(artis1, 3), oApp.Cells(artis1, 7)).Merge()
            oApp.Cells(artis1, 3).Value = "DERSİN ADI"
            oApp.Cells(artis1, 8).Value = "HS"
            oApp.Range(oApp.Cells(artis1, 9), oApp.Cells(artis1, 14)).Merge()
            oApp.Cells(artis1, 9).Value = "DERSİN ÖĞRETMENİ"

            If Cesitler.Rows.Count > 0 Then
                artis1 = artis1 + 1
                ogretmen_say = artis1
                For sira = 0 To Cesitler.Rows.Count - 1

                    DEGER = Cesitler.Rows(sira).Cells(1).Value
                    ' Each Cesitler entry is split on nine spaces. Index 0 holds the teacher codes
                    ' and index 1 the course code. Column 1 of the entry holds the hour count
                    ' shown under HS.
                    dizi1 = Split(Cesitler.Rows(sira).Cells(0).Value, "         ")
                    oApp.Range(oApp.Cells(artis1, 1), oApp.Cells(artis1, 2)).Merge()
                    oApp.Cells(artis1, 1).Value = dizi1(1)
                    oApp.Range(oApp.Cells(artis1, 3), oApp.Cells(artis1, 7)).Merge()
                    oApp.Cells(artis1, 3).Value = Ders_Adi_Bul(Trim(dizi1(1)))
                    oApp.Cells(artis1, 8).Value = DEGER
                    '-------------------------------------------
                    aa = Trim(dizi1(0))
                    Array.Clear(dizi_ogretmenleri, 0, dizi_ogretmenleri.Length)
                    ' Teacher codes are separated by eight spaces. A code with no match in
                    ' TABLO_OGRETMEN is shown as the code itself.
                    dizi_ogretmenleri = Split(Trim(aa), "        ")
                    ogretmen = ""
                    For select_ = 0 To dizi_ogretmenleri.Length - 1
                        Kodu = Trim(dizi_ogretmenleri(select_))
                        TABLO_OGRETMENTableAdapter.Koda_Gore_Bul(PeryodDataSet.TABLO_OGRETMEN, Kodu)
                        If TABLO_OGRETMENDataGridView.Rows.Count > 0 Then ogretmen = ogretmen & TABLO_OGRETMENDataGridView.Rows(0).Cells(1).Value & " - " Else ogretmen = ogretmen & Kodu & " - "
                    Next
                    ' The trailing " - " is removed. Example: codes 12 and 7, where only 12 has
                    ' name N, give "N - 7 - ", which becomes "N - 7". An empty list stays empty.
                    If Len(ogretmen) >= 3 Then ogretmen = ogretmen.Substring(0, ogretmen.Length - 3)

                    oApp.Range(oApp.Cells(artis1, 9), oApp.Cells(artis1, 14)).Merge()
                    oApp.Cells(artis1, 9).Value = ogretmen
                    '-----------------------------------------------------

                    artis1 = artis1 + 1
                Next

                oApp.Range(oApp.Cells(artis1, 1), oApp.Cells(artis1, 7)).Merge()
                oApp.Cells(artis1, 1).Value = "TOPLAM"
                ' The TOPLAM row shows the total hours read from source column 4, not a sum of the
                ' HS cells above it.
                oApp.Cells(artis1, 8).Value = Trim(DataGridView1.Rows(d).Cells(1).Value)

                oApp.Range(oApp.Cells(artis1, 9), oApp.Cells(artis1, 14)).Merge()

                oApp.Range(oApp.Cells(ogretmen_say, 1), oApp.Cells(artis1, 14)).Select()
                oApp.Selection.Borders.Color = 0L
                oApp.Selection.Font.Size = 9
            End If
            artis1 = artis1 + 2
            ' -4135 is Excel's manual page break, so each class starts on a new printed page.
            oSheet.Rows(artis1).PageBreak = -4135

            ' Progress runs from 10 % to 100 % in step with the classes. Example: with 4 classes,
            ' after d = 1 it shows Int(90*2/4+10) = 55.
            ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & Chr(13) & "Lutfen Bekleyiniz..." & Chr(13) & "% " & Int(90 * (d + 1) / sonsatir + 10)
            ExcelBekle.Refresh()
        Next
        ' The columns are deleted from highest to lowest, so deleting Q does not shift P or O
        ' before their own checks run.
        If Not Saat16DersiVar Then oApp.Columns(17).Delete()
        If Not Saat15DersiVar Then oApp.Columns(16).Delete()
        If Not Saat14DersiVar Then oApp.Columns(15).Delete()
        ' AV1:BO10 is columns 48–67, which covers the template's columns 51–67 however many of
        ' the three period columns were deleted.
        oApp.Range("AV1:BO10").Clear()
        oApp.Range(oApp.Cells(1, 1), oApp.Cells(1, 1)).Select()
        ExcelBekle.Visible = False
        ' The output workbook is shown to the user unsaved. Only the source instance is closed and
        ' quit.
        oApp.Visible = True
        Excel.Workbooks.Close()
        Excel.Quit()

        ' A full garbage collection runs once all the COM work is done.
        GC.Collect()
        Catch
            Excel.DisplayAlerts = False
            Excel.Workbooks.Close()
            Excel.Quit()
            If oApp IsNot Nothing Then oApp.DisplayAlerts = False : oApp.Quit()
            Throw
        End Try
    End Sub


End Class
