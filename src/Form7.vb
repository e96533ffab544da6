''' <summary>
''' Fills the teacher list and a seven-row day-by-period grid from the saved timetable workbook,
''' then loads and saves one teacher's record through the ogretmen_bilgi table adapter. Button2 must
''' run before Button1 because Button1 uses the period lists that Button2 builds in the hidden day
''' grids (PAZARTESI through PAZAR).
''' </summary>
Public Class Form7
    ''' <summary>
    ''' Set by Button1: True when a record with the selected teacher's name was found; Button7 sets it
    ''' True once it has inserted that record. Button7 uses it to choose between updating that record
    ''' and inserting a new one.
    ''' </summary>
    Public Ogretmen_Kayit_Durumu As Boolean
    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' KurumBilgi is filled here so that Button6 can later read row 0 of
        ' KurumBilgiDataGridView.
        Me.KurumBilgiTableAdapter.Fill(Me.AsistanDataSet.KurumBilgi)

        DataGridView1.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView2.Columns.Clear()
        Label11.Text = ""
        Label20.Text = ""
        Label21.Text = ""
        Label22.Text = ""
        ' The small font lets lesson text fit into the 50-pixel columns that Button2 sets.
        DataGridView2.DefaultCellStyle.Font = New Font("Tahoma", 6)
        Ogretmen_Kayit_Durumu = False
        ExcelBekle.Visible = False

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim ExcelGun As String

        ' The workbook path is relative to the current directory, not to the executable's folder.
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\Guncel\guncel.xlsx") = False Then
            MsgBox("          Lutfen Oncelikle Ana Sayfadaki (SABIT BILGILER) Bolumune Girip, Kasif Programindan Alacaginiz Ogretmene Gore Carsaf Liste Excel Dosyanizi Bulup Ice Aktarma Islemini Yapiniz.", vbOKOnly, "UYARI")
        Else

            ExcelBekle.Visible = True
            ' Refresh forces the wait label to paint now, because the UI thread is blocked by the
            ' Excel calls that follow.
            ExcelBekle.Refresh()

            Dim st As Integer
            Dim yy As String
            Dim x As Integer
            Dim satir As Integer
            Dim gun As String

            ' Untyped, so every Excel call is late-bound through COM at run time. Cells reads from
            ' the active sheet of the workbook just opened.
            Dim exApp1
            exApp1 = CreateObject("Excel.Application")
            Try
            exApp1.Visible = False
            exApp1.Workbooks.Open(My.Computer.FileSystem.CurrentDirectory & "\Guncel\guncel.xlsx")

            PAZARTESI.Rows.Clear()
            SALI.Rows.Clear()
            CARSAMBA.Rows.Clear()
            PERSEMBE.Rows.Clear()
            CUMA.Rows.Clear()
            CUMARTESI.Rows.Clear()
            PAZAR.Rows.Clear()

            DataGridView1.Rows.Clear()
            DataGridView2.Rows.Clear()
            DataGridView2.Columns.Clear()

            ' A blank first name cell (row 6, column 2) is taken to mean the workbook is not in
            ' the expected layout.
            If Len(Trim(exApp1.Cells(6, 2).Value)) = 0 Then
                MsgBox("          Ice Aktarmis Oldugunuz, Ogretmene Gore Carsaf Liste Excel Dosyasi Hatali veya Kasif Programi Tarafindan Olusturulmus Bir Dosya Degil. Lutfen Ana Sayfadaki (Sabit Bilgiler) Bolumune Girip, Kasif Programinizdan Aldiginiz En Son ve Guncel Ogretmene Gore Carsaf Liste Excel Dosyanizi, Ice Aktarma Yapiniz.", vbOKOnly, "Hata")
                ExcelBekle.Visible = False
                exApp1.Workbooks.Close()
                exApp1.Quit()
            Else

                ' Teacher names are read from column 2, starting at row 6. Each pass tests the
                ' last added row and adds the next one, so the loop stops only after a blank row
                ' has been added. Example: names in rows 6, 7 and 8 add rows 6 to 9, and the loop
                ' stops at the blank from row 9.
                DataGridView1.Rows.Add(Trim(exApp1.Cells(6, 2).Value))
                st = 0
                satir = 7
                While Len(Trim(DataGridView1.Rows(st).Cells(0).Value)) > 0
                    st = st + 1
                    DataGridView1.Rows.Add(Trim(exApp1.Cells(satir, 2).Value))
                    satir = satir + 1
                End While
                If DataGridView1.Rows.Count > 0 Then
                    ' Removes that trailing blank row, so grid row i holds sheet row i + 6.
                    ' Button1 relies on this mapping.
                    DataGridView1.Rows.RemoveAt(DataGridView1.Rows.Count - 1)
                End If

                ' Period columns start at column 4. Row 4 holds a day name only in the first
                ' column of each day, and row 5 holds a period label in every column. The scan
                ' ends at the first column where both are blank.
                x = 4
                While Len(Trim(exApp1.Cells(4, x).Value)) > 0 Or Len(Trim(exApp1.Cells(5, x).Value)) > 0

                    yy = Trim(exApp1.Cells(4, x).Value)
                    If Len(yy) > 0 Then
                        ' Keeps the last non-blank day name, so the columns that follow a day
                        ' header count toward that day.
                        ExcelGun = yy
                    End If

                    If Trim(ExcelGun) = "PAZARTESİ" Then
                        ' Only the first two characters of the period label are kept, trimmed. A
                        ' label starting "7 " becomes "7", and one starting "12" stays "12".
                        ' Button1 converts this text to an integer period number.
                        gun = exApp1.Cells(5, x).Value
                        PAZARTESI.Rows.Add(Trim(gun.Substring(0, 2)))
                    End If
                    If Trim(ExcelGun) = "SALI" Then
                        gun = exApp1.Cells(5, x).Value
                        SALI.Rows.Add(Trim(gun.Substring(0, 2)))
                    End If
                    If Trim(ExcelGun) = "ÇARŞAMBA" Then
                        gun = exApp1.Cells(5, x).Value
                        CARSAMBA.Rows.Add(Trim(gun.Substring(0, 2)))
                    End If
                    If Trim(ExcelGun) = "PERŞEMBE" Then
                        gun = exApp1.Cells(5, x).Value
                        PERSEMBE.Rows.Add(Trim(gun.Substring(0, 2)))
                    End If
                    If Trim(ExcelGun) = "CUMA" Then
                        gun = exApp1.Cells(5, x).Value
                        CUMA.Rows.Add(Trim(gun.Substring(0, 2)))
                    End If
                    If Trim(ExcelGun) = "CUMARTESİ" Then
                        gun = exApp1.Cells(5, x).Value
                        CUMARTESI.Rows.Add(Trim(gun.Substring(0, 2)))
                    End If
                    If Trim(ExcelGun) = "PAZAR" Then
                        gun = exApp1.Cells(5, x).Value
                        PAZAR.Rows.Add(Trim(gun.Substring(0, 2)))
                    End If
                    x = x + 1
                End While
                ' If x is still 4, the first column had neither a day name nor a period label.
                If x = 4 Then
                    MsgBox("          Excel Tablonuzda Haftanin Gunlerine Ait Ders Bulunamadi.", vbOKOnly, "Hata")
                    ExcelBekle.Visible = False
                    exApp1.Workbooks.Close()
                    exApp1.Quit()
                Else
                    ' Entries 1 to 7 hold each day's period count in week order. Index 0 is
                    ' unused. Because they are stored as strings, the comparisons below convert
                    ' them to numbers.
                    Dim gorunumdizi(8) As String
                    gorunumdizi(1) = PAZARTESI.Rows.Count
                    gorunumdizi(2) = SALI.Rows.Count
                    gorunumdizi(3) = CARSAMBA.Rows.Count
                    gorunumdizi(4) = PERSEMBE.Rows.Count
                    gorunumdizi(5) = CUMA.Rows.Count
                    gorunumdizi(6) = CUMARTESI.Rows.Count
                    gorunumdizi(7) = PAZAR.Rows.Count

                    Dim max As Integer
                    max = gorunumdizi(1)

                    If gorunumdizi(2) > max Then
                        max = gorunumdizi(2)
                    End If
                    If gorunumdizi(3) > max Then
                        max = gorunumdizi(3)
                    End If
                    If gorunumdizi(4) > max Then
                        max = gorunumdizi(4)
                    End If
                    If gorunumdizi(5) > max Then
                        max = gorunumdizi(5)
                    End If
                    If gorunumdizi(6) > max Then
                        max = gorunumdizi(6)
                    End If
                    If gorunumdizi(7) > max Then
                        max = gorunumdizi(7)
                    End If

                    ' The grid gets as many columns as the busiest day has periods. Example: 8
                    ' periods on Monday and 6 on Friday give 8 columns and a width of 8 × 50 + 4 =
                    ' 404 pixels.
                    DataGridView2.ColumnCount = max

                    For satir = 0 To DataGridView2.Columns.Count - 1
                        DataGridView2.Columns(satir).Width = 50
                    Next
                    DataGridView2.Width = DataGridView2.Columns.Count * 50 + 4


                    ' One row per day, with indexes 0 (Monday) to 6 (Sunday), matching Label1 to
                    ' Label7 beside the grid.
                    DataGridView2.Rows.Add(7)

                    ExcelBekle.Visible = False
                    exApp1.Workbooks.Close()
                    exApp1.Quit()
                End If

            End If
            Catch ex As Exception
                exApp1.Workbooks.Close()
                exApp1.Quit()
                Throw
            End Try
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Not DataGridView1.Rows.Count = 0 Then
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()

            Dim x As Integer
            Dim y As String
            Dim saat As Integer
            Dim satir As Integer
            Dim sira As Integer

            ' Uses the row mapping kept by Button2: the third listed teacher (index 2) is read
            ' from sheet row 8.
            satir = DataGridView1.CurrentRow.Index + 6
            ' sira walks the period columns from column 4. It is never reset between days, so the
            ' day grids must list periods in the same left-to-right order as the sheet, with the
            ' days in Monday-to-Sunday order. Example: if Monday has 8 periods, Tuesday's first
            ' period is read from column 12.
            sira = 4

            Dim exApp1
            exApp1 = CreateObject("Excel.Application")
            exApp1.Visible = False
            exApp1.Workbooks.Open(My.Computer.FileSystem.CurrentDirectory & "\Guncel\guncel.xlsx")

            DataGridView2.Rows.Clear()
            ' Rows.Clear followed by Add(7) empties the previous teacher's lessons but keeps the
            ' column count set by Button2.
            DataGridView2.Rows.Add(7)
            Label11.Text = Trim(DataGridView1.CurrentRow.Cells(0).Value)

            If PAZARTESI.Rows.Count > 0 Then
                For x = 0 To PAZARTESI.Rows.Count - 1
                    y = Trim(exApp1.Cells(satir, sira).Value)
                    If Len(y) > 0 Then
                        ' The stored period number becomes the column index saat - 1, so it must
                        ' lie between 1 and the column count. Blank cells leave that period empty.
                        saat = PAZARTESI.Rows(x).Cells(0).Value
                        ' A fixed run of spaces inside the cell text is shown as a dash.
                        DataGridView2.Rows(0).Cells(saat - 1).Value = y.Replace("                ", "-")
                    End If
                    sira = sira + 1
                Next
            End If
            If SALI.Rows.Count > 0 Then
                For x = 0 To SALI.Rows.Count - 1
                    y = Trim(exApp1.Cells(satir, sira).Value)
                    If Len(y) > 0 Then
                        saat = SALI.Rows(x).Cells(0).Value
                        DataGridView2.Rows(1).Cells(saat - 1).Value = y.Replace("                ", "-")
                    End If
                    sira = sira + 1
                Next
            End If
            If CARSAMBA.Rows.Count > 0 Then
                For x = 0 To CARSAMBA.Rows.Count - 1
                    y = Trim(exApp1.Cells(satir, sira).Value)
                    If Len(y) > 0 Then
                        saat = CARSAMBA.Rows(x).Cells(0).Value
                        DataGridView2.Rows(2).Cells(saat - 1).Value = y.Replace("                ", "-")
                    End If
                    sira = sira + 1
                Next
            End If
            If PERSEMBE.Rows.Count > 0 Then
                For x = 0 To PERSEMBE.Rows.Count - 1
                    y = Trim(exApp1.Cells(satir, sira).Value)
                    If Len(y) > 0 Then
                        saat = PERSEMBE.Rows(x).Cells(0).Value
                        DataGridView2.Rows(3).Cells(saat - 1).Value = y.Replace("                ", "-")
                    End If
                    sira = sira + 1
                Next
            End If
            If CUMA.Rows.Count > 0 Then
                For x = 0 To CUMA.Rows.Count - 1
                    y = Trim(exApp1.Cells(satir, sira).Value)
                    If Len(y) > 0 Then
                        saat = CUMA.Rows(x).Cells(0).Value
                        DataGridView2.Rows(4).Cells(saat - 1).Value = y.Replace("                ", "-")
                    End If
                    sira = sira + 1
                Next
            End If
            If CUMARTESI.Rows.Count > 0 Then
                For x = 0 To CUMARTESI.Rows.Count - 1
                    y = Trim(exApp1.Cells(satir, sira).Value)
                    If Len(y) > 0 Then
                        saat = CUMARTESI.Rows(x).Cells(0).Value
                        DataGridView2.Rows(5).Cells(saat - 1).Value = y.Replace("                ", "-")
                    End If
                    sira = sira + 1
                Next
            End If
            If PAZAR.Rows.Count > 0 Then
                For x = 0 To PAZAR.Rows.Count - 1
                    y = Trim(exApp1.Cells(satir, sira).Value)
                    If Len(y) > 0 Then
                        saat = PAZAR.Rows(x).Cells(0).Value
                        DataGridView2.Rows(6).Cells(saat - 1).Value = y.Replace("                ", "-")
                    End If
                    sira = sira + 1
                Next
            End If
            ' Fills ogretmen_bilgi through the Ogretmen_Bul query, passing the teacher's name. The
            ' bound grid then shows the matching rows.
            Ogretmen_bilgiTableAdapter.Ogretmen_Bul(AsistanDataSet.ogretmen_bilgi, Label11.Text)
            If Ogretmen_bilgiDataGridView.Rows.Count > 0 Then
                ' Indexes follow the bound column order: 2 is sinif_ogretmenligi, 3 is kulubu and
                ' 6 is nobet_dagilimi. Only the first matching row is used.
                Label20.Text = Trim(Ogretmen_bilgiDataGridView.Rows(0).Cells(2).Value)
                Label21.Text = Trim(Ogretmen_bilgiDataGridView.Rows(0).Cells(3).Value)
                Label22.Text = Trim(Ogretmen_bilgiDataGridView.Rows(0).Cells(6).Value)
                Ogretmen_Kayit_Durumu = True
            Else
                Label20.Text = ""
                Label21.Text = ""
                Label22.Text = ""
                Ogretmen_Kayit_Durumu = False
            End If
            ExcelBekle.Visible = False
            exApp1.Workbooks.Close()
            exApp1.Quit()
        End If
    End Sub

    Private Sub DataGridView2_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView2.SelectionChanged
        ' Clearing every selection keeps the timetable display-only, with no highlighted cell.
        DataGridView2.ClearSelection()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        If Len(Trim(Label11.Text)) = 0 Then
            MsgBox("          Hicbir Ogretmen Secmemissiniz. Lutfen Once Listeden Bir Ogretmen Secip (SECILI OGRETMENIN BILGILERINI GETIR) Butonuna Basiniz.", vbOKOnly, "Ogretmen Secilmemis")
        Else
            ' Cell 4 of the first KurumBilgi row is bound to vt_yolu. This assumes the table
            ' loaded at form load has at least one row.
            If Len(Trim(KurumBilgiDataGridView.Rows(0).Cells(4).Value)) = 0 Then
                MsgBox("          Kasif Programina Ait Veritabani Yolu, Programa Kaydedilmemis. Lutfen Ana Menudeki (Sabit Bilgiler) Bolumune Girip, Kasif Programinizin Veritabaninin Bulundugu Adresi Programa Tanitin.", vbOKOnly, "Veritabani Yeri Bulunamadi")
            Else
                ' The path is set on the default Form8 instance before it is shown modally.
                Form8.VeriTabaniYolu = Trim(KurumBilgiDataGridView.Rows(0).Cells(4).Value)
                Form8.ShowDialog()
            End If
        End If


    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Form9.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Form10.ShowDialog()
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If Len(Trim(Label11.Text)) = 0 Then
            MsgBox("          Hicbir Ogretmen Secmemissiniz. Lutfen Once Listeden Bir Ogretmen Secip (SECILI OGRETMENIN BILGILERINI GETIR) Butonuna Basiniz.", vbOKOnly, "Ogretmen Secilmemis")
        Else

            If MsgBox("          " & Label11.Text & " Adli Ogretmeninizin Bilgileri Guncellenip Sisteme Kaydedilecektir. Devam Edip Kayit Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = vbNo Then

            Else
                ExcelBekle.Visible = True
                ExcelBekle.Refresh()
                Dim Ogretmen_kah As String

                If Ogretmen_Kayit_Durumu = False Then

                    ' The key joins the year, month, day, hour, minute, second and millisecond
                    ' without zero padding, so its length varies. For example, month 3 and day 5
                    ' add "35".
                    Ogretmen_kah = CStr(Now.Year) & CStr(Now.Month) & CStr(Now.Day) & CStr(Now.Hour) & CStr(Now.Minute) & CStr(Now.Second) & CStr(Now.Millisecond)

                    ' The arguments follow the column order kayit_kodu, ogretmen,
                    ' sinif_ogretmenligi, kulubu, nobet_gunu, nobet_yeri, nobet_dagilimi. The two
                    ' nobet fields in the middle are saved empty.
                    Ogretmen_bilgiTableAdapter.Insert(Ogretmen_kah, Trim(Label11.Text), Trim(Label20.Text), Trim(Label21.Text), "", "", Trim(Label22.Text))
                    Ogretmen_Kayit_Durumu = True

                Else

                    ' The three label values come first, and the teacher name goes last to
                    ' identify the record.
                    Ogretmen_bilgiTableAdapter.Guncelle(Trim(Label20.Text), Trim(Label21.Text), Trim(Label22.Text), Trim(Label11.Text))

                End If

                ExcelBekle.Visible = False

                MsgBox("          Ogretmeninize Ait Bilgiler Basariyla Guncellendi", vbOKOnly, "Islem Basarili")


            End If

        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Form31.ShowDialog()

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Form33.ShowDialog()
    End Sub

    Private Sub PictureBox7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox7.Click
        ' Form39 is opened only when the teacher list has been loaded. Its Label2 text is set to
        ' "1" before it is shown.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Henuz Listenizde Hicbir Ogretmen Yok. Ogretmenleri Getir Butonuna Basarak, Kasif Veritabaninizdaki Ogretmenleri Getirin.", vbOKOnly, "Ogretmen Yok")
        Else
            Form39.Label2.Text = "1"
            Form39.ShowDialog()
        End If
    End Sub
End Class
