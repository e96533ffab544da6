Partial Public Class Form11
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gunu is the cell index itself, so it must be 1 to 7; an unseen key first gets a zero-filled
    ''' row.
    ''' </summary>
    Function Detay_Icin_Tabloya_Dagit(ByVal Sinif_Ders As String, ByVal Gunu As Integer)
        Dim j As Integer
        Dim bulundu As Boolean
        Dim deger As Integer

        If Cesitler.Rows.Count = 0 Then
            Cesitler.Rows.Add(Sinif_Ders, 0, 0, 0, 0, 0, 0, 0)
            deger = Cesitler.Rows.Item(Cesitler.Rows.Count - 1).Cells(Gunu).Value
            deger = deger + 1
            Cesitler.Rows.Item(Cesitler.Rows.Count - 1).Cells(Gunu).Value = deger
        Else
            bulundu = False
            ' The loop never stops early, so every row whose trimmed key matches is raised; adding
            ' "9A-MAT" twice with Gunu 3 leaves that row's column 3 at 2.
            For j = 0 To Cesitler.Rows.Count - 1
                If Sinif_Ders = Trim(Cesitler.Rows.Item(j).Cells(0).Value) Then
                    bulundu = True
                    deger = Cesitler.Rows.Item(j).Cells(Gunu).Value
                    deger = deger + 1
                    Cesitler.Rows.Item(j).Cells(Gunu).Value = deger
                End If
            Next
            If bulundu = False Then
                Cesitler.Rows.Add(Sinif_Ders, 0, 0, 0, 0, 0, 0, 0)
                deger = Cesitler.Rows.Item(Cesitler.Rows.Count - 1).Cells(Gunu).Value
                deger = deger + 1
                Cesitler.Rows.Item(Cesitler.Rows.Count - 1).Cells(Gunu).Value = deger
            End If
        End If
        ' Always 1, so the result carries no information.
        Return 1
    End Function
    ''' <summary>
    ''' Matches the short code against column 1 and returns column 0; no match returns the input,
    ''' several matches return the last.
    ''' </summary>
    Function Ders_Adi_Bul(ByVal Kisa As String) As String
        Dim j As Integer
        Dim sonuc As String

        sonuc = Kisa

        If TABLO_DERSDataGridView.Rows.Count > 0 Then

            For j = 0 To TABLO_DERSDataGridView.Rows.Count - 1
                If Kisa = Trim(TABLO_DERSDataGridView.Rows.Item(j).Cells(1).Value) Then
                    sonuc = TABLO_DERSDataGridView.Rows.Item(j).Cells(0).Value
                End If
            Next
        End If
        Return sonuc

    End Function

End Class
