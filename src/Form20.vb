Imports System.Data.OleDb

Public Class Form20
    ''' <summary>
    ''' Shared combo column whose items are rebuilt by whichever fill method runs. Item 0 is always
    ''' the "---Yok---" placeholder, so each name taken from the school system sits one index higher
    ''' in cmb.Items than in DataGridView1.
    ''' </summary>
    Public cmb As New DataGridViewComboBoxColumn
    ''' <summary>
    ''' Builds the visible grid's columns in a fixed order: short name at cell 0 and long name at
    ''' cell 1, with the combo column appended by the fill method at cell 2. The fill and save code
    ''' index cells by these positions, so the order must not change. Always returns 1.
    ''' </summary>
    Public Function Tabloyu_Olustur()

        Dim column11 As New DataGridViewTextBoxColumn
        Dim column12 As New DataGridViewTextBoxColumn
        column11.HeaderText = "KASIFTEKI DERS KISA ADINIZ"
        column11.Name = "kasif_kisa_ad"
        column11.Width = 200
        column11.ReadOnly = True
        Me.DataGridView3.Columns.Add(column11)

        column12.HeaderText = "KASIFTEKI DERS UZUN ADINIZ"
        column12.Name = "kasif_uzun_ad"
        column12.Width = 200
        column12.ReadOnly = True
        Me.DataGridView3.Columns.Add(column12)


        cmb.HeaderText = "E-OKULDAN ALINAN DERS ADLARINIZ"
        cmb.Name = "cmb"
        cmb.MaxDropDownItems = 12
        cmb.Width = 250
        ' Starts the item list empty so the fill method's placeholder lands at index 0.
        cmb.Items.Clear()

        ' RadioButton1 means secondary level; any other state falls through to the primary/middle
        ' tables.
        If RadioButton1.Checked = True Then
            OrtaOkul_Doldur()
        Else
            Ilkokul_Doldur()
        End If


        Return 1

    End Function
    ''' <summary>
    ''' Loads the secondary-level names from the school system into both cmb and DataGridView1, one
    ''' row per name. It then adds one row per timetable course and preselects that row's combo from
    ''' the saved secondary mapping.
    ''' </summary>
    Public Function OrtaOkul_Doldur()

        Eokul_Ders_AdlariTableAdapter.Fill(AsistanDataSet.Eokul_Ders_Adlari)
        cmb.Items.Add("---Yok---")
        Dim deger As Integer = 0
        Dim ilkad As String
        Dim i, j As Integer
        Dim kasif_kisa As String
        Dim kasif_uzun As String


        ' Names are read through the hidden bound grid rather than the table. AllowUserToAddRows
        ' is off there, so Rows.Count equals the number of data rows.
        For deger = 0 To Me.Eokul_Ders_AdlariDataGridView.Rows.Count - 1
            cmb.Items.Add(Trim(Eokul_Ders_AdlariDataGridView.Rows(deger).Cells(0).Value))
            DataGridView1.Rows.Add(Trim(Eokul_Ders_AdlariDataGridView.Rows(deger).Cells(0).Value))
        Next
        ' Added only after its items exist, and after the two text columns, so it becomes cell 2.
        DataGridView3.Columns.Add(cmb)


        ' Bound column order is INDEX, DERS_ADI, DERS_KISA_ADI, hence cell 2 is the short name and
        ' cell 1 the long name below.
        TABLO_DERSTableAdapter.Fill(PeryodDataSet.TABLO_DERS)
        'bu satirlarda hali hazirda kayitli gelen kasif ders adlarini buluyor
        For deger = 0 To Me.TABLO_DERSDataGridView.Rows.Count - 1

            kasif_kisa = Trim(TABLO_DERSDataGridView.Rows(deger).Cells(2).Value)
            kasif_uzun = Trim(TABLO_DERSDataGridView.Rows(deger).Cells(1).Value)

            DataGridView3.Rows.Add(kasif_kisa, kasif_uzun)

            ' Refills Eslestirme_Ders with only the saved rows for this short name.
            ' ClearBeforeFill is on, so the bound grid never keeps rows from the previous course.
            Eslestirme_DersTableAdapter.KasifeGoreBul(AsistanDataSet.Eslestirme_Ders, kasif_kisa)

            If (Me.Eslestirme_DersDataGridView.Rows.Count > 0) Then
                'eslestirme tablosuna gore acilan combolar default olarak eski Eeslesirmesini gosterirl
                ilkad = Trim(Me.Eslestirme_DersDataGridView.Rows(0).Cells(0).Value)
                ' Defaults to the placeholder, so a saved name that no longer appears among the
                ' school-system names shows "---Yok---".
                i = 0

                'bu satirlarda hali hazirda kayitli gelen kasif ders adlarini buluyor
                For j = 0 To Me.DataGridView1.Rows.Count - 1

                    ' The last matching row wins. For example, a saved name found at DataGridView1
                    ' row 2 gives i = 3, which is the same name in cmb.Items.
                    If Trim(DataGridView1.Rows(j).Cells(0).Value) = ilkad Then
                        i = j + 1
                    End If
                Next
                'combolar default olarak eski eslesirmesini gosterirl
                Me.DataGridView3.Rows(deger).Cells(2).Value = cmb.Items(i)

            Else
                Me.DataGridView3.Rows(deger).Cells(2).Value = cmb.Items(0)

            End If
        Next

        ExcelBekle.Visible = False
        ' Moves the chooser panel past the 734-pixel client width, uncovering the mapping grid
        ' underneath it.
        Panel1.Left = 750
        Panel1.Top = 15
        Return 1

    End Function
    ''' <summary>
    ''' Same flow as OrtaOkul_Doldur, but reads and looks up the primary/middle (_ILK) tables.
    ''' </summary>
    Public Function Ilkokul_Doldur()
        Eokul_Ders_Adlari_ILKTableAdapter.Fill(AsistanDataSet.Eokul_Ders_Adlari_ILK)
        cmb.Items.Add("---Yok---")
        Dim deger As Integer = 0
        Dim ilkad As String
        Dim i, j As Integer
        Dim kasif_kisa As String
        Dim kasif_uzun As String


        For deger = 0 To Me.Eokul_Ders_Adlari_ILKDataGridView.Rows.Count - 1
            cmb.Items.Add(Trim(Eokul_Ders_Adlari_ILKDataGridView.Rows(deger).Cells(0).Value))
            DataGridView1.Rows.Add(Trim(Eokul_Ders_Adlari_ILKDataGridView.Rows(deger).Cells(0).Value))
        Next
        DataGridView3.Columns.Add(cmb)


        TABLO_DERSTableAdapter.Fill(PeryodDataSet.TABLO_DERS)
        'bu satirlarda hali hazirda kayitli gelen kasif ders adlarini buluyor
        For deger = 0 To Me.TABLO_DERSDataGridView.Rows.Count - 1

            kasif_kisa = Trim(TABLO_DERSDataGridView.Rows(deger).Cells(2).Value)
            kasif_uzun = Trim(TABLO_DERSDataGridView.Rows(deger).Cells(1).Value)

            DataGridView3.Rows.Add(kasif_kisa, kasif_uzun)

            Eslestirme_Ders_ILKTableAdapter.KasifeGoreBul(AsistanDataSet.Eslestirme_Ders_ILK, kasif_kisa)

            If (Me.Eslestirme_Ders_ILKDataGridView.Rows.Count > 0) Then
                'eslestirme tablosuna gore acilan combolar default olarak eski Eeslesirmesini gosterirl
                ilkad = Trim(Me.Eslestirme_Ders_ILKDataGridView.Rows(0).Cells(0).Value)
                i = 0

                'bu satirlarda hali hazirda kayitli gelen kasif ders adlarini buluyor
                For j = 0 To Me.DataGridView1.Rows.Count - 1

                    If Trim(DataGridView1.Rows(j).Cells(0).Value) = ilkad Then
                        i = j + 1
                    End If
                Next
                'combolar default olarak eski eslesirmesini gosterirl
                Me.DataGridView3.Rows(deger).Cells(2).Value = cmb.Items(i)

            Else
                Me.DataGridView3.Rows(deger).Cells(2).Value = cmb.Items(0)

            End If
        Next

        ExcelBekle.Visible = False
        Panel1.Left = 750
        Panel1.Top = 15
        Return 1
    End Function

    ''' <summary>
    ''' Places the level chooser over the mapping panel and removes the designer's columns from
    ''' DataGridView3. The grid therefore holds only the columns Tabloyu_Olustur creates.
    ''' </summary>
    Private Sub Form20_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ExcelBekle.Visible = False
        Panel1.Left = 13
        Panel1.Top = 15
        RadioButton1.Checked = True
        'paneller ekrana yapistiriliyor
        DataGridView3.Rows.Clear()
        DataGridView3.Columns.Clear()
        DataGridView1.Rows.Clear()
        Form16.ExcelBekle.Visible = False

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        ' DataGridView1 stays empty until a fill method has run, so this also blocks saving before
        ' any names are loaded.
        If (DataGridView1.Rows.Count = 0) Then
            MsgBox("          Listede Hicbir Eslestirme Bulunamadi.", MsgBoxStyle.OkOnly, "Eslestirme Yok")
            Exit Sub
        End If
        Dim eminmisiniz As MsgBoxResult = MsgBox("          Listenizdeki Eslestirmeler Programa Kaydedilecektir. Devam Edip Kayit Islemini Tamamlamak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "Kayit Onayi")

        If eminmisiniz = MsgBoxResult.No Then
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Dim deger As Integer
        If RadioButton1.Checked = True Then
            ' Replaces the whole secondary mapping. Every existing row is deleted first, then one
            ' row per grid row is inserted as (chosen school-system name, short timetable name).
            Eslestirme_DersTableAdapter.TumunuSil()

            For deger = 0 To Me.DataGridView3.Rows.Count - 1
                ' Unmatched rows are stored with the placeholder text as their school-system name.
                Eslestirme_DersTableAdapter.Insert(Trim(DataGridView3.Rows(deger).Cells(2).Value), Trim(DataGridView3.Rows(deger).Cells(0).Value))
            Next
        Else
            Eslestirme_Ders_ILKTableAdapter.TumunuSil()

            For deger = 0 To Me.DataGridView3.Rows.Count - 1
                Eslestirme_Ders_ILKTableAdapter.Insert(Trim(DataGridView3.Rows(deger).Cells(2).Value), Trim(DataGridView3.Rows(deger).Cells(0).Value))
            Next
        End If


        ExcelBekle.Visible = False
        MsgBox("          Eslestirmeleriniz Basariyla Kaydedildi.", MsgBoxStyle.OkOnly, "Islem Basarili")

    End Sub


    ''' <summary>
    ''' Confirms that school-system names for the chosen level exist before building the grid. When
    ''' they are missing, it shows a message and leaves the chooser panel in place.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        If RadioButton1.Checked = True Then


            Eokul_Ders_AdlariTableAdapter.Fill(AsistanDataSet.Eokul_Ders_Adlari)
            If (Me.Eokul_Ders_AdlariDataGridView.Rows.Count = 0) Then
                MsgBox("          Henuz E-Okuldan Hicbir Ortaogretim Ders Adi Alinmamis. Lutfen Once (E-Okuldan Ders Adlarini Alma) Bolumune Girip, E-Okulunuzda Ortaogretime Kayitli Ders Adlarini Programa Kaydediniz.", MsgBoxStyle.OkOnly, "Ortaogretim Ders Adlari Alinmamis")
                ExcelBekle.Visible = False
                Exit Sub

            End If
        Else
            Eokul_Ders_Adlari_ILKTableAdapter.Fill(AsistanDataSet.Eokul_Ders_Adlari_ILK)
            If (Me.Eokul_Ders_Adlari_ILKDataGridView.Rows.Count = 0) Then
                MsgBox("          Henuz E-Okuldan Hicbir Ilkokul-Ortaokul Ders Adi Alinmamis. Lutfen Once (E-Okuldan Ders Adlarini Alma) Bolumune Girip, E-Okulunuzda Ilkokul-Ortaokula Kayitli Ders Adlarini Programa Kaydediniz.", MsgBoxStyle.OkOnly, "Ilkokul-Ortaokul Ders Adlari Alinmamis")
                ExcelBekle.Visible = False
                Exit Sub

            End If

        End If

        Tabloyu_Olustur()


    End Sub


End Class
