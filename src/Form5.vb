''' <summary>
''' Edits the list of teachers' mail entries and the sender mail settings, keeping both in local
''' tables. On load, saved OgretmenMailBilgi rows are copied into the editable DataGridView1 and the
''' first KurumBilgi row into the text boxes. Button5 copies the database file chosen through
''' Button3, fills TABLO_OGRETMEN, and rebuilds the grid from those teachers, using VarmiNedir to
''' carry over values already saved. Button4 deletes all saved entries and writes back every grid
''' row, and Button7 replaces the KurumBilgi row. Grid columns are checkbox, index, code, address
''' and password, in that order.
''' </summary>
Public Class Form5
    ''' <summary>
    ''' Set only in Button5: VeriTabaniYolu is the trimmed TextBox2 path, and ProgramYolu is the
    ''' working folder with a trailing backslash so that subfolder names can be appended directly.
    ''' </summary>
    Dim VeriTabaniYolu, ProgramYolu As String


    ''' <summary>
    ''' Only fills TextBox2; nothing is copied until Button5 reads the path.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OpenFD2.InitialDirectory = Environment.CurrentDirectory
        OpenFD2.Title = "Veritabani (mdb) Dosyanizi Seciniz"
        OpenFD2.Filter = "Dosya Formati (*.mdb)|*.mdb"
        Dim Sonuc As System.Windows.Forms.DialogResult = OpenFD2.ShowDialog
        If Sonuc = System.Windows.Forms.DialogResult.OK Then
            If OpenFD2.CheckFileExists = True And OpenFD2.CheckPathExists = True Then
                TextBox2.Text = OpenFD2.FileName
            End If
        End If
    End Sub

    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        MsgBox("          SMTP (Simple Mail Transfer Protocol) Sunucular Arasinda Mail Mesajlari Gonderen Bir Protokoldur." & Chr(13) _
               & Chr(13) _
               & "          Mail Adresinizin bilgi@abc.com oldugunu varsayalim. Bu Durumda SMTP Adiniz Sunucunuza Bagli Olarak ya 'smtp.abc.com' veya 'mail.abc.com' Olabilir. Bircok Sunucu 'smtp.abc.com' Seklinde smtp Uzantisi Kullanir." & Chr(13) _
               & Chr(13) _
               & "          (Eger Bir Gmail Adresi Kullaniyorsaniz SMTP adiniz 'smtp.gmail.com' dur.)", MsgBoxStyle.OkOnly, "SMTP Hakkinda")
    End Sub
    ''' <summary>
    ''' Scans every saved row and compares trimmed columns 0 and 1 with the trimmed arguments. It
    ''' returns the trimmed column 3 of the last match, because the loop never exits early, or the
    ''' sentinel "Bulunamadi22" when nothing matches. For example, with a saved row (5, "AB",
    ''' address, "x"), the call VarmiNedir("5 ", "AB") returns "x".
    ''' </summary>
    Function VarmiNedir(ByVal Indexx As String, ByVal Kodu As String) As String
        Dim Sonuc As String = "Bulunamadi22"
        For i = 0 To OgretmenMailBilgiDataGridView.Rows.Count - 1
            If Trim(OgretmenMailBilgiDataGridView.Rows.Item(i).Cells(0).Value) = Trim(Indexx) And Trim(OgretmenMailBilgiDataGridView.Rows.Item(i).Cells(1).Value) = Trim(Kodu) Then
                Sonuc = Trim(OgretmenMailBilgiDataGridView.Rows.Item(i).Cells(3).Value)
            End If
        Next
        VarmiNedir = Sonuc
    End Function
    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        ExcelBekle.Visible = False
        Me.OgretmenMailBilgiTableAdapter.Fill(Me.AsistanDataSet.OgretmenMailBilgi)
        ' Clearing first means the grid holds only the rows copied below.
        DataGridView1.Rows.Clear()

        If OgretmenMailBilgiDataGridView.Rows.Count > 0 Then

            For i = 0 To OgretmenMailBilgiDataGridView.Rows.Count - 1
                ' The checkbox starts unticked, and saved columns 2 and 3 go to grid columns 3 and
                ' 4, which Button4 saves as mailadresi and mailsifre.
                DataGridView1.Rows.Add(False, OgretmenMailBilgiDataGridView.Rows.Item(i).Cells(0).Value, OgretmenMailBilgiDataGridView.Rows.Item(i).Cells(1).Value, Trim(OgretmenMailBilgiDataGridView.Rows.Item(i).Cells(2).Value), Trim(OgretmenMailBilgiDataGridView.Rows.Item(i).Cells(3).Value))
            Next
        End If

        Me.KurumBilgiTableAdapter.Fill(Me.AsistanDataSet.KurumBilgi)


        If KurumBilgiDataGridView.Rows.Count > 0 Then
            ' Only the first KurumBilgi row is used; its columns 1 to 3 fill TextBox1, TextBox3
            ' and TextBox4, the same positions Button7 writes back.
            TextBox1.Text = Trim(KurumBilgiDataGridView.Rows.Item(0).Cells(1).Value)
            TextBox3.Text = Trim(KurumBilgiDataGridView.Rows.Item(0).Cells(2).Value)
            TextBox4.Text = Trim(KurumBilgiDataGridView.Rows.Item(0).Cells(3).Value)
        End If

    End Sub

    ''' <summary>
    ''' Each early exit here, and each failure below, happens before DataGridView1 is cleared, so
    ''' the previous list stays on screen.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        If Len(TextBox2.Text) = 0 Then
            MsgBox("Kasif Kolej Programindaki 'peryod.mdb' Veritabani Yolunu Secmemissiniz.", MsgBoxStyle.OkOnly, "Hedef Veritabani Dosyaniz Secilmemis")
            Exit Sub
        End If
        If MsgBox("          Kasif Veritabanina Yeni Kaydettiginiz veya Adini Guncellediginiz Ogretmenler Varsa, Bu Ogretmenleriniz de Listeye Getirilecektir. Isleme Devam Etmek Istiyor Musunuz?", MsgBoxStyle.YesNo, "ONAY") = MsgBoxResult.No Then Exit Sub

        ExcelBekle.Text = "Kasifteki Ogretmenler Inceleniyor." & Chr(13) & "Lutfen Bekleyiniz..."
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()


        VeriTabaniYolu = Trim(TextBox2.Text)
        ProgramYolu = My.Computer.FileSystem.CurrentDirectory & "\"


        ' Errors are ignored, so a missing file, as on a first run, does not stop the import; the
        ' copy below overwrites in any case.
        Try
            My.Computer.FileSystem.DeleteFile(ProgramYolu & "Tampon\peryod.mdb")
        Catch ex As Exception
        End Try

        Try
            ' Copies the file to both Tampon and Kurtarma. If either copy throws, the message is
            ' shown and the import stops, but a Tampon copy that already succeeded is kept.
            My.Computer.FileSystem.CopyFile(VeriTabaniYolu, ProgramYolu & "Tampon\peryod.mdb", True)
            My.Computer.FileSystem.CopyFile(VeriTabaniYolu, ProgramYolu & "Kurtarma\peryod.mdb", True)
        Catch ex As Exception
            MsgBox("          Sectiginiz Kasif Veritabani Dosyasi Ile Baglanti Kurulamadi. Yanlis Bir Veritabani Dosyasi Secmis Olabilirsiniz veya Veritabaniniz Okumaya veya Yazmaya Kapali Bir Klasor Icinde Bulunuyor Olabilir", MsgBoxStyle.OkOnly, "Okuma Hatasi")
            ExcelBekle.Visible = False

            Exit Sub
        End Try
        '------------------------------------------------------------------------------------
        Me.TABLO_OGRETMENTableAdapter.Fill(PeryodDataSet.TABLO_OGRETMEN)
        ' An empty teacher table stops the import before the grid is touched.
        If TABLO_OGRETMENDataGridView.Rows.Count = 0 Then
            MsgBox("          Kasif Veritabaninizda Hicbir Ogretmen Bulunamadi.", MsgBoxStyle.OkOnly, "UYARI")
            ExcelBekle.Visible = False
            Exit Sub
        End If
        '---------------------------------------------------------------------------------------------------

        Dim Cevap As String
        Dim Indexi, Koduu As String
        ' Refilling makes VarmiNedir compare against what is currently stored, not against data
        ' loaded when the form opened.
        Me.OgretmenMailBilgiTableAdapter.Fill(Me.AsistanDataSet.OgretmenMailBilgi)
        DataGridView1.Rows.Clear()

        ' With no saved entries, every teacher is listed with an empty column 4.
        If OgretmenMailBilgiDataGridView.Rows.Count = 0 Then

            For i = 0 To TABLO_OGRETMENDataGridView.Rows.Count - 1
                DataGridView1.Rows.Add(False, TABLO_OGRETMENDataGridView.Rows.Item(i).Cells(0).Value, TABLO_OGRETMENDataGridView.Rows.Item(i).Cells(2).Value, Trim(TABLO_OGRETMENDataGridView.Rows.Item(i).Cells(1).Value), "")
            Next
        Else
            ' The grid is rebuilt only from TABLO_OGRETMEN rows, so saved entries whose index and
            ' code no longer appear there drop out. The address always comes from teacher column
            ' 1, and only column 4 is taken from the saved data.
            For i = 0 To TABLO_OGRETMENDataGridView.Rows.Count - 1
                Indexi = Trim(TABLO_OGRETMENDataGridView.Rows.Item(i).Cells(0).Value)
                Koduu = Trim(TABLO_OGRETMENDataGridView.Rows.Item(i).Cells(2).Value)
                Cevap = VarmiNedir(Indexi, Koduu)
                If Trim(Cevap) = "Bulunamadi22" Then
                    DataGridView1.Rows.Add(False, Indexi, Koduu, Trim(TABLO_OGRETMENDataGridView.Rows.Item(i).Cells(1).Value), "")
                Else
                    DataGridView1.Rows.Add(False, Indexi, Koduu, Trim(TABLO_OGRETMENDataGridView.Rows.Item(i).Cells(1).Value), Trim(Cevap))
                End If
            Next
        End If

        ExcelBekle.Visible = False
        MsgBox("          Islem Basariyla Tamamlandi.", MsgBoxStyle.OkOnly, "Basarili")

    End Sub

    ''' <summary>
    ''' Ticks the checkbox column of every row; Button4 saves rows whether or not they are ticked.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        For i = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows.Item(i).Cells(0).Value = True
        Next
    End Sub

    ''' <summary>
    ''' Clears the checkbox column of every row.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If DataGridView1.Rows.Count = 0 Then Exit Sub
        For i = 0 To DataGridView1.Rows.Count - 1
            DataGridView1.Rows.Item(i).Cells(0).Value = False
        Next
    End Sub

    ''' <summary>
    ''' The save runs only after confirmation, and the table is emptied before the inserts begin. As
    ''' a result, the saved list becomes exactly the grid rows, in grid order.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Listede Kaydedilecek Hicbir Ogretmen Bulunamadi", MsgBoxStyle.OkOnly, "Ogretmen Bulunamadi")

            Exit Sub
        End If
        If MsgBox("          Uzerinde Duzenlemeler Yapmis Oldugunuz Liste Kaydedilecektir. Islemi Onayliyor musunuz?", MsgBoxStyle.YesNo, "Onay") = MsgBoxResult.No Then Exit Sub
        Me.OgretmenMailBilgiTableAdapter.TumunuSil()
        ExcelBekle.Text = "Guncel Listeniz Kaydediliyor." & Chr(13) & "Lutfen Bekleyiniz..."
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Dim mailadresi, mailsifre, Kodu As String
        Dim Indexi As Integer
        For i = 0 To DataGridView1.Rows.Count - 1
            ' CInt requires column 1 to convert to an integer; every row of the grid is written,
            ' whatever its checkbox holds.
            Indexi = CInt(DataGridView1.Rows.Item(i).Cells(1).Value)
            Kodu = Trim(DataGridView1.Rows.Item(i).Cells(2).Value)
            mailadresi = Trim(DataGridView1.Rows.Item(i).Cells(3).Value)
            mailsifre = Trim(DataGridView1.Rows.Item(i).Cells(4).Value)
            Me.OgretmenMailBilgiTableAdapter.Insert(Indexi, Kodu, mailadresi, mailsifre)
        Next
        ExcelBekle.Visible = False
        MsgBox("          Listeniz Basariyla Kaydedildi.!", MsgBoxStyle.OkOnly, "Kayit Basarili")
    End Sub

    ''' <summary>
    ''' Keeps a single KurumBilgi row by deleting and reinserting it.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        If MsgBox("          Girmis Oldugunuz Gonderici Mail Bilgileriniz Kaydedilecektir. Onayliyor Musunuz?", MsgBoxStyle.YesNo, "ONAY") = MsgBoxResult.No Then Exit Sub
        Dim adi As String = ""
        Me.KurumBilgiTableAdapter.Fill(Me.AsistanDataSet.KurumBilgi)
        If KurumBilgiDataGridView.Rows.Count > 0 Then
            ' The name in column 0 is preserved from the existing row, or is an empty string when
            ' no row exists.
            adi = Trim(KurumBilgiDataGridView.Rows.Item(0).Cells(0).Value)
        End If
        Me.KurumBilgiTableAdapter.TumunuSil()
        ' vt_yolu, Ilcesi and Muduru are read from the in-memory row filled at the start of this
        ' handler, so they survive the database delete that precedes this insert.
        Me.KurumBilgiTableAdapter.Insert(Trim(adi), Trim(TextBox1.Text), Trim(TextBox3.Text), Trim(TextBox4.Text), Me.AsistanDataSet.KurumBilgi.Rows(0)("vt_yolu").ToString(), Me.AsistanDataSet.KurumBilgi.Rows(0)("Ilcesi").ToString(), Me.AsistanDataSet.KurumBilgi.Rows(0)("Muduru").ToString())
        MsgBox("          Gonderici Mail Bilgileriniz Basariyla Kaydedilmistir.", MsgBoxStyle.OkOnly, "Kayit Basarili")
    End Sub
End Class
