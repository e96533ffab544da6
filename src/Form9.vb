Public Class Form9

    Private Sub Form9_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The combo is bound to this table, so filling it on open lists the clubs.
        Me.KuluplerTableAdapter.Fill(Me.AsistanDataSet.kulupler)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim KulupAdi As String
        ' An empty club table sends an empty name to Form7.Label21; otherwise the trimmed club
        ' name shown in the combo is sent.
        If KuluplerComboBox.Items.Count = 0 Then
            KulupAdi = ""
        Else
            KulupAdi = Trim(KuluplerComboBox.Text)
        End If
        Form7.Label21.Text = KulupAdi
        Close()
        Dispose()
    End Sub
End Class
