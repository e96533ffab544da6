Partial Public Class Form11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles Button3 by converting the loaded timetable into one printable letter page per
    ''' teacher. It reads the source workbook once to learn which period each column holds. It then
    ''' writes each teacher's header, lesson grid, signature block and per-class hour table into a
    ''' new, visible Excel workbook.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        ' Chr(13) breaks the wait label into three lines. The last line carries the percentage,
        ' which goes from 0 to 10 after the header scan and then to 100 as teachers are written.
        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." + Chr(13) + "Lutfen Bekleyiniz..." + Chr(13) + "% 0"
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim ogretmenAdi, kurumAdi, gunHucresi As String

        ' satir indexes teacher rows in DataGridView1. okunanSatir is the source row while
        ' listing teachers. kaynakSutun is the source column being read. ciktiSatiri is the
        ' running output row cursor in the new sheet, and programSatiri is the first row of the
        ' current teacher's lesson grid.
        Dim satir, kaynakSutun, okunanSatir, ciktiSatiri, kaynakSatir, programSatiri As Integer

        Dim derssaati, satirPzt, satirCar, gunAdi, satirSali As String
        Dim sira As Integer

        ' Set when any teacher has a lesson in period 14, 15 or 16 respectively. Columns 15, 16
        ' and 17 of the output are deleted at the end only if no teacher used those periods.
        Dim Saat14DersiVar, Saat15DersiVar, Saat16DersiVar, YAZILDI As Boolean

        Dim sinifOgretmenligi, kulubu, nobeti, satirPzr, satirCtesi As String
        Dim x, xtoplam As Integer
        Dim haftaIciSaati, haftaSonuSaati, dersHucresi As String
        Dim dersVeSinif() As String
        Dim mudur, ilce As String
        Dim i, satirSayisi, pazartesiSaati, saliSaati, carsambaSaati, persembeSaati, cumaSaati, cumartesiSaati, pazarSaati, tabloIlkSatiri As Integer

        ' Declared without a type, so these are Object and Excel is driven late-bound through COM.
        ' excelDosyam holds the application that has the source file open, and excelUygulamam
        ' holds the one that builds the output.
        Dim excelUygulamam, excelDosyam, ciktiKitabi, ciktiSayfasi

        Dim satirCuma As String


        ' Cells calls on this application object address the active sheet of the workbook opened
        ' below, so every source read goes to the first visible sheet of guncel.xlsx.
        excelDosyam = CreateObject("Excel.Application")
        Try
        excelDosyam.Visible = False

        excelDosyam.Workbooks.Open(My.Computer.FileSystem.CurrentDirectory + "\Guncel\guncel.xlsx") 'Dosyaya ulaşıyoruz.

        ' Each day grid holds one row per source column of that day, in column order. The grids
        ' are emptied so that a second click does not append to the previous scan.
        PAZARTESI.Rows.Clear()
        SALI.Rows.Clear()
        CARSAMBA.Rows.Clear()
        PERSEMBE.Rows.Clear()
        CUMA.Rows.Clear()
        CUMARTESI.Rows.Clear()
        PAZAR.Rows.Clear()
        Me.DataGridView1.Rows.Clear()

        ' Teacher names start at row 6, column B. An empty B6 is taken to mean the file is not the
        ' expected timetable, and Excel is closed before leaving.
        If Len(Trim(excelDosyam.Cells(6, 2).Value)) = 0 Then

            MsgBox("          Ice Aktarmis Oldugunuz, Ogretmene Gore Carsaf Liste Excel Dosyasi Hatali veya Kasif Programi Tarafindan Olusturulmus Bir Dosya Degil. Lutfen Ana Sayfadaki (Kurum Bilgileri ve Carsaf Listeler) Bolumune Girip, Kasif Programinizdan Aldiginiz En Son ve Guncel Ogretmene Gore Carsaf Liste Excel Dosyanizi, Ice Aktarma Yapiniz.", MsgBoxStyle.OkOnly, "Hata")
            Me.ExcelBekle.Visible = False
            excelDosyam.Workbooks.Close() 'Exceli kapatıyoruz.
            excelDosyam.Quit() 'Exceli yok ediyoruz.
            Exit Sub

        End If

        ' Column B holds the teacher name and column C the weekly hour total printed later in the
        ' letter.
        Me.DataGridView1.Rows.Add(Trim(excelDosyam.Cells(6, 2).Value), Trim(excelDosyam.Cells(6, 3).Value))


        satir = 0

        okunanSatir = 7

        ' The loop tests the row it just added, so it stops only after adding one empty row. For
        ' example, with names in rows 6–8, rows 6, 7, 8 and the empty row 9 are added, and the
        ' check on index 3 ends the loop.
        Do While Len(Trim(DataGridView1.Rows(satir).Cells(0).Value)) > 0

            satir = satir + 1
            Me.DataGridView1.Rows.Add(Trim(excelDosyam.Cells(okunanSatir, 2).Value), Trim(excelDosyam.Cells(okunanSatir, 3).Value))
            okunanSatir = okunanSatir + 1

        Loop

        ' Removes that trailing empty row, leaving exactly one grid row per teacher.
        If Me.DataGridView1.Rows.Count > 0 Then
            Me.DataGridView1.Rows.RemoveAt(Me.DataGridView1.Rows.Count - 1)
        End If

        kaynakSutun = 4

        ' Scans header columns from D rightwards while either the day row (4) or the period row
        ' (5) has text. A day name appears only in the first column of its block, so gunAdi carries
        ' it over the following columns.
        Do While Len(Trim(excelDosyam.Cells(4, kaynakSutun).Value)) > 0 Or Len(Trim(excelDosyam.Cells(5, kaynakSutun).Value)) > 0

            gunHucresi = Trim(excelDosyam.Cells(4, kaynakSutun).Value)
            If Len(gunHucresi) > 0 Then
                gunAdi = gunHucresi
            End If

            If Trim(gunAdi) = "PAZARTESİ" Then

                derssaati = excelDosyam.Cells(5, kaynakSutun).Value
                ' The first two characters of the row-5 label, trimmed, are the period number. A
                ' label beginning "10" yields "10". A label shorter than two characters makes
                ' Substring throw.
                Me.PAZARTESI.Rows.Add(Trim(derssaati.Substring(0, 2)))

            End If

            If Trim(gunAdi) = "SALI" Then

                derssaati = excelDosyam.Cells(5, kaynakSutun).Value
                Me.SALI.Rows.Add(Trim(derssaati.Substring(0, 2)))

            End If

            If Trim(gunAdi) = "ÇARŞAMBA" Then

                derssaati = excelDosyam.Cells(5, kaynakSutun).Value
                Me.CARSAMBA.Rows.Add(Trim(derssaati.Substring(0, 2)))

            End If

            If Trim(gunAdi) = "PERŞEMBE" Then

                derssaati = excelDosyam.Cells(5, kaynakSutun).Value
                Me.PERSEMBE.Rows.Add(Trim(derssaati.Substring(0, 2)))

            End If

            If Trim(gunAdi) = "CUMA" Then

                derssaati = excelDosyam.Cells(5, kaynakSutun).Value
                Me.CUMA.Rows.Add(Trim(derssaati.Substring(0, 2)))

            End If

            If Trim(gunAdi) = "CUMARTESİ" Then

                derssaati = excelDosyam.Cells(5, kaynakSutun).Value
                Me.CUMARTESI.Rows.Add(Trim(derssaati.Substring(0, 2)))

            End If

            If Trim(gunAdi) = "PAZAR" Then

                derssaati = excelDosyam.Cells(5, kaynakSutun).Value
                Me.PAZAR.Rows.Add(Trim(derssaati.Substring(0, 2)))

            End If

            kaynakSutun = kaynakSutun + 1


        Loop

        ' The column cursor never moved, meaning D4 and D5 were both empty, so no period columns
        ' exist.
        If kaynakSutun = 4 Then
            MsgBox("          Excel Tablonuzda Haftanin Gunlerine Ait Ders Bulunamadi.", MsgBoxStyle.OkOnly, "Hata")
            Me.ExcelBekle.Visible = False
            excelDosyam.Workbooks.Close() 'Exceli kapatıyoruz.
            excelDosyam.Quit() 'Exceli yok ediyoruz.
            Exit Sub
        End If

        ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." + Chr(13) + "Lutfen Bekleyiniz..." + Chr(13) + "% 10"
        ExcelBekle.Refresh()

        ' Output row cursor. Every teacher block is written relative to it and it only moves
        ' forward.
        ciktiSatiri = 1

        YAZILDI = False

        Saat14DersiVar = False

        Saat15DersiVar = False

        Saat16DersiVar = False

        ' Institution details come from the first row of KurumBilgiDataGridView. Column 0 goes in
        ' the header, column 5 before " KAYMAKAMLIĞI", and column 6 above the "Okul Müdürü"
        ' signature.
        kurumAdi = Trim(KurumBilgiDataGridView.Rows(0).Cells(0).Value)
        ilce = Trim(KurumBilgiDataGridView.Rows(0).Cells(5).Value)
        mudur = Trim(KurumBilgiDataGridView.Rows(0).Cells(6).Value)

        ' A second Excel instance with a fresh workbook receives the output, so the source
        ' instance can be closed independently at the end.
        excelUygulamam = CreateObject("Excel.Application")
        ciktiKitabi = excelUygulamam.Workbooks.Add()

        ciktiSayfasi = ciktiKitabi.Worksheets(1)

        ciktiSayfasi.PageSetup.TopMargin = 5
        ciktiSayfasi.PageSetup.BottomMargin = 5
        ' Orientation 1 is portrait. The margins are in points.
        ciktiSayfasi.PageSetup.Orientation = 1

        ' Column A holds day names. B to Q give one narrow column per period 1–16, because period
        ' n is written to column n+1.
        excelUygulamam.Columns("A").columnwidth = 9
        excelUygulamam.Columns("B").columnwidth = 5
        excelUygulamam.Columns("C").columnwidth = 5
        excelUygulamam.Columns("D").columnwidth = 5
        excelUygulamam.Columns("E").columnwidth = 5
        excelUygulamam.Columns("F").columnwidth = 5
        excelUygulamam.Columns("G").columnwidth = 5
        excelUygulamam.Columns("H").columnwidth = 5
        excelUygulamam.Columns("I").columnwidth = 5
        excelUygulamam.Columns("J").columnwidth = 5
        excelUygulamam.Columns("K").columnwidth = 5
        excelUygulamam.Columns("L").columnwidth = 5
        excelUygulamam.Columns("M").columnwidth = 5
        excelUygulamam.Columns("N").columnwidth = 5
        excelUygulamam.Columns("O").columnwidth = 5
        excelUygulamam.Columns("P").columnwidth = 5
        excelUygulamam.Columns("Q").columnwidth = 5

        ' Builds a 10×17 template at AY1:BO10 (columns 51–67), made of a period header, weekday
        ' times, weekend times and seven day labels. It is pasted into every teacher's letter and
        ' cleared at the end.
        excelUygulamam.Cells(1, 51).Value = "Ders"
        excelUygulamam.Cells(1, 52).Value = "1"
        excelUygulamam.Cells(1, 53).Value = "2"
        excelUygulamam.Cells(1, 54).Value = "3"
        excelUygulamam.Cells(1, 55).Value = "4"
        excelUygulamam.Cells(1, 56).Value = "5"
        excelUygulamam.Cells(1, 57).Value = "6"
        excelUygulamam.Cells(1, 58).Value = "7"
        excelUygulamam.Cells(1, 59).Value = "8"
        excelUygulamam.Cells(1, 60).Value = "9"
        excelUygulamam.Cells(1, 61).Value = "10"
        excelUygulamam.Cells(1, 62).Value = "11"
        excelUygulamam.Cells(1, 63).Value = "12"
        excelUygulamam.Cells(1, 64).Value = "13"
        excelUygulamam.Cells(1, 65).Value = "14"
        excelUygulamam.Cells(1, 66).Value = "15"
        excelUygulamam.Cells(1, 67).Value = "16"

        excelUygulamam.Cells(2, 51).Value = "H.İÇİ"

        For i = 2 To 17
            ' For period p (i = p+1), the weekday cell joins column 1 of grid rows p-1 and p+15.
            ' Period 1 uses rows 0 and 16, and period 16 uses rows 15 and 31. When both values are
            ' only ":", the cell stays blank.
            haftaIciSaati = Trim(TABLO_SAATDataGridView.Rows(i - 2).Cells(1).Value) + " " + Trim(TABLO_SAATDataGridView.Rows(i + 14).Cells(1).Value)
            If Not haftaIciSaati = ": :" Then
                excelUygulamam.Cells(2, i + 50).Value = haftaIciSaati
            End If
        Next i

        excelUygulamam.Cells(3, 51).Value = "H.SONU"

        For i = 2 To 17
            ' The weekend times use rows p+31 and p+47, for example rows 32 and 48 for period 1.
            ' This means TABLO_SAATDataGridView must have at least 64 rows.
            haftaSonuSaati = Trim(TABLO_SAATDataGridView.Rows(i + 30).Cells(1).Value) + " " + Trim(TABLO_SAATDataGridView.Rows(i + 46).Cells(1).Value)
            If Not haftaSonuSaati = ": :" Then
                excelUygulamam.Cells(3, i + 50).Value = haftaSonuSaati
            End If
        Next i


        excelUygulamam.Cells(4, 51).Value = "Pazartesi"
        excelUygulamam.Cells(5, 51).Value = "Salı"
        excelUygulamam.Cells(6, 51).Value = "Çarşamba"
        excelUygulamam.Cells(7, 51).Value = "Perşembe"
        excelUygulamam.Cells(8, 51).Value = "Cuma"
        excelUygulamam.Cells(9, 51).Value = "Cumartesi"
        excelUygulamam.Cells(10, 51).Value = "Pazar"

        '' Excel'e yazdirma
        satirSayisi = DataGridView1.Rows.Count
        tabloIlkSatiri = 1

        ' One pass per teacher. Each pass writes a whole letter starting at ciktiSatiri and ends
        ' by placing a manual page break after it.
        For satir = 0 To satirSayisi - 1

            pazartesiSaati = 0
            saliSaati = 0
            carsambaSaati = 0
            persembeSaati = 0
            cumaSaati = 0
            cumartesiSaati = 0
            pazarSaati = 0

            ' Cesitler is emptied here and read after the seven day loops. In between, the only
            ' calls are to Detay_Icin_Tabloya_Dagit, with each non-empty lesson text and its day
            ' number 1–7.
            Cesitler.Rows.Clear()

            okunanSatir = ciktiSatiri

            ' Grid index 0 corresponds to source row 6, matching where the teacher list was read
            ' from.
            kaynakSatir = satir + 6


            ogretmenAdi = Trim(DataGridView1.Rows(satir).Cells(0).Value)

            ' Fills AsistanDataSet.ogretmen_bilgi for this teacher name.
            ' Ogretmen_bilgiDataGridView shows the result, and its columns 2, 3 and 6 feed the
            ' three right-hand lines of the letter.
            Ogretmen_bilgiTableAdapter.Ogretmen_Bul(Me.AsistanDataSet.ogretmen_bilgi, ogretmenAdi)

            If Me.Ogretmen_bilgiDataGridView.Rows.Count > 0 Then
                sinifOgretmenligi = Trim(Ogretmen_bilgiDataGridView.Rows(0).Cells(2).Value)
                kulubu = Trim(Ogretmen_bilgiDataGridView.Rows(0).Cells(3).Value)
                nobeti = Trim(Ogretmen_bilgiDataGridView.Rows(0).Cells(6).Value)
            Else
                sinifOgretmenligi = ""
                kulubu = ""
                nobeti = ""
            End If

            excelUygulamam.Cells(ciktiSatiri, 1).Value = "T.C."
            excelUygulamam.Cells(ciktiSatiri + 1, 1).Value = UCase(ilce) & " KAYMAKAMLIĞI"
            ' Each of the three title lines is merged across columns A to N so the text is centred
            ' over the page width.
            excelUygulamam.Range(excelUygulamam.Cells(ciktiSatiri, 1), excelUygulamam.Cells(ciktiSatiri, 14)).Merge()
            excelUygulamam.Cells(ciktiSatiri, 1).horizontalAlignment = 3
            excelUygulamam.Range(excelUygulamam.Cells(ciktiSatiri + 1, 1), excelUygulamam.Cells(ciktiSatiri + 1, 14)).Merge()
            excelUygulamam.Cells(ciktiSatiri + 1, 1).horizontalAlignment = 3
            excelUygulamam.Cells(ciktiSatiri + 2, 1).Value = UCase(kurumAdi)
            excelUygulamam.Range(excelUygulamam.Cells(ciktiSatiri + 2, 1), excelUygulamam.Cells(ciktiSatiri + 2, 14)).Merge()
            excelUygulamam.Cells(ciktiSatiri + 2, 1).horizontalAlignment = 3

            ciktiSatiri = ciktiSatiri + 3
            excelUygulamam.Cells(ciktiSatiri, 1).Value = "Sayı : " & Trim(TextBox1.Text)
            excelUygulamam.Cells(ciktiSatiri, 6).Value = "Sınıf Öğretmenliği : " & sinifOgretmenligi
            excelUygulamam.Cells(ciktiSatiri + 1, 1).Value = "Konu : Haftalık Ders Programı"
            excelUygulamam.Cells(ciktiSatiri + 1, 6).Value = "Eğitici Kolu (Kulüp) : " & kulubu
            excelUygulamam.Cells(ciktiSatiri + 2, 1).Value = "Sayın " & UCase(ogretmenAdi)
            excelUygulamam.Cells(ciktiSatiri + 2, 6).Value = "Nöbeti : " & nobeti
            ' CDate converts the picker's displayed text back into a date. Concatenating it turns
            ' the date into text in the current culture's format.
            excelUygulamam.Cells(ciktiSatiri + 3, 1).Value = CDate(DateTimePicker1.Text) & " Tarihinde Başlayan Ders Programınız Aşağıdaki Gibidir."
            excelUygulamam.Cells(ciktiSatiri + 3, 12).Value = "Kaşif ders programı"

            ' The header took 3 rows and the subject block 4, so the lesson grid begins 7 rows
            ' below the block start.
            ciktiSatiri = ciktiSatiri + 4

            programSatiri = ciktiSatiri

            ' Pastes the template over A:Q, rows programSatiri to programSatiri+9. Sheet Paste
            ' writes at the current selection, so the Select must come first.
            excelUygulamam.Range(excelUygulamam.Cells(1, 51), excelUygulamam.Cells(10, 67)).Copy()
            excelUygulamam.Range(excelUygulamam.Cells(ciktiSatiri, 1), excelUygulamam.Cells(ciktiSatiri + 9, 17)).Select()
            ciktiSayfasi.Paste()

            ' Skips the template's period and two time rows, so the cursor now sits on the Monday
            ' row.
            ciktiSatiri = ciktiSatiri + 3

            ' The source column cursor restarts at D and runs through all day blocks in fixed
            ' Monday-to-Sunday order. Source columns must therefore be grouped by day in that
            ' order for lessons to land on the right day.
            kaynakSutun = 4

            If PAZARTESI.Rows.Count > 0 Then

                For i = 0 To PAZARTESI.Rows.Count - 1
                    ' The period number chosen at scan time sets the output column. For example,
                    ' period 3 goes to column D, because column A holds the day label.
                    sira = PAZARTESI.Rows(i).Cells(0).Value
                    dersHucresi = Trim(excelDosyam.Cells(kaynakSatir, kaynakSutun).Value)
                    If Len(dersHucresi) > 0 Then
                        Detay_Icin_Tabloya_Dagit(dersHucresi, 1)
                        ' The run of 16 spaces separating parts of a lesson text is shortened to
                        ' one space for the grid cell. Cesitler keys are split on the same run
                        ' later.
                        dersHucresi = dersHucresi.Replace("                ", " ")
                        excelUygulamam.Cells(ciktiSatiri, sira + 1).Value = dersHucresi
                        ' Counts the day's non-empty lesson cells. This becomes the day's figure
                        ' on the TOPLAM row.
                        pazartesiSaati = pazartesiSaati + 1
                        If sira = 14 Then
                            Saat14DersiVar = True
                        End If
                        If sira = 15 Then
                            Saat15DersiVar = True
                        End If
                        If sira = 16 Then
                            Saat16DersiVar = True
                        End If

                    End If
                    ' Advances for every column, empty or not, so the source column stays matched
                    ' with the next period in the day grid.
                    kaynakSutun = kaynakSutun + 1
                Next i

            End If

            ' The day row advances even when a day has no columns, keeping output rows aligned
            ' with the pasted day labels.
            ciktiSatiri = ciktiSatiri + 1

            If SALI.Rows.Count > 0 Then

                For i = 0 To SALI.Rows.Count - 1
                    sira = SALI.Rows(i).Cells(0).Value
                    dersHucresi = Trim(excelDosyam.Cells(kaynakSatir, kaynakSutun).Value)
                    If Len(dersHucresi) > 0 Then
                        Detay_Icin_Tabloya_Dagit(dersHucresi, 2)
                        dersHucresi = dersHucresi.Replace("                ", " ")
                        excelUygulamam.Cells(ciktiSatiri, sira + 1).Value = dersHucresi
                        saliSaati = saliSaati + 1
                        If sira = 14 Then
                            Saat14DersiVar = True
                        End If
                        If sira = 15 Then
                            Saat15DersiVar = True
                        End If
                        If sira = 16 Then
                            Saat16DersiVar = True
                        End If

                    End If
                    kaynakSutun = kaynakSutun + 1
                Next i

            End If

            ciktiSatiri = ciktiSatiri + 1

            If CARSAMBA.Rows.Count > 0 Then

                For i = 0 To CARSAMBA.Rows.Count - 1
                    sira = CARSAMBA.Rows(i).Cells(0).Value
                    dersHucresi = Trim(excelDosyam.Cells(kaynakSatir, kaynakSutun).Value)
                    If Len(dersHucresi) > 0 Then
                        Detay_Icin_Tabloya_Dagit(dersHucresi, 3)
                        dersHucresi = dersHucresi.Replace("                ", " ")
                        excelUygulamam.Cells(ciktiSatiri, sira + 1).Value = dersHucresi
                        carsambaSaati = carsambaSaati + 1
                        If sira = 14 Then
                            Saat14DersiVar = True
                        End If
                        If sira = 15 Then
                            Saat15DersiVar = True
                        End If
                        If sira = 16 Then
                            Saat16DersiVar = True
                        End If

                    End If
                    kaynakSutun = kaynakSutun + 1
                Next i

            End If

            ciktiSatiri = ciktiSatiri + 1

            If PERSEMBE.Rows.Count > 0 Then

                For i = 0 To PERSEMBE.Rows.Count - 1

                    sira = PERSEMBE.Rows(i).Cells(0).Value
                    dersHucresi = Trim(excelDosyam.Cells(kaynakSatir, kaynakSutun).Value)
                    If Len(dersHucresi) > 0 Then
                        Detay_Icin_Tabloya_Dagit(dersHucresi, 4)
                        dersHucresi = dersHucresi.Replace("                ", " ")
                        excelUygulamam.Cells(ciktiSatiri, sira + 1).Value = dersHucresi
                        persembeSaati = persembeSaati + 1
                        If sira = 14 Then
                            Saat14DersiVar = True
                        End If
                        If sira = 15 Then
                            Saat15DersiVar = True
                        End If
                        If sira = 16 Then
                            Saat16DersiVar = True
                        End If

                    End If
                    kaynakSutun = kaynakSutun + 1
                Next i

            End If

            ciktiSatiri = ciktiSatiri + 1

            If CUMA.Rows.Count > 0 Then

                For i = 0 To CUMA.Rows.Count - 1

                    sira = CUMA.Rows(i).Cells(0).Value
                    dersHucresi = Trim(excelDosyam.Cells(kaynakSatir, kaynakSutun).Value)
                    If Len(dersHucresi) > 0 Then
                        Detay_Icin_Tabloya_Dagit(dersHucresi, 5)
                        dersHucresi = dersHucresi.Replace("                ", " ")
                        excelUygulamam.Cells(ciktiSatiri, sira + 1).Value = dersHucresi
                        cumaSaati = cumaSaati + 1
                        If sira = 14 Then
                            Saat14DersiVar = True
                        End If
                        If sira = 15 Then
                            Saat15DersiVar = True
                        End If
                        If sira = 16 Then
                            Saat16DersiVar = True
                        End If

                    End If
                    kaynakSutun = kaynakSutun + 1
                Next i

            End If

            ciktiSatiri = ciktiSatiri + 1

            If CUMARTESI.Rows.Count > 0 Then

                For i = 0 To CUMARTESI.Rows.Count - 1

                    sira = CUMARTESI.Rows(i).Cells(0).Value
                    dersHucresi = Trim(excelDosyam.Cells(kaynakSatir, kaynakSutun).Value)
                    If Len(dersHucresi) > 0 Then
                        Detay_Icin_Tabloya_Dagit(dersHucresi, 6)
                        dersHucresi = dersHucresi.Replace("                ", " ")
                        excelUygulamam.Cells(ciktiSatiri, sira + 1).Value = dersHucresi
                        cumartesiSaati = cumartesiSaati + 1
                        If sira = 14 Then
                            Saat14DersiVar = True
                        End If
                        If sira = 15 Then
                            Saat15DersiVar = True
                        End If
                        If sira = 16 Then
                            Saat16DersiVar = True
                        End If

                    End If
                    kaynakSutun = kaynakSutun + 1
                Next i

            End If

            ciktiSatiri = ciktiSatiri + 1

            If PAZAR.Rows.Count > 0 Then

                For i = 0 To PAZAR.Rows.Count - 1

                    sira = PAZAR.Rows(i).Cells(0).Value
                    dersHucresi = Trim(excelDosyam.Cells(kaynakSatir, kaynakSutun).Value)
                    If Len(dersHucresi) > 0 Then
                        Detay_Icin_Tabloya_Dagit(dersHucresi, 7)
                        dersHucresi = dersHucresi.Replace("                ", " ")
                        excelUygulamam.Cells(ciktiSatiri, sira + 1).Value = dersHucresi
                        pazarSaati = pazarSaati + 1
                        If sira = 14 Then
                            Saat14DersiVar = True
                        End If
                        If sira = 15 Then
                            Saat15DersiVar = True
                        End If
                        If sira = 16 Then
                            Saat16DersiVar = True
                        End If

                    End If
                    kaynakSutun = kaynakSutun + 1
                Next i

            End If

            ' After the Sunday row the cursor sits just below the 10-row grid, at
            ' programSatiri+10.
            ciktiSatiri = ciktiSatiri + 1

            excelUygulamam.Cells(ciktiSatiri, 1).Value = "Ogretmenin Verdiği Haftalık Ders Saati Sayısı : " & Trim(DataGridView1.Rows(satir).Cells(1).Value)
            excelUygulamam.Cells(ciktiSatiri + 2, 1).Value = "Aslını Aldım"

            ' Signature labels go in A:D on the left and K:N on the right. These are merged and
            ' centred through the selection.
            excelUygulamam.Range(excelUygulamam.Cells(ciktiSatiri + 2, 1), excelUygulamam.Cells(ciktiSatiri + 2, 4)).Select()
            excelUygulamam.Selection.Merge()
            excelUygulamam.Selection.horizontalAlignment = 3
            excelUygulamam.Cells(ciktiSatiri + 3, 1).Value = "..... / ..... / ....."
            excelUygulamam.Range(excelUygulamam.Cells(ciktiSatiri + 3, 1), excelUygulamam.Cells(ciktiSatiri + 3, 4)).Select()
            excelUygulamam.Selection.Merge()
            excelUygulamam.Selection.horizontalAlignment = 3
            excelUygulamam.Cells(ciktiSatiri + 2, 11).Value = mudur
            excelUygulamam.Range(excelUygulamam.Cells(ciktiSatiri + 2, 11), excelUygulamam.Cells(ciktiSatiri + 2, 14)).Select()
            excelUygulamam.Selection.Merge()
            excelUygulamam.Selection.horizontalAlignment = 3
            excelUygulamam.Cells(ciktiSatiri + 3, 11).Value = "Okul Müdürü"
            excelUygulamam.Range(excelUygulamam.Cells(ciktiSatiri + 3, 11), excelUygulamam.Cells(ciktiSatiri + 3, 14)).Select()
            excelUygulamam.Selection.Merge()
            excelUygulamam.Selection.horizontalAlignment = 3

            ' Grid formatting: black borders on all 10 rows, height 27 for the seven day rows and
            ' 26 for the two time rows. The font is 7-point with wrap for lessons and 9-point for
            ' the times.
            excelUygulamam.Range(excelUygulamam.Cells(programSatiri, 1), excelUygulamam.Cells(ciktiSatiri - 1, 17)).Borders.Color = 0L
            excelUygulamam.Range(excelUygulamam.Cells(programSatiri + 3, 2), excelUygulamam.Cells(ciktiSatiri - 1, 17)).rowheight = 27
            excelUygulamam.Range(excelUygulamam.Cells(programSatiri + 1, 2), excelUygulamam.Cells(programSatiri + 2, 17)).rowheight = 26
            excelUygulamam.Range(excelUygulamam.Cells(programSatiri + 1, 2), excelUygulamam.Cells(ciktiSatiri - 1, 17)).Select()
            excelUygulamam.Selection.horizontalAlignment = 3
            excelUygulamam.Selection.Font.Size = 7
            excelUygulamam.Selection.WrapText = True
            excelUygulamam.Range(excelUygulamam.Cells(programSatiri + 1, 2), excelUygulamam.Cells(programSatiri + 2, 17)).Font.Size = 9

            ' Moves past the two signature rows and leaves blank rows before the per-class hour
            ' table.
            ciktiSatiri = ciktiSatiri + 6

            ' Summary table header: class, lesson code, lesson name, one column per weekday, and
            ' HS for the row total.
            excelUygulamam.Cells(ciktiSatiri, 1).Value = "SINIF"
            excelUygulamam.Range(excelUygulamam.Cells(ciktiSatiri, 2), excelUygulamam.Cells(ciktiSatiri, 3)).Merge()
            excelUygulamam.Cells(ciktiSatiri, 2).Value = "DERS"
            excelUygulamam.Range(excelUygulamam.Cells(ciktiSatiri, 4), excelUygulamam.Cells(ciktiSatiri, 6)).Merge()
            excelUygulamam.Cells(ciktiSatiri, 4).Value = "DERS ADI"
            excelUygulamam.Cells(ciktiSatiri, 7).Value = "PZT"
            excelUygulamam.Cells(ciktiSatiri, 8).Value = "SALI"
            excelUygulamam.Cells(ciktiSatiri, 9).Value = "ÇAR"
            excelUygulamam.Cells(ciktiSatiri, 10).Value = "PRŞ"
            excelUygulamam.Cells(ciktiSatiri, 11).Value = "CUMA"
            excelUygulamam.Cells(ciktiSatiri, 12).Value = "CTESİ"
            excelUygulamam.Cells(ciktiSatiri, 13).Value = "PZR"
            excelUygulamam.Cells(ciktiSatiri, 14).Value = "HS"

            If Cesitler.Rows.Count > 0 Then

                ciktiSatiri = ciktiSatiri + 1

                tabloIlkSatiri = ciktiSatiri
                xtoplam = 0
                For i = 0 To Cesitler.Rows.Count - 1
                    satirPzt = Cesitler.Rows(i).Cells(1).Value
                    satirSali = Cesitler.Rows(i).Cells(2).Value
                    satirCar = Cesitler.Rows(i).Cells(3).Value
                    derssaati = Cesitler.Rows(i).Cells(4).Value
                    satirCuma = Cesitler.Rows(i).Cells(5).Value
                    satirCtesi = Cesitler.Rows(i).Cells(6).Value
                    satirPzr = Cesitler.Rows(i).Cells(7).Value

                    ' Val reads the leading number of each day cell and returns 0 for empty or
                    ' non-numeric text. For example, "2", "", "1" and four blanks give x = 3.
                    ' xtoplam sums x over all rows.
                    x = Val(satirPzt) + Val(satirSali) + Val(satirCar) + Val(derssaati) + Val(satirCuma) + Val(satirCtesi) + Val(satirPzr)

                    xtoplam = xtoplam + x

                    ' Zero counts are turned into blank strings so the table shows empty cells
                    ' instead of 0. This happens after x has already been computed.
                    If Val(satirPzt) = 0 Then
                        satirPzt = ""
                    End If
                    If Val(satirSali) = 0 Then
                        satirSali = ""
                    End If
                    If Val(satirCar) = 0 Then
                        satirCar = ""
                    End If
                    If Val(derssaati) = 0 Then
                        derssaati = ""
                    End If
                    If Val(satirCuma) = 0 Then
                        satirCuma = ""
                    End If
                    If Val(satirCtesi) = 0 Then
                        satirCtesi = ""
                    End If
                    If Val(satirPzr) = 0 Then
                        satirPzr = ""
                    End If

                    ' The key in cell 0 must contain the 16-space separator. Part 0 is printed
                    ' under DERS and passed to Ders_Adi_Bul for the name, and part 1 is printed
                    ' under SINIF.
                    dersVeSinif = Split(Trim(Cesitler.Rows(i).Cells(0).Value), "                ")
                    excelUygulamam.Cells(ciktiSatiri, 1).Value = dersVeSinif(1)
                    excelUygulamam.Range(excelUygulamam.Cells(ciktiSatiri, 2), excelUygulamam.Cells(ciktiSatiri, 3)).Merge()
                    excelUygulamam.Cells(ciktiSatiri, 2).Value = dersVeSinif(0)
                    excelUygulamam.Range(excelUygulamam.Cells(ciktiSatiri, 4), excelUygulamam.Cells(ciktiSatiri, 6)).Merge()
                    excelUygulamam.Cells(ciktiSatiri, 4).Value = Ders_Adi_Bul(Trim(dersVeSinif(0)))
                    excelUygulamam.Cells(ciktiSatiri, 7).Value = satirPzt
                    excelUygulamam.Cells(ciktiSatiri, 8).Value = satirSali
                    excelUygulamam.Cells(ciktiSatiri, 9).Value = satirCar
                    excelUygulamam.Cells(ciktiSatiri, 10).Value = derssaati
                    excelUygulamam.Cells(ciktiSatiri, 11).Value = satirCuma
                    excelUygulamam.Cells(ciktiSatiri, 12).Value = satirCtesi
                    excelUygulamam.Cells(ciktiSatiri, 13).Value = satirPzr
                    excelUygulamam.Cells(ciktiSatiri, 14).Value = x

                    ciktiSatiri = ciktiSatiri + 1

                Next i

                ' Per-day totals on the TOPLAM row come from the lesson-cell counters, while HS
                ' comes from the Cesitler sums. With no Cesitler rows, only the header row is
                ' written.
                excelUygulamam.Range(excelUygulamam.Cells(ciktiSatiri, 1), excelUygulamam.Cells(ciktiSatiri, 6)).Merge()
                excelUygulamam.Cells(ciktiSatiri, 1).Value = "TOPLAM"
                excelUygulamam.Cells(ciktiSatiri, 7).Value = pazartesiSaati
                excelUygulamam.Cells(ciktiSatiri, 8).Value = saliSaati
                excelUygulamam.Cells(ciktiSatiri, 9).Value = carsambaSaati
                excelUygulamam.Cells(ciktiSatiri, 10).Value = persembeSaati
                excelUygulamam.Cells(ciktiSatiri, 11).Value = cumaSaati
                excelUygulamam.Cells(ciktiSatiri, 12).Value = cumartesiSaati
                excelUygulamam.Cells(ciktiSatiri, 13).Value = pazarSaati
                excelUygulamam.Cells(ciktiSatiri, 14).Value = xtoplam

                ' Borders and 9-point font cover the rows from the first class row through TOPLAM.
                ' The header row is outside this range.
                excelUygulamam.Range(excelUygulamam.Cells(tabloIlkSatiri, 1), excelUygulamam.Cells(ciktiSatiri, 14)).Select()

                excelUygulamam.Selection.Borders.Color = 0L
                excelUygulamam.Selection.Font.Size = 9

            End If

            ' Leaves a gap after the table. The manual page break (-4135) is placed above this
            ' row, so the next teacher's letter, which starts here, begins on a new page.
            ciktiSatiri = ciktiSatiri + 2

            ciktiSayfasi.Rows(ciktiSatiri).PageBreak = -4135
            ' Maps teacher progress onto 10–100%. For example, with 3 teachers, finishing the
            ' first gives Int(90·1/3 + 10) = 40. An empty teacher list never enters the loop, so
            ' there is no division by zero.
            ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." + Chr(13) + "Lutfen Bekleyiniz..." + Chr(13) + "% " + CStr(Int(90 * (satir + 1) / satirSayisi + 10))
            ExcelBekle.Refresh()
        Next satir

        ' Unused period columns are deleted from right to left (17, 16, 15). Each deletion then
        ' leaves the indices of the columns still to be checked unchanged.
        If Not Saat16DersiVar Then

            excelUygulamam.Columns(17).Delete()

        End If

        If Not Saat15DersiVar Then

            excelUygulamam.Columns(16).Delete()

        End If

        If Not Saat14DersiVar Then
            excelUygulamam.Columns(15).Delete()
        End If

        ' Deleting columns shifts the template block left by one column each. It lies between
        ' AV1:BL10 (all three removed) and AY1:BO10 (none removed), so AV1:BO10 is cleared here.
        excelUygulamam.Range("AV1:BO10").Clear()
        excelUygulamam.Range(excelUygulamam.Cells(1, 1), excelUygulamam.Cells(1, 1)).Select()
        ExcelBekle.Visible = False

        ' The output instance becomes visible and is left open for the user. Only the source
        ' instance is closed.
        excelUygulamam.Visible = True
        Catch ex As Exception
            excelDosyam.Workbooks.Close()
            excelDosyam.Quit()
            Throw
        End Try

        ' Closes the source workbook and quits its Excel instance. GC.Collect then lets its
        ' runtime wrappers be finalised.
        excelDosyam.Workbooks.Close() 'Exceli kapatıyoruz.
        excelDosyam.Quit() 'Exceli yok ediyoruz.
        GC.Collect()

    End Sub

End Class
