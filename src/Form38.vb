Partial Public Class Form38
    Inherits System.Windows.Forms.Form

    Friend WithEvents AsistanDataSet As ValbeZa.AsistanDataSet
    Friend WithEvents KurumBilgiTableAdapter As ValbeZa.AsistanDataSetTableAdapters.KurumBilgiTableAdapter

    Private Sub Form38_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.KurumBilgiTableAdapter.Fill(Me.AsistanDataSet.KurumBilgi)
        ' Reached only if Fill succeeds; an exception there leaves this notice visible.
        ExcelBekle.Visible = False
    End Sub


    ''' <summary>
    ''' Lets the user pick the timetable program's database file; the chosen path goes into
    ''' VeriyoluTextBox.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        OpenFD2.InitialDirectory = 0
        OpenFD2.Title = "Veritabani (mdb) Dosyanizi Seciniz"
        OpenFD2.Filter = "Dosya Formati (*.mdb)|*.mdb"
        Dim result As DialogResult = OpenFD2.ShowDialog
        If (result = Windows.Forms.DialogResult.OK) And (OpenFD2.CheckFileExists And OpenFD2.CheckPathExists) Then
            VeriyoluTextBox.Text = OpenFD2.FileName
        End If
    End Sub

    ''' <summary>
    ''' Saves the database path as Form6 does: the box must not be empty, the file must be
    ''' PERYOD.MDB and the user must confirm.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        If Len(Trim(VeriyoluTextBox.Text)) = 0 Then
            MsgBox("          Lutfen Once (Gozat) Butonuna Tiklayip, Kasif Veritabani Yolunu Bulunuz ve Ardindan (KAYDET) Butonuna Basiniz.", MsgBoxStyle.OkOnly, "Yol Secilmemis")
            Exit Sub
        End If

        Dim kontrol As String
        kontrol = VeriyoluTextBox.Text.Substring(Math.Max(0, VeriyoluTextBox.Text.Length - 10))
        If UCase(kontrol) <> "PERYOD.MDB" Then
            MsgBox("          Sectiginiz Veritabani, Kasif Programinin Veritabani Degil. Lutfen Kasif Programinizin Yer Aldigi Klasorede Bulunan (Data) Adli Dizinde Yer Alan (peryod.mdb) Dosyasini Seciniz.", MsgBoxStyle.OkOnly, "HATALI VERITABANI SECIMI")
            Exit Sub
        End If

        Dim cev As Object
        cev = MsgBox("          Sectiginiz Veritabani Yolu Sisteme Kaydedilecek ve Ileride Yapilacak Tum Islemlerde Bu Veritabani Yolunda Bulunan Veritabani Ile Islem Yapilacaktir. Kayit Islemini Onayliyor Musunuz?", MsgBoxStyle.YesNo, "Kayit Onayi")
        If cev = vbNo Then Exit Sub

        KurumBilgiTableAdapter.YolGuncelle(Trim(VeriyoluTextBox.Text))
        MsgBox("          Veritabani Yolunuz Basariyla Kaydedildi", MsgBoxStyle.OkOnly, "Islem Basarili")

    End Sub

End Class
