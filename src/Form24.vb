Public Class Form24

    ''' <summary>
    ''' Shared drop-down column: item 0 is the "---Yok---" placeholder and items 1..n are the e-okul
    ''' lesson names in the order they were loaded, so item k matches row k-1 of DataGridView1.
    ''' </summary>
    Public cmb As New DataGridViewComboBoxColumn

    ''' <summary>
    ''' Rebuilds DataGridView3's columns after Form24_Load cleared them, so cells 0, 1 and 2 become
    ''' short name, long name and the e-okul combo, the order that OrtaOkul_Doldur and Button3_Click
    ''' index by.
    ''' </summary>
    Public Function Tabloyu_Olustur()
        Dim kasif_kisa_ad As New DataGridViewTextBoxColumn
        Dim kasif_uzun_ad As New DataGridViewTextBoxColumn

        kasif_kisa_ad.HeaderText = "KASIFTEKI DERS KISA ADINIZ"
        kasif_kisa_ad.Name = "kasif_kisa_ad"
        kasif_kisa_ad.Width = 200
        kasif_kisa_ad.ReadOnly = True
        DataGridView3.Columns.Add(kasif_kisa_ad)

        kasif_uzun_ad.HeaderText = "KASIFTEKI DERS UZUN ADINIZ"
        kasif_uzun_ad.Name = "kasif_uzun_ad"
        kasif_uzun_ad.Width = 200
        kasif_uzun_ad.ReadOnly = True
        DataGridView3.Columns.Add(kasif_uzun_ad)


        cmb.HeaderText = "E-OKULDAN ALINAN DERS ADLARINIZ"
        cmb.Name = "cmb"
        cmb.MaxDropDownItems = 12
        cmb.Width = 250
        cmb.Items.Clear()

        OrtaOkul_Doldur()
        Return 1
    End Function


    Public Function OrtaOkul_Doldur()
        Me.Eokul_Ders_Adlari_ORTATableAdapter.Fill(Me.AsistanDataSet.Eokul_Ders_Adlari_ORTA)


        ' The placeholder must go in first, since a count of 0 below selects it for lessons with
        ' no stored match.
        cmb.Items.Add("---Yok---")

        Dim sonuc, sonuc2 As String

        For i = 0 To (Eokul_Ders_Adlari_ORTADataGridView.Rows.Count) - 1
            cmb.Items.Add(Trim(Eokul_Ders_Adlari_ORTADataGridView.Rows(i).Cells(0).Value))
            DataGridView1.Rows.Add(Trim(Eokul_Ders_Adlari_ORTADataGridView.Rows(i).Cells(0).Value))
        Next

        ' Added after its items are filled and before any row, so every row added below gets a
        ' combo cell whose choices already exist.
        DataGridView3.Columns.Add(cmb)

        Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)

        ' One DataGridView3 row is added per TABLO_DERS row, so row i here is row i in
        ' DataGridView3; cell 2 holds DERS_KISA_ADI and cell 1 holds DERS_ADI.
        For i = 0 To (TABLO_DERSDataGridView.Rows.Count) - 1
            sonuc = Trim(TABLO_DERSDataGridView.Rows(i).Cells(2).Value)
            sonuc2 = Trim(TABLO_DERSDataGridView.Rows(i).Cells(1).Value)

            DataGridView3.Rows.Add(sonuc, sonuc2)


            ' Refills the match table with the stored pairs for this short name; only the first
            ' row is used.
            Eslestirme_Ders_ORTATableAdapter.KasifeGoreBul(AsistanDataSet.Eslestirme_Ders_ORTA, sonuc)

            If Eslestirme_Ders_ORTADataGridView.Rows.Count > 0 Then

                Dim EOKULDERSADI As String = Trim(Eslestirme_Ders_ORTADataGridView.Rows(0).Cells(0).Value)
                Dim count As Integer = 0

                ' Finds the stored name among the loaded e-okul names; with duplicates the last
                ' match wins. For example, a match in row 2 gives count 3, which is cmb item 3,
                ' the same name.
                For j = 0 To DataGridView1.Rows.Count - 1
                    If Trim(DataGridView1.Rows(j).Cells(0).Value) = EOKULDERSADI Then
                        count = j + 1
                    End If
                Next


                DataGridView3.Rows(i).Cells(2).Value = cmb.Items(count)

            Else

                DataGridView3.Rows(i).Cells(2).Value = cmb.Items(0)

            End If
        Next

        ExcelBekle.Visible = False
        ' Moves the intro panel out past the 734-pixel client width, uncovering the grid.
        Panel1.Left = 750
        Panel1.Top = 15
        Return 1
    End Function


    Private Sub Form24_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
        ' Covers the grid area with the intro panel until Button1 loads the data.
        Panel1.Left = 13
        Panel1.Top = 15
        DataGridView3.Rows.Clear()
        DataGridView3.Columns.Clear()
        DataGridView1.Rows.Clear()
        Form16.ExcelBekle.Visible = False
    End Sub
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click

        If DataGridView1.Rows.Count = 0 Then
            MsgBox("          Listede Hicbir Eslestirme Bulunamadi.", , "Eslestirme Yok")
            Exit Sub
        End If

        Dim MsgBoxSonuc As Integer
        MsgBoxSonuc = MsgBox("          Listenizdeki Eslestirmeler Programa Kaydedilecektir. Devam Edip Kayit Islemini Tamamlamak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Kayit Onayi")

        If MsgBoxSonuc = vbNo Then
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ' Forces the wait label to paint before the blocking database work starts.
        ExcelBekle.Refresh()
        ' Deletes all stored pairs before inserting, so the grid's rows replace them entirely;
        ' unmatched rows are stored with the placeholder text.
        Me.Eslestirme_Ders_ORTATableAdapter.TumunuSil()

        For i = 0 To DataGridView3.Rows.Count - 1
            Eslestirme_Ders_ORTATableAdapter.Insert(Trim(DataGridView3.Rows(i).Cells(2).Value), Trim(DataGridView3.Rows(i).Cells(0).Value))
        Next

        ExcelBekle.Visible = False
        MsgBox("          Eslestirmeleriniz Basariyla Kaydedildi.", , "Islem Basarili")

    End Sub
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Me.Eokul_Ders_Adlari_ORTATableAdapter.Fill(Me.AsistanDataSet.Eokul_Ders_Adlari_ORTA)
        ' With no e-okul names imported the combo would offer only the placeholder, so nothing is
        ' built.
        If Eokul_Ders_Adlari_ORTADataGridView.Rows.Count = 0 Then
            MsgBox("          Henuz E-Okuldan Hicbir Ders Adi Alinmamis. Lutfen Once (E-Okuldan Ders Adlarini Alma) Bolumune Girip, E-Okulunuzda Kayitli Ders Adlarini Programa Kaydediniz.", , "Ders Adlari Alinmamis")
            ExcelBekle.Visible = False
            Exit Sub
        End If
        Tabloyu_Olustur()

    End Sub
End Class
