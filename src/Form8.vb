''' <summary>
''' Picks a homeroom class from a copied scheduling database and writes its name to Form7.
''' </summary>
Public Class Form8
    ''' <summary>
    ''' Source database path; the caller sets it before Button1 is clicked, and both copies below
    ''' read from it.
    ''' </summary>
    Public VeriTabaniYolu As String

    Private Sub Form8_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ComboBox1.Items.Clear()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim uygulamayolu As String, i As Integer
        uygulamayolu = My.Computer.FileSystem.CurrentDirectory + "\"
        Try
            My.Computer.FileSystem.DeleteFile(uygulamayolu + "Tampon\peryod.mdb")
        Catch ex As Exception
        End Try
        Try
            ' Both copies overwrite existing files; if either fails, the message is shown and the
            ' class list is left as it was.
            My.Computer.FileSystem.CopyFile(VeriTabaniYolu, uygulamayolu + "Tampon\peryod.mdb", True)
            My.Computer.FileSystem.CopyFile(VeriTabaniYolu, uygulamayolu & "Kurtarma\peryod.mdb", True)
        Catch ex As Exception
            MsgBox("          Sectiginiz Kasif Veritabani Dosyasi Ile Baglanti Kurulamadi. Yanlis Bir Veritabani Dosyasi Secmis Olabilirsiniz veya Veritabaniniz Okumaya veya Yazmaya Kapali Bir Klasor Icinde Bulunuyor Olabilir", 0, "Okuma Hatasi")
            Exit Sub
        End Try

        TABLO_SINIFTableAdapter.Fill(PeryodDataSet.TABLO_SINIF)
        If TABLO_SINIFDataGridView.Rows.Count > 0 Then
            ' Names are read from the first grid column, which is bound to TABLO_SINIF.
            ComboBox1.Items.Clear()
            For i = 0 To TABLO_SINIFDataGridView.Rows.Count - 1
                ComboBox1.Items.Add(Trim(TABLO_SINIFDataGridView.Rows(i).Cells(0).Value))
            Next
            ComboBox1.SelectedIndex = 0
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim SinifAdi As String
        ' With no classes loaded, an empty name is sent to Form7.Label20 and the dialog is then
        ' closed and disposed.
        If ComboBox1.Items.Count = 0 Then
            SinifAdi = ""
        Else
            SinifAdi = Trim(ComboBox1.Text)
        End If
        Form7.Label20.Text = SinifAdi
        Close()
        Dispose()
    End Sub
End Class
