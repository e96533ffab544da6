''' <summary>
''' Settings form whose handlers read and write the KurumBilgi, kulupler, nobet_yerleri and
''' Eokul_Bilgi tables through the designer-created table adapters, and copy chosen Excel exports
''' into a Guncel folder under the current directory.
''' </summary>
Public Class Form6

    ''' <summary>
    ''' Fills every table the form shows before any grid is read, because the text boxes below take
    ''' their values from the first rows of the bound grids.
    ''' </summary>
    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.KuluplerTableAdapter.Fill(Me.AsistanDataSet.kulupler)
        Me.Nobet_yerleriTableAdapter.Fill(Me.AsistanDataSet.nobet_yerleri)

        ' Column 0 of both lists holds the generated code, so only the name column stays visible
        ' and the code is still there for the delete handlers.
        KuluplerDataGridView.Columns(0).Visible = False
        Nobet_yerleriDataGridView.Columns(0).Visible = False

        TextBox1.Text = ""

        ' KurumBilgi has to be filled before the grid is read; an empty table leaves
        ' VeriyoluTextBox blank.
        Me.KurumBilgiTableAdapter.Fill(Me.AsistanDataSet.KurumBilgi)
        If KurumBilgiDataGridView.Rows.Count > 0 Then
            ' Cell 4 is bound to the vt_yolu column, the saved database path.
            VeriyoluTextBox.Text = Trim(KurumBilgiDataGridView.Rows(0).Cells(4).Value)
        End If

        Me.Eokul_BilgiTableAdapter.Fill(Me.AsistanDataSet.Eokul_Bilgi)

        ' Cell 0 is kullanici_adi and cell 1 is sifre; the stored word "yok" stands for no value
        ' and is shown as an empty box.
        If Eokul_BilgiDataGridView.Rows(0).Cells(0).Value = "yok" Then
            TextBox5.Text = ""
        Else
            TextBox5.Text = Eokul_BilgiDataGridView.Rows(0).Cells(0).Value
        End If

        If Eokul_BilgiDataGridView.Rows(0).Cells(1).Value = "yok" Then
            TextBox6.Text = ""
        Else
            TextBox6.Text = SifreCoz(Eokul_BilgiDataGridView.Rows(0).Cells(1).Value)
        End If

        ' The wait label stays hidden until an import starts.
        ExcelBekle.Visible = False
    End Sub

    ''' <summary>
    ''' OpenFD2 is shared by three browse buttons, so each one sets its own title and filter before
    ''' showing it.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OpenFD2.InitialDirectory = 0
        OpenFD2.Title = "Veritabani (mdb) Dosyanizi Seciniz"
        OpenFD2.Filter = "Dosya Formati (*.mdb)|*.mdb"
        Dim result As DialogResult = OpenFD2.ShowDialog
        ' Only an OK result copies the chosen file name into the path box; cancelling leaves the
        ' old text.
        If (result = Windows.Forms.DialogResult.OK) And (OpenFD2.CheckFileExists And OpenFD2.CheckPathExists) Then
            VeriyoluTextBox.Text = OpenFD2.FileName
        End If
    End Sub

    ''' <summary>
    ''' Deletes the selected duty post by its hidden code and then reloads the list.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If Nobet_yerleriDataGridView.Rows.Count = 0 Then Exit Sub
        Dim cev As Object
        ' The prompt shows CurrentCell, which can only be the visible name column.
        cev = MsgBox("          " & Trim(Nobet_yerleriDataGridView.CurrentCell.Value) & " Adli Nobet Yerini Silmek Uzeresiniz. (Nobet Yerini Silmeniz, Bu Yer Adiyla Sisteme Kayitli Ogretmenleri Etkilemez." & Chr(13) & Chr(13) & "          Bu Nobet Yerini Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Silme Onayi")
        If cev = vbNo Then
            Exit Sub
        End If

        ' Cells(0) is the hidden code column, so the delete query is keyed on the code rather than
        ' the name.
        Me.Nobet_yerleriTableAdapter.Sil(Trim(Nobet_yerleriDataGridView.CurrentRow.Cells(0).Value))
        ' ClearBeforeFill is set on this adapter, so the refill replaces the table instead of
        ' adding rows to it.
        Me.Nobet_yerleriTableAdapter.Fill(Me.AsistanDataSet.nobet_yerleri)
        TextBox2.Text = ""
        TextBox2.Select()
    End Sub

    ''' <summary>
    ''' Adds a duty post after checking that the box is not empty and the name is not already
    ''' stored.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If Trim(TextBox2.Text) = "" Then
            MsgBox("     Lutfen 'Yeni Yer Adi' Kutusuna Eklemek Istediginiz Nobet Yeri Adini Yazdiktan Sonra 'Listeye Ekle' Butonuna Basiniz", MsgBoxStyle.OkOnly, "Yer Adini Yazmadiniz.!")
            Exit Sub
        End If

        Dim YerSay As Integer
        ' A count of 1 from the name query is treated as already stored; any other count goes on
        ' to the insert.
        YerSay = Me.Nobet_yerleriTableAdapter.YerSay(Trim(TextBox2.Text))
        If YerSay = 1 Then
            MsgBox("     " & Trim(TextBox2.Text) & " Adli Nobet Yerini Daha Once Kaydetmissiniz. Lutfen Farkli Bir Yer Adi Girin", MsgBoxStyle.OkOnly, "Nobet Yeri Daha Once Kaydedilmis.!")
            TextBox2.Text = ""
            TextBox2.Select()
            Exit Sub
        End If

        Dim zaman As String
        ' Builds the new row's code from the clock parts with no zero padding: after the year,
        ' month 3, day 7, hour 9, minute 5, second 2 and millisecond 45 add the digits 3 7 9 5 2
        ' 45, so the length of the code varies.
        zaman = CStr(Now.Year) & CStr(Now.Month) & CStr(Now.Day) & CStr(Now.Hour) & CStr(Now.Minute) & CStr(Now.Second) & CStr(Now.Millisecond)

        ' The row is written straight to the database and the list is then refilled to show it.
        Me.Nobet_yerleriTableAdapter.Insert(Trim(zaman), Trim(TextBox2.Text))
        Me.Nobet_yerleriTableAdapter.Fill(Me.AsistanDataSet.nobet_yerleri)

        TextBox2.Text = ""
        TextBox2.Select()

    End Sub

    ''' <summary>
    ''' Same flow as the duty-post delete, applied to the club list.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If KuluplerDataGridView.Rows.Count = 0 Then Exit Sub

        Dim cev As Object
        cev = MsgBox("          " & Trim(KuluplerDataGridView.CurrentCell.Value) & " Adli Kulubu Silmek Uzeresiniz. (Kulubu Silmeniz, Bu Kulup Adiyla Sisteme Kayitli Ogretmenleri Etkilemez." & Chr(13) & Chr(13) & "          Bu Kulup Adini Silmek Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Silme Onayi")
        If cev = vbNo Then
            Exit Sub
        End If

        ' Cells(0) is the hidden kulup_kodu column.
        Me.KuluplerTableAdapter.Sil(Trim(KuluplerDataGridView.CurrentRow.Cells(0).Value))
        Me.KuluplerTableAdapter.Fill(Me.AsistanDataSet.kulupler)
        TextBox3.Text = ""
        TextBox3.Select()
    End Sub

    ''' <summary>
    ''' Same checks and clock-based code as the duty-post add, applied to clubs.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If Trim(TextBox3.Text) = "" Then
            MsgBox("     Lutfen 'Yeni Kulup Adi' Kutusuna Eklemek Istediginiz Kulup Adini Yazdiktan Sonra 'Listeye Ekle' Butonuna Basiniz", MsgBoxStyle.OkOnly, "Kulup Adini Yazmadiniz.!")
            Exit Sub
        End If

        Dim YerSay As Integer
        ' KulupSay counts stored clubs with this trimmed name; only a result of 1 stops the add.
        YerSay = Me.KuluplerTableAdapter.KulupSay(Trim(TextBox3.Text))
        If YerSay = 1 Then
            MsgBox("     " & Trim(TextBox3.Text) & " Adli Kulubu Daha Once Kaydetmissiniz. Lutfen Farkli Bir Kulup Adi Girin", MsgBoxStyle.OkOnly, "Kulup Adi Daha Once Kaydedilmis.!")
            TextBox3.Text = ""
            TextBox3.Select()
            Exit Sub
        End If

        Dim zaman As String
        zaman = CStr(Now.Year) & CStr(Now.Month) & CStr(Now.Day) & CStr(Now.Hour) & CStr(Now.Minute) & CStr(Now.Second) & CStr(Now.Millisecond)

        Me.KuluplerTableAdapter.Insert(Trim(zaman), Trim(TextBox3.Text))
        Me.KuluplerTableAdapter.Fill(Me.AsistanDataSet.kulupler)

        TextBox3.Text = ""
        TextBox3.Select()
    End Sub

    ''' <summary>
    ''' Saves the database path after checking that the box is not empty, the file name matches and
    ''' the user confirms.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If Len(Trim(VeriyoluTextBox.Text)) = 0 Then
            MsgBox("          Lutfen Once (Gozat) Butonuna Tiklayip, Kasif Veritabani Yolunu Bulunuz ve Ardindan (KAYDET) Butonuna Basiniz.", MsgBoxStyle.OkOnly, "Yol Secilmemis")
            Exit Sub
        End If

        Dim kontrol As String
        ' Takes the last 10 characters, the length of "PERYOD.MDB". Math.Max keeps a shorter path
        ' from giving a negative start: "a.mdb" (5 characters) starts at 0 and is compared whole.
        kontrol = VeriyoluTextBox.Text.Substring(Math.Max(0, VeriyoluTextBox.Text.Length - 10))
        ' UCase makes the match case-insensitive, so "C:\Data\peryod.mdb" passes; any path ending
        ' in those 10 characters passes.
        If UCase(kontrol) <> "PERYOD.MDB" Then
            MsgBox("          Sectiginiz Veritabani, Kasif Programinin Veritabani Degil. Lutfen Kasif Programinizin Yer Aldigi Klasorede Bulunan (Data) Adli Dizinde Yer Alan (peryod.mdb) Dosyasini Seciniz.", MsgBoxStyle.OkOnly, "HATALI VERITABANI SECIMI")
            Exit Sub
        End If

        Dim cev As Object
        cev = MsgBox("          Sectiginiz Veritabani Yolu Sisteme Kaydedilecek ve Ileride Yapilacak Tum Islemlerde Bu Veritabani Yolunda Bulunan Veritabani Ile Islem Yapilacaktir. Kayit Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Kayit Onayi")
        If cev = vbNo Then Exit Sub

        ' YolGuncelle writes the trimmed path straight to the database. The KurumBilgi row loaded
        ' on open is not refilled.
        KurumBilgiTableAdapter.YolGuncelle(Trim(VeriyoluTextBox.Text))
        MsgBox("          Veritabani Yolunuz Basariyla Kaydedildi", MsgBoxStyle.OkOnly, "Islem Basarili")

    End Sub


    ''' <summary>
    ''' Same dialog as the database browse, filtered to Excel files for the teacher-based export.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        OpenFD2.InitialDirectory = 0
        OpenFD2.Title = "OGRETMEN CARSAF Excel Dosyanizi Seciniz"
        OpenFD2.Filter = "Dosya Formati (*.xlsx;*.xls)|*.xlsx;*.xls"
        Dim result As DialogResult = OpenFD2.ShowDialog
        If (result = Windows.Forms.DialogResult.OK) And (OpenFD2.CheckFileExists And OpenFD2.CheckPathExists) Then
            TextBox1.Text = OpenFD2.FileName
        End If
    End Sub

    ''' <summary>
    ''' Imports the teacher-based timetable export: it checks the sheet's title cell through Excel,
    ''' then copies the file to Guncel\guncel.xlsx.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If Len(Trim(TextBox1.Text)) = 0 Then

            MsgBox("          Lutfen Once (Gozat) Butonuna Tiklayip, Ogretmene Gore Carsaf Liste Excel Dosyasi Yolunu Bulunuz ve Ardindan (Ice Aktar) Butonuna Basiniz.", MsgBoxStyle.OkOnly, "Yol Secilmemis")
            Exit Sub
        End If

        ' Refresh paints the wait label at once, before the blocking Excel calls start.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' Late binding through CreateObject, so Excel has to be installed for this to work;
        ' Visible = False keeps its window hidden.
        Dim xlApp As Object = CreateObject("Excel.Application")
        xlApp.Visible = False
        Try
            xlApp.Workbooks.Open(Trim(TextBox1.Text))
        Catch
            ExcelBekle.Visible = False
            xlApp.Quit()
            Throw
        End Try

        ' Cell A1 of the active sheet must hold this exact title after trimming; any other text or
        ' an empty cell rejects the file.
        If Trim(CStr(xlApp.Cells(1, 1).Value)) <> "ÖĞRETMEN GENEL DERS PROGRAMI" Then
            MsgBox("          Secmis Oldugunuz Excel Dosyasi Hatali. Lutfen Kasif Programindan Almis Oldugunuz (Ogretmene Gore Carsaf Liste) Excel Dosyasini Seciniz", MsgBoxStyle.OkOnly, "HATALI DOSYA")
            ExcelBekle.Visible = False
            xlApp.Workbooks.Close()
            xlApp.Quit()
            Exit Sub
        Else
            ' Excel is closed and quit on both paths before the copy, so it no longer has the
            ' workbook open when the file is copied.
            xlApp.Workbooks.Close()
            xlApp.Quit()
        End If


        Dim dosya_ismi As String
        dosya_ismi = Trim(TextBox1.Text)

        ' The target is resolved against the process's current directory, not the folder the
        ' program was started from.
        Dim MyDoc As String = My.Computer.FileSystem.CurrentDirectory & "\"
        Try
            My.Computer.FileSystem.DeleteFile(MyDoc & "Guncel\guncel.xlsx")
        Catch ex As Exception
            ExcelBekle.Visible = False
        End Try

        Try
            ' The copy always goes to the fixed .xlsx name, whatever the source extension; True
            ' overwrites an earlier import.
            My.Computer.FileSystem.CopyFile(dosya_ismi, MyDoc & "Guncel\guncel.xlsx", True)
        Catch ex As Exception
            MsgBox("          Sectiginiz Ogretmene Gore Carsaf Liste Excel Dosyasi Ile Baglanti Kurulamadi. Su an Bilgisayarinizda Acik Olan Herhangi Bir Excel Dosyaniz Varsa Lutfen Kapatin.", MsgBoxStyle.OkOnly, "Okuma Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End Try

        MsgBox("          Program Basariyla Ice Aktarildi.!", MsgBoxStyle.OkOnly, "Islem Basarili")


    End Sub

    ''' <summary>
    ''' Saves the three bound school fields from their text boxes through a direct update query.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' The values are trimmed and sent as parameters; the bound KurumBilgi row is not used for
        ' the save.
        KurumBilgiTableAdapter.Bilgi_Guncelle(Trim(KurumAdiTextBox.Text), Trim(IlcesiTextBox.Text), Trim(MuduruTextBox.Text))
        MsgBox("          Kurum Bilgileriniz Basariyla Kaydedildi", MsgBoxStyle.OkOnly, "Kayit Basarili")
    End Sub

    ''' <summary>
    ''' Same dialog again, set up for the class-based export.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        OpenFD2.InitialDirectory = 0
        OpenFD2.Title = "SINIF CARSAF Excel Dosyanizi Seciniz"
        OpenFD2.Filter = "Dosya Formati (*.xlsx;*.xls)|*.xlsx;*.xls"
        Dim result As DialogResult = OpenFD2.ShowDialog
        If (result = Windows.Forms.DialogResult.OK) And (OpenFD2.CheckFileExists And OpenFD2.CheckPathExists) Then
            TextBox4.Text = OpenFD2.FileName
        End If
    End Sub

    ''' <summary>
    ''' Same import flow as the teacher export, with a different title check and target file.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If Len(Trim(TextBox4.Text)) = 0 Then

            MsgBox("          Lutfen Once (Gozat) Butonuna Tiklayip, Sinifa Gore Carsaf Liste Excel Dosyasi Yolunu Bulunuz ve Ardindan (Ice Aktar) Butonuna Basiniz.", MsgBoxStyle.OkOnly, "Yol Secilmemis")
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim xlApp As Object = CreateObject("Excel.Application")
        xlApp.Visible = False
        Try
            xlApp.Workbooks.Open(Trim(TextBox4.Text))
        Catch
            ExcelBekle.Visible = False
            xlApp.Quit()
            Throw
        End Try

        ' The class export is told apart from the teacher export only by this A1 title.
        If Trim(CStr(xlApp.Cells(1, 1).Value)) <> "SINIFLAR ICIN GENEL DERS PROGRAMI" Then
            MsgBox("          Secmis Oldugunuz Excel Dosyasi Hatali. Lutfen Kasif Programindan Almis Oldugunuz (Sinifa Gore Carsaf Liste) Excel Dosyasini Seciniz", MsgBoxStyle.OkOnly, "HATALI DOSYA")
            ExcelBekle.Visible = False
            xlApp.Workbooks.Close()
            xlApp.Quit()
            Exit Sub
        Else
            xlApp.Workbooks.Close()
            xlApp.Quit()
        End If


        Dim dosya_ismi As String
        dosya_ismi = Trim(TextBox4.Text)

        Dim MyDoc As String = My.Computer.FileSystem.CurrentDirectory & "\"
        Try
            My.Computer.FileSystem.DeleteFile(MyDoc & "Guncel\guncels.xlsx")
        Catch ex As Exception
            ExcelBekle.Visible = False
        End Try

        Try
            ' Saved as Guncel\guncels.xlsx, next to the teacher file guncel.xlsx.
            My.Computer.FileSystem.CopyFile(dosya_ismi, MyDoc & "Guncel\guncels.xlsx", True)
        Catch ex As Exception
            MsgBox("          Sectiginiz Sinifa Gore Carsaf Liste Excel Dosyasi Ile Baglanti Kurulamadi. Su an Bilgisayarinizda Acik Olan Herhangi Bir Excel Dosyaniz Varsa Lutfen Kapatin.", MsgBoxStyle.OkOnly, "Okuma Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End Try

        MsgBox("          Program Basariyla Ice Aktarildi.!", MsgBoxStyle.OkOnly, "Islem Basarili")

    End Sub

    ''' <summary>
    ''' Stores the school-system login after checking that neither field is empty and the user
    ''' confirms.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        If Trim(TextBox5.Text) = "" Then
            MsgBox("          Kullanici Adi Bilgisi Bos Birakilamaz. Lutfen E-Okul Kullanici Adinizi Giriniz.", MsgBoxStyle.OkOnly, "Kullanici Adi Girilmemis")
            TextBox5.Focus()
            Exit Sub
        End If

        If Trim(TextBox6.Text) = "" Then
            MsgBox("          Sifre Bilgisi Bos Birakilamaz. Lutfen E-Okul Sifrenizi Giriniz.", MsgBoxStyle.OkOnly, "Sifre Girilmemis")
            TextBox6.Focus()
            Exit Sub
        End If

        Dim onay As Object
        onay = MsgBox("          Girmis Oldugunuz Kullanici Adi ve Sifre Programa Kaydedilerek, E-Okul Ile Veri Alisverisi Sirasinda Kullanilmak Uzere Saklanacaktir. Devam Edip Kayit Islemini Tamamlamak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Kayit Onayi")
        If onay = vbNo Then
            Exit Sub
        End If

        ' Every row is removed before the insert, which keeps the table at a single row, the row
        ' that Load reads as Rows(0).
        Eokul_BilgiTableAdapter.TumunuSil()
        Eokul_BilgiTableAdapter.Insert(Trim(TextBox5.Text), SifreKoru(Trim(TextBox6.Text)))
        MsgBox("          Bilgileriniz Programa Basariyla Kaydedildi.", MsgBoxStyle.OkOnly, "Islem Basarili")
    End Sub
End Class
