<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form24
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PeryodDataSet = New ValbeZa.peryodDataSet()
        Me.TABLO_DERSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_DERSTableAdapter = New ValbeZa.peryodDataSetTableAdapters.TABLO_DERSTableAdapter()
        Me.TableAdapterManager = New ValbeZa.peryodDataSetTableAdapters.TableAdapterManager()
        Me.TABLO_DERSDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AsistanDataSet = New ValbeZa.AsistanDataSet()
        Me.Eslestirme_Ders_ORTABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Eslestirme_Ders_ORTATableAdapter = New ValbeZa.AsistanDataSetTableAdapters.Eslestirme_Ders_ORTATableAdapter()
        Me.TableAdapterManager1 = New ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager()
        Me.Eokul_Ders_Adlari_ORTATableAdapter = New ValbeZa.AsistanDataSetTableAdapters.Eokul_Ders_Adlari_ORTATableAdapter()
        Me.Eslestirme_Ders_ORTADataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eokul_Ders_Adlari_ORTABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Eokul_Ders_Adlari_ORTADataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eslestirme_Ders_ORTABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eslestirme_Ders_ORTADataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eokul_Ders_Adlari_ORTABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eokul_Ders_Adlari_ORTADataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PeryodDataSet
        '
        Me.PeryodDataSet.DataSetName = "peryodDataSet"
        Me.PeryodDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TABLO_DERSBindingSource
        '
        Me.TABLO_DERSBindingSource.DataMember = "TABLO_DERS"
        Me.TABLO_DERSBindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_DERSTableAdapter
        '
        Me.TABLO_DERSTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CARSAF_SAATTableAdapter = Nothing
        Me.TableAdapterManager.GUN_OGRETMENTableAdapter = Nothing
        Me.TableAdapterManager.GUN_SINIFTableAdapter = Nothing
        Me.TableAdapterManager.OGRETMEN_CARSAFTableAdapter = Nothing
        Me.TableAdapterManager.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter = Nothing
        Me.TableAdapterManager.RSODTableAdapter = Nothing
        Me.TableAdapterManager.SINIF_CARSAFTableAdapter = Nothing
        Me.TableAdapterManager.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter = Nothing
        Me.TableAdapterManager.TABLO_ATAMATableAdapter = Nothing
        Me.TableAdapterManager.TABLO_DERS_SAATI_KISITLAMATableAdapter = Nothing
        Me.TableAdapterManager.TABLO_DERS_VS_DERS_KISITLAMATableAdapter = Nothing
        Me.TableAdapterManager.TABLO_DERSTableAdapter = Me.TABLO_DERSTableAdapter
        Me.TableAdapterManager.TABLO_GUNTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_OGRETMEN_UNVANTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_OGRETMENTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_SAATTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_SINIF_GIRIS_CIKISTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_SINIF_KADROTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_SINIFTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_SODTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ValbeZa.peryodDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TABLO_DERSDataGridView
        '
        Me.TABLO_DERSDataGridView.AllowUserToAddRows = False
        Me.TABLO_DERSDataGridView.AutoGenerateColumns = False
        Me.TABLO_DERSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_DERSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.TABLO_DERSDataGridView.DataSource = Me.TABLO_DERSBindingSource
        Me.TABLO_DERSDataGridView.Location = New System.Drawing.Point(1263, 12)
        Me.TABLO_DERSDataGridView.Name = "TABLO_DERSDataGridView"
        Me.TABLO_DERSDataGridView.Size = New System.Drawing.Size(21, 51)
        Me.TABLO_DERSDataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn1.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "DERS_ADI"
        Me.DataGridViewTextBoxColumn2.HeaderText = "DERS_ADI"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DERS_KISA_ADI"
        Me.DataGridViewTextBoxColumn3.HeaderText = "DERS_KISA_ADI"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'AsistanDataSet
        '
        Me.AsistanDataSet.DataSetName = "AsistanDataSet"
        Me.AsistanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Eslestirme_Ders_ORTABindingSource
        '
        Me.Eslestirme_Ders_ORTABindingSource.DataMember = "Eslestirme_Ders_ORTA"
        Me.Eslestirme_Ders_ORTABindingSource.DataSource = Me.AsistanDataSet
        '
        'Eslestirme_Ders_ORTATableAdapter
        '
        Me.Eslestirme_Ders_ORTATableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.Eokul_BilgiTableAdapter = Nothing
        Me.TableAdapterManager1.Eokul_Ders_Adlari_ILKTableAdapter = Nothing
        Me.TableAdapterManager1.Eokul_Ders_Adlari_ORTATableAdapter = Me.Eokul_Ders_Adlari_ORTATableAdapter
        Me.TableAdapterManager1.Eokul_Ders_AdlariTableAdapter = Nothing
        Me.TableAdapterManager1.Eslestirme_Ders_ILKTableAdapter = Nothing
        Me.TableAdapterManager1.Eslestirme_Ders_ORTATableAdapter = Me.Eslestirme_Ders_ORTATableAdapter
        Me.TableAdapterManager1.Eslestirme_DersTableAdapter = Nothing
        Me.TableAdapterManager1.Eslestirme_Sinif_ILKTableAdapter = Nothing
        Me.TableAdapterManager1.Eslestirme_Sinif_ORTATableAdapter = Nothing
        Me.TableAdapterManager1.Eslestirme_SinifTableAdapter = Nothing
        Me.TableAdapterManager1.kuluplerTableAdapter = Nothing
        Me.TableAdapterManager1.KurumBilgiTableAdapter = Nothing
        Me.TableAdapterManager1.nobet_yerleriTableAdapter = Nothing
        Me.TableAdapterManager1.ogretmen_bilgiTableAdapter = Nothing
        Me.TableAdapterManager1.OgretmenMailBilgiTableAdapter = Nothing
        Me.TableAdapterManager1.siniflarTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Eokul_Ders_Adlari_ORTATableAdapter
        '
        Me.Eokul_Ders_Adlari_ORTATableAdapter.ClearBeforeFill = True
        '
        'Eslestirme_Ders_ORTADataGridView
        '
        Me.Eslestirme_Ders_ORTADataGridView.AllowUserToAddRows = False
        Me.Eslestirme_Ders_ORTADataGridView.AutoGenerateColumns = False
        Me.Eslestirme_Ders_ORTADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Eslestirme_Ders_ORTADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.Eslestirme_Ders_ORTADataGridView.DataSource = Me.Eslestirme_Ders_ORTABindingSource
        Me.Eslestirme_Ders_ORTADataGridView.Location = New System.Drawing.Point(1263, 69)
        Me.Eslestirme_Ders_ORTADataGridView.Name = "Eslestirme_Ders_ORTADataGridView"
        Me.Eslestirme_Ders_ORTADataGridView.Size = New System.Drawing.Size(43, 51)
        Me.Eslestirme_Ders_ORTADataGridView.TabIndex = 1
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "EOkul_Ders_Adi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "EOkul_Ders_Adi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "Kasif_Ders_Kisa_Adi"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Kasif_Ders_Kisa_Adi"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'Eokul_Ders_Adlari_ORTABindingSource
        '
        Me.Eokul_Ders_Adlari_ORTABindingSource.DataMember = "Eokul_Ders_Adlari_ORTA"
        Me.Eokul_Ders_Adlari_ORTABindingSource.DataSource = Me.AsistanDataSet
        '
        'Eokul_Ders_Adlari_ORTADataGridView
        '
        Me.Eokul_Ders_Adlari_ORTADataGridView.AllowUserToAddRows = False
        Me.Eokul_Ders_Adlari_ORTADataGridView.AutoGenerateColumns = False
        Me.Eokul_Ders_Adlari_ORTADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Eokul_Ders_Adlari_ORTADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6})
        Me.Eokul_Ders_Adlari_ORTADataGridView.DataSource = Me.Eokul_Ders_Adlari_ORTABindingSource
        Me.Eokul_Ders_Adlari_ORTADataGridView.Location = New System.Drawing.Point(1263, 126)
        Me.Eokul_Ders_Adlari_ORTADataGridView.Name = "Eokul_Ders_Adlari_ORTADataGridView"
        Me.Eokul_Ders_Adlari_ORTADataGridView.Size = New System.Drawing.Size(27, 44)
        Me.Eokul_Ders_Adlari_ORTADataGridView.TabIndex = 2
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Dersin_Adi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Dersin_Adi"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(241, 231)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 449
        Me.ExcelBekle.Text = "ISLEMINIZ GERCEKLESTIRILIYOR." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LUTFEN BEKLEYINIZ..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(764, 9)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(707, 509)
        Me.Panel1.TabIndex = 452
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(223, 215)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(258, 60)
        Me.Label1.TabIndex = 9
        Me.Label1.Text = "E-Okuldan Alinan Ders Adlariniz Ile Kasif Veritabaninizda Bulunan Ders Adlarinizi" & _
            " Bu Bolumden Eslestirebilirsiniz."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = My.Resources.Resources.okeyikon
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(308, 296)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 37)
        Me.Button1.TabIndex = 8
        Me.Button1.Text = "      TAMAM"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(707, 23)
        Me.Label2.TabIndex = 451
        Me.Label2.Text = "E-OKUL -- KASIF DERS ADLARI ESLESTIRME"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.DataGridView3)
        Me.Panel2.Location = New System.Drawing.Point(13, 39)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(707, 485)
        Me.Panel2.TabIndex = 450
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Image = My.Resources.Resources.kaydet
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(242, 435)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(221, 42)
        Me.Button3.TabIndex = 440
        Me.Button3.Text = "         ESLESTIRMELERI KAYDET"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToResizeColumns = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.DataGridViewTextBoxColumn7, Me.Column1})
        Me.DataGridView3.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle36.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle36.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle36.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle36.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle36.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView3.DefaultCellStyle = DataGridViewCellStyle36
        Me.DataGridView3.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridView3.Location = New System.Drawing.Point(19, 7)
        Me.DataGridView3.MultiSelect = False
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(670, 420)
        Me.DataGridView3.StandardTab = True
        Me.DataGridView3.TabIndex = 438
        Me.DataGridView3.TabStop = False
        '
        'Column2
        '
        Me.Column2.HeaderText = "KASIFTEKI DERS KISA ADINIZ"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 200
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "KASIFTEKI DERS UZUN ADINIZ"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 200
        '
        'Column1
        '
        Me.Column1.HeaderText = "E-OKULDAN ALINAN DERS ADLARINIZ"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 250
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3})
        Me.DataGridView1.Location = New System.Drawing.Point(775, 254)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(33, 47)
        Me.DataGridView1.TabIndex = 453
        '
        'Column3
        '
        Me.Column3.HeaderText = "Combodaki Ders Adlari"
        Me.Column3.Name = "Column3"
        '
        'Form24
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(734, 538)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Eokul_Ders_Adlari_ORTADataGridView)
        Me.Controls.Add(Me.Eslestirme_Ders_ORTADataGridView)
        Me.Controls.Add(Me.TABLO_DERSDataGridView)
        Me.Controls.Add(Me.DataGridView1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form24"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ders Adi Eslestirme - (Ortaokullar Icin)"
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eslestirme_Ders_ORTABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eslestirme_Ders_ORTADataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eokul_Ders_Adlari_ORTABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eokul_Ders_Adlari_ORTADataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PeryodDataSet As ValbeZa.peryodDataSet
    Friend WithEvents TABLO_DERSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_DERSTableAdapter As ValbeZa.peryodDataSetTableAdapters.TABLO_DERSTableAdapter
    Friend WithEvents TableAdapterManager As ValbeZa.peryodDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TABLO_DERSDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AsistanDataSet As ValbeZa.AsistanDataSet
    Friend WithEvents Eslestirme_Ders_ORTABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eslestirme_Ders_ORTATableAdapter As ValbeZa.AsistanDataSetTableAdapters.Eslestirme_Ders_ORTATableAdapter
    Friend WithEvents TableAdapterManager1 As ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Eslestirme_Ders_ORTADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eokul_Ders_Adlari_ORTATableAdapter As ValbeZa.AsistanDataSetTableAdapters.Eokul_Ders_Adlari_ORTATableAdapter
    Friend WithEvents Eokul_Ders_Adlari_ORTABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eokul_Ders_Adlari_ORTADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
