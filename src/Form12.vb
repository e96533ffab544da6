Partial Public Class Form12
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the hour and course tables and the institution data on startup; until course rows
    ''' reach TABLO_DERSDataGridView, Ders_Adi_Bul simply echoes its input.
    ''' </summary>
    Private Sub Form12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TABLO_SAATTableAdapter.Fill(Me.PeryodDataSet.TABLO_SAAT)
        Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)
        Me.KurumBilgiTableAdapter.Fill(Me.AsistanDataSet.KurumBilgi)
        ExcelBekle.Visible = False
    End Sub

    ''' <summary>
    ''' Counts one occurrence of Sinif_Ders in Cesitler, either by adding a new row with count 1 or
    ''' by raising an existing row's count; it returns 1 on every path, so the return value carries
    ''' no information.
    ''' </summary>
    Function Detay_Icin_Tabloya_Dagit(ByVal Sinif_Ders As String)
        ' An empty tally grid cannot contain the key, so the first call adds it directly without
        ' searching.
        If Cesitler.Rows.Count = 0 Then
            Cesitler.Rows.Add(Sinif_Ders, 1)
        Else
            Dim bulundu As Boolean = False
            ' The loop does not stop at the first match, so if the same key appears in several
            ' rows, every one of them is incremented. For example, with the rows "9A MAT",2 and
            ' "10B FIZ",1, a call with "9A MAT" makes the first row 3, while a call with "11C KIM"
            ' appends "11C KIM",1.
            For i = 0 To Cesitler.Rows.Count - 1
                ' The cell value is an Object, so this is a late-bound comparison; an empty cell
                ' compares as an empty string.
                If Sinif_Ders = Cesitler.Rows(i).Cells(0).Value Then
                    bulundu = True
                    ' CInt turns an empty count cell into 0, so the first increment of such a row
                    ' gives 1.
                    Dim v As Integer = CInt(Cesitler.Rows(i).Cells(1).Value)
                    v = v + 1
                    Cesitler.Rows(i).Cells(1).Value = v
                Else
                End If
            Next
            ' A key is appended only after the whole grid has been scanned without a match, which
            ' keeps repeated keys from creating new rows.
            If bulundu = False Then Cesitler.Rows.Add(Sinif_Ders, 1)
        End If
        Return 1
    End Function
    ''' <summary>
    ''' Maps a short course code to its full name by scanning TABLO_DERSDataGridView row by row;
    ''' when nothing matches, the code is returned unchanged.
    ''' </summary>
    Public Function Ders_Adi_Bul(ByVal Kisa As String) As String
        Dim sonuc As String = Kisa


        If TABLO_DERSDataGridView.Rows.Count > 0 Then
            For i As Integer = 0 To TABLO_DERSDataGridView.Rows.Count - 1
                ' Only the grid value is trimmed, so Kisa must already be free of surrounding
                ' spaces to match. For example, "MAT" matches a cell holding "MAT ", but " MAT"
                ' matches nothing.
                If Kisa = Trim(TABLO_DERSDataGridView.Rows(i).Cells(1).Value) Then
                    ' There is no exit after a match, so when several rows share a code, the name
                    ' from the last such row is the one returned.
                    sonuc = TABLO_DERSDataGridView.Rows(i).Cells(0).Value
                Else

                End If

            Next
        End If
        ' The result is either the input code itself or the column 0 value from the last matching
        ' row.
        Return sonuc
    End Function
End Class
