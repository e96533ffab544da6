Partial Public Class Form11
    Inherits System.Windows.Forms.Form

    Private Sub Form11_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Each Fill runs synchronously in this order, and an exception in any one skips the later
        ' fills and leaves ExcelBekle's visibility unchanged.
        Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)
        Me.TABLO_SAATTableAdapter.Fill(Me.PeryodDataSet.TABLO_SAAT)
        Me.KurumBilgiTableAdapter.Fill(Me.AsistanDataSet.KurumBilgi)
        ExcelBekle.Visible = False
    End Sub

End Class
