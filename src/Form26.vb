Public Class Form26
    ''' <summary>
    ''' Set by the caller before the buttons are used; Button13 and Button14 forward it unchanged,
    ''' so an unset value reaches them as Nothing.
    ''' </summary>
    Public Kadi As String
    Public Sifre As String
    Private Sub Form26_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub Button12_Click(sender As Object, e As EventArgs) Handles Button12.Click
        Form16.ShowDialog()
    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click
        ' The values go onto the default instance before ShowDialog, which blocks until that
        ' window closes, so the assignments must come first.
        Form21.Kadi = Kadi
        Form21.Sifre = Sifre
        Form21.ShowDialog()
    End Sub


    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        Form25.Kadi = Kadi
        Form25.Sifre = Sifre
        Form25.ShowDialog()
    End Sub
End Class
