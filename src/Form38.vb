Partial Public Class Form38
    Inherits System.Windows.Forms.Form

    Friend WithEvents AsistanDataSet As ValbeZa.AsistanDataSet
    Friend WithEvents KurumBilgiTableAdapter As ValbeZa.AsistanDataSetTableAdapters.KurumBilgiTableAdapter

    Private Sub Form38_Load(sender As Object, e As EventArgs)
        Me.KurumBilgiTableAdapter.Fill(Me.AsistanDataSet.KurumBilgi)
        ' Reached only if Fill succeeds; an exception there leaves this notice visible.
        ExcelBekle.Visible = False
    End Sub


End Class
