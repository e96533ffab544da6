''' <summary>
''' Works on the grids as its only state: Button2 fills the file list and database list and works
''' out the two difference lists, then Button1 and Button3 act on the checked rows. Both of those
''' buttons clear every grid afterwards, so Button2 must be pressed again before the lists reflect
''' the database.
''' </summary>
Public Class Form34

    ''' <summary>
    ''' Scans column 0 of carsafdgv, trimming each cell, and stops at the first exact match. The
    ''' match is case-sensitive. The function has no return type, so the Boolean is returned as
    ''' Object, and an empty grid yields False.
    ''' </summary>
    Public Function carsaftavarmi(ByVal isim As String)
        Dim i As Integer
        Dim varmi = False
        If carsafdgv.Rows.Count > 0 Then
            For i = 0 To carsafdgv.Rows.Count - 1
                Dim ciso As String = Trim(carsafdgv.Rows.Item(i).Cells(0).Value)
                If ciso = isim Then
                    varmi = True
                    Exit For
                End If
            Next
        End If
        Return varmi
    End Function

    ''' <summary>
    ''' Same scan as carsaftavarmi, but against column 1 (the name) of vtdgv, because column 0 there
    ''' holds the hidden teacher code.
    ''' </summary>
    Public Function vtdevarmi(ByVal isim As String)
        Dim i As Integer
        Dim varmi = False
        If vtdgv.Rows.Count > 0 Then
            For i = 0 To vtdgv.Rows.Count - 1
                Dim viso As String = Trim(vtdgv.Rows.Item(i).Cells(1).Value)
                If viso = isim Then
                    varmi = True
                    Exit For
                End If
            Next
        End If
        Return varmi
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\Guncel\guncel.xlsx") = False Then
            MsgBox("          Lutfen Oncelikle Ana Sayfadaki (SABIT BILGILER) Bolumune Girip, Kasif Programindan Alacaginiz Ogretmene Gore Carsaf Liste Excel Dosyanizi Bulup Ice Aktarma Islemini Yapiniz.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Dim uyg As Object
        ' Late-bound Excel instance. The later uyg.Cells calls read the active sheet of the
        ' workbook opened here.
        uyg = CreateObject("Excel.Application")
        uyg.Visible = False
        uyg.Workbooks.Open(My.Computer.FileSystem.CurrentDirectory & "\Guncel\guncel.xlsx")
        carsafdgv.Rows.Clear()
        vtdgv.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        ' Cell B6 must hold the first name. If it is blank the file is rejected, and Excel is
        ' closed before leaving so no hidden instance stays open.
        If Len(Trim(uyg.Cells(6, 2).Value)) = 0 Then
            MsgBox("          Ice Aktarmis Oldugunuz, Ogretmene Gore Carsaf Liste Excel Dosyasi Hatali veya Kasif Programi Tarafindan Olusturulmus Bir Dosya Degil. Lutfen Ana Sayfadaki (Sabit Bilgiler) Bolumune Girip, Kasif Programinizdan Aldiginiz En Son ve Guncel Ogretmene Gore Carsaf Liste Excel Dosyanizi, Ice Aktarma Yapiniz.", MsgBoxStyle.OkOnly, "Hata")
            ExcelBekle.Visible = False
            uyg.Workbooks.Close()
            uyg.Quit()
            Exit Sub
        End If
        Dim deg As String = Trim(uyg.Cells(6, 2).Value)
        Dim x As Integer = 6
        ' Reads column B downward and stops at the first blank cell. For example, names in B6 to
        ' B40 with B41 empty give 35 rows, and any names below a gap are never read.
        Do While Len(deg) > 0
            carsafdgv.Rows.Add(deg)
            x = x + 1
            deg = Trim(uyg.Cells(x, 2).Value)
        Loop
        uyg.Workbooks.Close()
        uyg.Quit()
        ' The adapter clears the table before filling it. The bound grid is then read with
        ' Cells(0) as kayit_kodu and Cells(1) as ogretmen, following its column order.
        ' AllowUserToAddRows is False, so no empty new-row is copied.
        Ogretmen_bilgiTableAdapter.Fill(AsistanDataSet.ogretmen_bilgi)
        Dim i As Integer
        If Ogretmen_bilgiDataGridView.Rows.Count > 0 Then
            For i = 0 To Ogretmen_bilgiDataGridView.Rows.Count - 1
                vtdgv.Rows.Add(Ogretmen_bilgiDataGridView.Rows.Item(i).Cells(0).Value, Ogretmen_bilgiDataGridView.Rows.Item(i).Cells(1).Value)
            Next
        End If
        If carsafdgv.Rows.Count > 0 Then
            For i = 0 To carsafdgv.Rows.Count - 1
                ' Names are trimmed on both sides but otherwise compared exactly. A difference in
                ' case or inner spacing therefore lists the same teacher as missing in both
                ' difference grids.
                If vtdevarmi(Trim(carsafdgv.Rows.Item(i).Cells(0).Value)) = False Then
                    DataGridView2.Rows.Add(True, carsafdgv.Rows.Item(i).Cells(0).Value)
                End If
            Next
        End If
        If vtdgv.Rows.Count > 0 Then
            For i = 0 To vtdgv.Rows.Count - 1
                If carsaftavarmi(Trim(vtdgv.Rows.Item(i).Cells(1).Value)) = False Then
                    ' DataGridView3 columns are the hidden code, a SEC checkbox that starts
                    ' checked, and the name.
                    DataGridView3.Rows.Add(vtdgv.Rows.Item(i).Cells(0).Value, True, vtdgv.Rows.Item(i).Cells(1).Value)
                End If
            Next
        End If
        ExcelBekle.Visible = False
    End Sub

    Private Sub Form34_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If DataGridView3.Rows.Count = 0 Then
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Dim varmi As Boolean = False
        Dim i As Integer
        For i = 0 To DataGridView3.Rows.Count - 1
            ' Column 1 is the SEC checkbox. Rows start as True when added, so only boxes the user
            ' unticks read False.
            If DataGridView3.Rows.Item(i).Cells(1).Value = True Then
                varmi = True
                Exit For
            End If
        Next
        If varmi = False Then
            MsgBox("          Listeden Silmek Uzere Hicbir Ogretmen Secmemissiniz.", MsgBoxStyle.OkOnly, "UYARI")
            ExcelBekle.Visible = False
            Exit Sub
        End If
        ' Asks for confirmation only after at least one checked row has been found.
        If MsgBox("          Listeden Secmis Oldugunuz Ogretmenlere Ait Bilgiler, Nobet Atama Programinizin Veritabanindan Silinecektir. Devam Edip Silme Islemini Tamamlamak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "ONAY ALMA") = MsgBoxResult.No Then
            ExcelBekle.Visible = False
            Exit Sub
        End If
        Dim kayit_kodu As String
        For i = 0 To DataGridView3.Rows.Count - 1
            If DataGridView3.Rows.Item(i).Cells(1).Value = True Then
                kayit_kodu = Trim(DataGridView3.Rows.Item(i).Cells(0).Value)
                ' Each checked row is deleted by its own call using its hidden code, before any
                ' grid is cleared.
                Ogretmen_bilgiTableAdapter.KodaGoreSil(kayit_kodu)
            End If
        Next
        carsafdgv.Rows.Clear()
        vtdgv.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        ExcelBekle.Visible = False
        MsgBox("          Secmis Oldugunuz Ogretmen(ler) Nobet Atama Programindan Basariyla Silinmistir.", MsgBoxStyle.OkOnly, "ISLEM BASARILI")
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If DataGridView2.Rows.Count = 0 Then
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Dim i As Integer
        ' Joins the current year, month, day, hour, minute, second and millisecond without
        ' padding. At 9:05:07.003, for example, the time parts add "9", "5", "7" and "3" to the
        ' code.
        Dim kayit_kodu As String = Now.Year & Now.Month & Now.Day & Now.Hour & Now.Minute & Now.Second & Now.Millisecond
        Dim varmi As Boolean = False
        For i = 0 To DataGridView2.Rows.Count - 1
            If DataGridView2.Rows.Item(i).Cells(0).Value = True Then
                varmi = True
                Exit For
            End If
        Next
        If varmi = False Then
            MsgBox("          Listeden Kaydetmek Uzere Hicbir Ogretmen Secmemissiniz.", MsgBoxStyle.OkOnly, "UYARI")
            ExcelBekle.Visible = False
            Exit Sub
        End If
        If MsgBox("          Listeden Secmis Oldugunuz Ogretmenler Nobet Atama Programinizin Veritabanina Kaydedilecektir. Devam Edip Kayit Islemini Tamamlamak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "ONAY ALMA") = MsgBoxResult.No Then
            ExcelBekle.Visible = False
            Exit Sub
        End If
        For i = 0 To DataGridView2.Rows.Count - 1
            If DataGridView2.Rows.Item(i).Cells(0).Value = True Then
                ' Appends the row index to the shared time-based code, so rows inserted in one
                ' click get distinct codes, such as the base followed by "0" and "2". The name is
                ' copied as shown in the grid, and the other five fields are stored as empty
                ' strings.
                Ogretmen_bilgiTableAdapter.Insert(kayit_kodu & i, DataGridView2.Rows.Item(i).Cells(1).Value, "", "", "", "", "")
            End If
        Next
        carsafdgv.Rows.Clear()
        vtdgv.Rows.Clear()
        DataGridView2.Rows.Clear()
        DataGridView3.Rows.Clear()
        ExcelBekle.Visible = False
        MsgBox("          Secmis Oldugunuz Ogretmen(ler) Nobet Atama Programina Basariyla Kaydedilmistir.", MsgBoxStyle.OkOnly, "ISLEM BASARILI")
    End Sub

End Class
