''' <summary>
''' Converts a class timetable workbook read through Excel automation into a flat list of class, day
''' number, lesson code, teacher code and period, and saves that list as a new workbook. Button1
''' picks the source file and Button3 picks the target folder. Button2 does the work: it reads the
''' day and period headers into the seven day grids, has BaslariBul compute where each day's columns
''' start, then walks every class row, splitting each cell with KodBul into DataGridView1. The rows
''' that have both codes are then written to the new workbook.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Output of KodBul, read by Button2 straight after each call; both are reset at the start of
    ''' every call, so the previous cell's codes never carry over.
    ''' </summary>
    Public OgretmenKod, DersKod As String
    ''' <summary>
    ''' First worksheet column of each day's period block, filled by BaslariBul; 0 means that day
    ''' has no periods.
    ''' </summary>
    Dim PazartesiBasi, SaliBasi, CarsambaBasi, PersembeBasi, CumaBasi, CumartesiBasi, Pazarbasi As Integer
    ''' <summary>
    ''' Splits one cell's text: characters go to OgretmenKod until the third whitespace character
    ''' has been seen, and the rest go to DersKod. Spaces are counted in total, not in a row, and
    ''' the counted spaces stay in OgretmenKod, which is why callers trim it. For example, "AB
    ''' MAT" gives "AB   " and "MAT", while "A B C D" gives "A B C " and "D". Empty or blank input
    ''' leaves both codes empty. The result is always 1.
    ''' </summary>
    Function KodBul(ByVal Kod As String)
        Dim VeriBir As Boolean
        Dim Harf As String
        Dim i, Bosluk As Integer

        OgretmenKod = "" : DersKod = ""
        If Len(Trim(Kod)) = 0 Then Return 1

        VeriBir = True
        Bosluk = 0
        For i = 1 To Len(Trim(Kod))
            Harf = GetChar(Trim(Kod), i)            'Harf sayfanin bir hucresindeki bir karakter oluyor

            ' Maps any whitespace character, such as a tab, to a plain space so that it is both
            ' counted and stored as a space.
            If Len(Trim(Harf)) = 0 Then Harf = " "

            If VeriBir Then
                OgretmenKod = OgretmenKod & Harf
                If Len(Trim(Harf)) = 0 Then Bosluk += 1

                If Bosluk = 3 Then      '3 karakter uluslar bona bosluk varsa
                    Bosluk = 0
                    VeriBir = False     'Tamam artik diger karakterler dersle ilgili
                End If
            Else
                DersKod = DersKod & Harf
            End If
        Next

        Return 1
    End Function
    ''' <summary>
    ''' Computes each day's start column from the period counts of the days before it, with the
    ''' first period column being 5. With 8 Monday and 7 Tuesday periods, Monday starts at 5,
    ''' Tuesday at 13 and Wednesday at 20. The sum follows Monday-to-Sunday order, so the source
    ''' headers must be laid out in that order.
    ''' </summary>
    Function BaslariBul()
        If PAZARTESI.Rows.Count > 0 Then PazartesiBasi = 5 Else PazartesiBasi = 0
        If SALI.Rows.Count > 0 Then SaliBasi = PAZARTESI.Rows.Count + 5 Else SaliBasi = 0
        If CARSAMBA.Rows.Count > 0 Then CarsambaBasi = PAZARTESI.Rows.Count + SALI.Rows.Count + 5 Else CarsambaBasi = 0
        If PERSEMBE.Rows.Count > 0 Then PersembeBasi = PAZARTESI.Rows.Count + SALI.Rows.Count + CARSAMBA.Rows.Count + 5 Else PersembeBasi = 0
        If CUMA.Rows.Count > 0 Then CumaBasi = PAZARTESI.Rows.Count + SALI.Rows.Count + CARSAMBA.Rows.Count + PERSEMBE.Rows.Count + 5 Else CumaBasi = 0
        If CUMARTESI.Rows.Count > 0 Then CumartesiBasi = PAZARTESI.Rows.Count + SALI.Rows.Count + CARSAMBA.Rows.Count + PERSEMBE.Rows.Count + CUMA.Rows.Count + 5 Else CumartesiBasi = 0
        If PAZAR.Rows.Count > 0 Then Pazarbasi = PAZARTESI.Rows.Count + SALI.Rows.Count + CARSAMBA.Rows.Count + PERSEMBE.Rows.Count + CUMA.Rows.Count + CUMARTESI.Rows.Count + 5 Else Pazarbasi = 0
        Return 1
    End Function
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim YanitKodu As Integer

        OpenFD.InitialDirectory = Environment.CurrentDirectory
        OpenFD.Title = "Excel Dosyanizi Seciniz"
        OpenFD.Filter = "Dosya Formati (*.xlsx;*.xls)|*.xlsx;*.xls"
        YanitKodu = OpenFD.ShowDialog
        ' TextBox1 is changed only when the dialog returns OK; cancelling keeps the earlier path.
        If YanitKodu = DialogResult.OK Then If OpenFD.CheckFileExists And OpenFD.CheckPathExists Then TextBox1.Text = OpenFD.FileName

    End Sub
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim Excel, ExcelHedef, Kitap, Sayfa As Object
        Dim Satir, SonSatir, i, j As Integer
        Dim SatirDegeri As Boolean
        Dim CellValue, HucreDegeri, Sinifi, SinifAdi, KaydetAdi As String

        ' Both the source file and the target folder must be chosen before Excel is started.
        If Len(TextBox1.Text) = 0 Then
            MsgBox("          Sinif Programlarinin Kayitli Oldugu Kasif Programi Excel Dosyasini Secmemissiniz. Lutfen Once Yukaridaki 'Excel Dosyasini Bul' Butonuna Basarak Excel Dosyanizi Bulun.", MsgBoxStyle.OkOnly, "Dosya Secilmemis")
            Exit Sub
        End If
        If Len(TextBox2.Text) = 0 Then
            MsgBox("          Alinan Excel Dosyasindaki Verilerin Kaydedilecegi Hedef Dosyayi Secmemissiniz. Lutfen Once Yukaridaki 'Hedef Belirle' Butonuna Basarak Verilerin Kaydedilecegi Dosyayi Belirleyiniz.", MsgBoxStyle.OkOnly, "Hedef Secilmemis")
            Exit Sub
        End If

        Excel = CreateObject("Excel.Application")
        Try
        Excel.Visible = False
        ' Opening the workbook makes its first sheet active, and every later Excel.Cells read uses
        ' that active sheet.
        Excel.Workbooks.Open(Trim(TextBox1.Text))
        ExcelBekle.Text = "Sinif Ders Programiniz Kaynak Dosyadan" & vbCr & "OKUNUYOR!" & vbCr & "Lutfen Bekleyiniz..." : ExcelBekle.Visible = True : ExcelBekle.Refresh()

        ' The day grids and the result grid are cleared so that a second run does not add to the
        ' rows of an earlier one.
        PAZARTESI.Rows.Clear()
        SALI.Rows.Clear()
        CARSAMBA.Rows.Clear()
        PERSEMBE.Rows.Clear()
        CUMA.Rows.Clear()
        CUMARTESI.Rows.Clear()
        PAZAR.Rows.Clear()

        DataGridView1.Rows.Clear()

        ' Rows 6 and 7 are where class rows begin; if both rows are empty in columns 1 and 3,
        ' there is nothing to convert.
        If (Len(Trim(Excel.Cells(6, 1).Value)) = 0 And Len(Trim(Excel.Cells(6, 3).Value)) = 0) And (Len(Trim(Excel.Cells(7, 1).Value)) = 0 And Len(Trim(Excel.Cells(7, 3).Value)) = 0) Then
            MsgBox("          Excel Tablonuzda Hicbir Sinif Bulunamadi.", MsgBoxStyle.OkOnly, "Hata")
            ExcelBekle.Visible = False
            Excel.Workbooks.Close()
            Excel.Quit()
            Exit Sub
        End If

        ' Here Satir is a column index. Row 4 holds the day name only in the first column of each
        ' day's block, so Sinifi keeps the last name seen. Row 5 holds the period label, whose
        ' first two characters are stored. The scan stops at the first column where both rows are
        ' empty.
        Satir = 5
        Do While (Len(Trim(Excel.Cells(4, Satir).Value)) > 0) Or (Len(Trim(Excel.Cells(5, Satir).Value)) > 0)
            CellValue = Trim(Excel.Cells(4, Satir).Value)
            If Len(CellValue) > 0 Then Sinifi = CellValue
            ' The comparisons use the exact uppercase Turkish spellings; a day written any other
            ' way adds no periods.
            If Trim(Sinifi) = "PAZARTESİ" Then
                HucreDegeri = Excel.Cells(5, Satir).Value
                PAZARTESI.Rows.Add(Trim(HucreDegeri.Substring(0, 2)))
            End If
            If Trim(Sinifi) = "SALI" Then
                HucreDegeri = Excel.Cells(5, Satir).Value
                SALI.Rows.Add(Trim(HucreDegeri.Substring(0, 2)))
            End If
            If Trim(Sinifi) = "ÇARŞAMBA" Then
                HucreDegeri = Excel.Cells(5, Satir).Value
                CARSAMBA.Rows.Add(Trim(HucreDegeri.Substring(0, 2)))
            End If
            If Trim(Sinifi) = "PERŞEMBE" Then
                HucreDegeri = Excel.Cells(5, Satir).Value
                PERSEMBE.Rows.Add(Trim(HucreDegeri.Substring(0, 2)))
            End If
            If Trim(Sinifi) = "CUMA" Then
                HucreDegeri = Excel.Cells(5, Satir).Value
                CUMA.Rows.Add(Trim(HucreDegeri.Substring(0, 2)))
            End If
            If Trim(Sinifi) = "CUMARTESİ" Then
                HucreDegeri = Excel.Cells(5, Satir).Value
                CUMARTESI.Rows.Add(Trim(HucreDegeri.Substring(0, 2)))
            End If
            If Trim(Sinifi) = "PAZAR" Then
                HucreDegeri = Excel.Cells(5, Satir).Value
                PAZAR.Rows.Add(Trim(HucreDegeri.Substring(0, 2)))
            End If
            Satir = Satir + 1
        Loop
        ' Satir still being 5 means column 5 had no header at all.
        If Satir = 5 Then
            MsgBox("          Excel Tablonuzda Siniflara Ait Ders Bulunamadi yada Sectiginiz Excel Dosyasi, Kasif Programindan Alinmis Siniflar Icin Genel Ders Programi Dosyasi Degil.", MsgBoxStyle.OkOnly, "Hata")
            ExcelBekle.Visible = False
            Excel.Workbooks.Close()
            Excel.Quit()
            Exit Sub
        End If

        ' The start columns must be computed after all the headers are read, because they depend
        ' on each day grid's row count.
        BaslariBul()
        Satir = 6
        ' Each row from 6 down is one class, named in column 3, and the scan stops at the first
        ' row where columns 1 and 3 are both empty. Each period cell becomes one result row, with
        ' the day as a number from 1 (Monday) to 7 (Sunday) and the period label taken from the
        ' matching day-grid row i.
        Do While (Len(Trim(Excel.Cells(Satir, 1).Value)) > 0) Or (Len(Trim(Excel.Cells(Satir, 3).Value)) > 0)
            SinifAdi = Excel.Cells(Satir, 3).Value

            If PAZARTESI.Rows.Count > 0 Then
                i = 0
                For j = PazartesiBasi To PazartesiBasi + PAZARTESI.Rows.Count - 1
                    KodBul(Excel.Cells(Satir, j).Value)
                    DataGridView1.Rows.Add(Trim(SinifAdi), "1", Trim(DersKod), Trim(OgretmenKod), PAZARTESI.Rows(i).Cells(0).Value)
                    i += 1
                Next
            End If
            If SALI.Rows.Count > 0 Then
                i = 0
                For j = SaliBasi To SaliBasi + SALI.Rows.Count - 1
                    KodBul(Excel.Cells(Satir, j).Value)
                    DataGridView1.Rows.Add(Trim(SinifAdi), "2", Trim(DersKod), Trim(OgretmenKod), SALI.Rows(i).Cells(0).Value)
                    i += 1
                Next
            End If
            If CARSAMBA.Rows.Count > 0 Then
                i = 0
                For j = CarsambaBasi To CarsambaBasi + CARSAMBA.Rows.Count - 1
                    KodBul(Excel.Cells(Satir, j).Value)
                    DataGridView1.Rows.Add(Trim(SinifAdi), "3", Trim(DersKod), Trim(OgretmenKod), CARSAMBA.Rows(i).Cells(0).Value)
                    i += 1
                Next
            End If
            If PERSEMBE.Rows.Count > 0 Then
                i = 0
                For j = PersembeBasi To PersembeBasi + PERSEMBE.Rows.Count - 1
                    KodBul(Excel.Cells(Satir, j).Value)
                    DataGridView1.Rows.Add(Trim(SinifAdi), "4", Trim(DersKod), Trim(OgretmenKod), PERSEMBE.Rows(i).Cells(0).Value)
                    i += 1
                Next
            End If
            If CUMA.Rows.Count > 0 Then
                i = 0
                For j = CumaBasi To CumaBasi + CUMA.Rows.Count - 1
                    KodBul(Excel.Cells(Satir, j).Value)
                    DataGridView1.Rows.Add(Trim(SinifAdi), "5", Trim(DersKod), Trim(OgretmenKod), CUMA.Rows(i).Cells(0).Value)
                    i += 1
                Next
            End If
            If CUMARTESI.Rows.Count > 0 Then
                i = 0
                For j = CumartesiBasi To CumartesiBasi + CUMARTESI.Rows.Count - 1
                    KodBul(Excel.Cells(Satir, j).Value)
                    DataGridView1.Rows.Add(Trim(SinifAdi), "6", Trim(DersKod), Trim(OgretmenKod), CUMARTESI.Rows(i).Cells(0).Value)
                    i += 1
                Next
            End If
            If PAZAR.Rows.Count > 0 Then
                i = 0
                For j = Pazarbasi To Pazarbasi + PAZAR.Rows.Count - 1
                    KodBul(Excel.Cells(Satir, j).Value)
                    DataGridView1.Rows.Add(Trim(SinifAdi), "7", Trim(DersKod), Trim(OgretmenKod), PAZAR.Rows(i).Cells(0).Value)
                    i += 1
                Next
            End If

            Satir = Satir + 1

        Loop

        Catch
            ' Closing the workbooks and quitting Excel before rethrowing keeps a hidden Excel
            ' process from staying open after a failure.
            Excel.Workbooks.Close()
            Excel.Quit()
            Throw
        End Try

        Excel.Workbooks.Close()
        Excel.Quit()
        ' All class rows were read but none produced a result row, so no target file is made.
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Excel Tablonuzda Siniflara Ait Ders Bulunamadi yada Sectiginiz Excel Dosyasi, Kasif Programindan Alinmis Siniflar Icin Genel Ders Programi Dosyasi Degil.", MsgBoxStyle.OkOnly, "Hata")
            ExcelBekle.Visible = False
            Exit Sub
        End If
        If DataGridView1.Rows.Count > 0 ' Sonuc Veriler Acilabilir.
            ''      Şimdi Excel Dosyasını Oluşturuyoruz.....
            ''   Böylece ya da Yukaridaki kontrol sonucu Gidecek veri varsa Excele de Basmis Oluyoruz. 
            ExcelBekle.Text = "Sinif Ders Programinizin Donusumu" & vbCr & "YAZILIYOR!" & vbCr & "Lutfen Bekleyiniz..." : ExcelBekle.Refresh()

            ' A separate Excel instance is used for writing; the source instance has already quit.
            ExcelHedef = CreateObject("Excel.Application")
            Try
            Kitap = ExcelHedef.Workbooks.Add
            Sayfa = Kitap.Worksheets(1)

            ExcelHedef.Columns("A").columnwidth = 15
            ExcelHedef.Columns("B").columnwidth = 11
            ExcelHedef.Columns("C").columnwidth = 13
            ExcelHedef.Columns("D").columnwidth = 18
            ExcelHedef.Columns("E").columnwidth = 10

            ExcelHedef.Cells(1, 1).Value = "SINIF_ADI"
            ExcelHedef.Cells(1, 2).Value = "TARIH"
            ExcelHedef.Cells(1, 3).Value = "DERS_KODU"
            ExcelHedef.Cells(1, 4).Value = "OGRETMEN_KODU"
            ExcelHedef.Cells(1, 5).Value = "DERS_SAATI"

            SonSatir = 0
            ' Only grid rows with both a lesson code and a teacher code are written, so empty
            ' periods are skipped. SonSatir counts the written rows, which start at row 2 below
            ' the headers.
            For i = 0 To DataGridView1.Rows.Count - 1
                SatirDegeri = True
                If Len(Trim(DataGridView1.Rows(i).Cells(2).Value)) = 0 Or Len(Trim(DataGridView1.Rows(i).Cells(3).Value)) = 0 Then SatirDegeri = False
                If SatirDegeri Then
                    ExcelHedef.Cells(SonSatir + 2, 1).Value = Trim(DataGridView1.Rows(i).Cells(0).Value)
                    ExcelHedef.Cells(SonSatir + 2, 2).Value = Trim(DataGridView1.Rows(i).Cells(1).Value)
                    ExcelHedef.Cells(SonSatir + 2, 3).Value = Trim(DataGridView1.Rows(i).Cells(2).Value)
                    ExcelHedef.Cells(SonSatir + 2, 4).Value = Trim(DataGridView1.Rows(i).Cells(3).Value)
                    ExcelHedef.Cells(SonSatir + 2, 5).Value = Trim(DataGridView1.Rows(i).Cells(4).Value)
                    ' Each written row's date cell is selected, and its alignment is then set
                    ' through the selection.
                    ExcelHedef.Cells(SonSatir + 2, 2).Select()

                    ExcelHedef.selection.horizontalAlignment = 3
                    SonSatir = SonSatir + 1
                End If
            Next
            ' A fixed text is written into two far-off cells in column BX (76) in white, so it
            ' does not show in normal view; A1 is selected again afterwards.
            ExcelHedef.Range("BX1267:BX1267").Select()
            ExcelHedef.Selection.Font.Color = ColorTranslator.ToOle(System.Drawing.Color.White)
            ExcelHedef.Cells(1267, 76).Value = "KS600"
            ExcelHedef.Range("BX1667:BX1667").Select()
            ExcelHedef.Selection.Font.Color = ColorTranslator.ToOle(System.Drawing.Color.White)
            ExcelHedef.Cells(1667, 76).Value = "KS600"
            ExcelHedef.Range("A1:A1").Select()

            i = 0
            KaydetAdi = "\DersProgrami.dat"

            ' Picks a free name in the chosen folder: DersProgrami.dat first, then
            ' DersProgrami1.dat, DersProgrami2.dat and so on. TextBox2 holds the folder path
            ' without a trailing separator, which is why each name starts with a backslash.
            Do While My.Computer.FileSystem.FileExists(TextBox2.Text & KaydetAdi)
                i = i + 1
                KaydetAdi = "\DersProgrami" & i & ".dat"
            Loop

            ExcelHedef.ActiveWorkbook.SaveAs(TextBox2.Text & KaydetAdi)
            Catch
                ' Kitap may be unset if Workbooks.Add failed. Closing it without saving lets Quit
                ' finish without a save prompt.
                If Kitap IsNot Nothing Then Kitap.Close(False)
                ExcelHedef.Quit()
                Throw
            End Try

            ExcelHedef.Quit()
            MsgBox("          Ders Programiniz Belirlediginiz Hedefe '" & KaydetAdi & "' Adiyla Basarili Bir Sekilde Aktarildi", MsgBoxStyle.OkOnly, "Islem Basarili")
            ' Forces a garbage collection so that the released Excel COM objects are freed sooner.
            System.GC.Collect()
        Else
            MsgBox("          Excel Dosyanizda Okunacak Bir Veri Bulunamadi", MsgBoxStyle.OkOnly, "Veri Yok")
        End If
        ExcelBekle.Visible = False
    End Sub
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The wait label is shown only while Button2 is reading or writing.
        ExcelBekle.Visible = False
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Dim Sonuc As DialogResult

        ' TextBox2 is changed only when a folder is confirmed with OK.
        Sonuc = FolderBrowserDialog1.ShowDialog
        If Sonuc = DialogResult.OK Then TextBox2.Text = FolderBrowserDialog1.SelectedPath
    End Sub
End Class
