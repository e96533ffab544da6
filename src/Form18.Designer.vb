Imports ValbeZa.peryodDataSetTableAdapters
Imports ValbeZa.AsistanDataSetTableAdapters

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form18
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PeryodDataSet = New ValbeZa.peryodDataSet()
        Me.TABLO_SINIFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_SINIFTableAdapter = New ValbeZa.peryodDataSetTableAdapters.TABLO_SINIFTableAdapter()
        Me.TableAdapterManager = New ValbeZa.peryodDataSetTableAdapters.TableAdapterManager()
        Me.TABLO_SINIFDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eslestirme_SinifDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eslestirme_SinifBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AsistanDataSet = New ValbeZa.AsistanDataSet()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eslestirme_SinifTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.Eslestirme_SinifTableAdapter()
        Me.TableAdapterManager1 = New ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Eslestirme_Sinif_ILKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Eslestirme_Sinif_ILKTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.Eslestirme_Sinif_ILKTableAdapter()
        Me.Eslestirme_Sinif_ILKDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIFDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eslestirme_SinifDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eslestirme_SinifBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eslestirme_Sinif_ILKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eslestirme_Sinif_ILKDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(1222, 126)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(1292, 429)
        Me.WebBrowser1.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(252, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(760, 23)
        Me.Label2.TabIndex = 443
        Me.Label2.Text = "E-OKUL -- KASIF SINIF ADLARI ESLESTIRME"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(10, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(236, 23)
        Me.Label3.TabIndex = 442
        Me.Label3.Text = "SISTEME GIRIS"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.ExcelBekle)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.DataGridView3)
        Me.Panel2.Location = New System.Drawing.Point(252, 33)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(760, 485)
        Me.Panel2.TabIndex = 441
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(253, 203)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 439
        Me.ExcelBekle.Text = "BAGLANTI KURULUYOR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LUTFEN BEKLEYINIZ..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Image = My.Resources.Resources.kaydet
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(269, 434)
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
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.Column1})
        Me.DataGridView3.Cursor = System.Windows.Forms.Cursors.Hand
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(198, Byte), Integer), CType(CType(236, Byte), Integer))
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(60, Byte), Integer), CType(CType(119, Byte), Integer))
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView3.DefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView3.GridColor = System.Drawing.Color.FromArgb(CType(CType(213, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.DataGridView3.Location = New System.Drawing.Point(19, 4)
        Me.DataGridView3.MultiSelect = False
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.RowHeadersVisible = False
        Me.DataGridView3.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView3.Size = New System.Drawing.Size(720, 420)
        Me.DataGridView3.StandardTab = True
        Me.DataGridView3.TabIndex = 438
        Me.DataGridView3.TabStop = False
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "E-OKULDAN GELEN SINIF ADLARINIZ"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 350
        '
        'Column1
        '
        Me.Column1.HeaderText = "KASIF VERITABANINDA KAYITLI SINIF ADLARINIZ"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 350
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Panel3)
        Me.Panel1.Controls.Add(Me.WebBrowser2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(10, 33)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(236, 485)
        Me.Panel1.TabIndex = 440
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.RadioButton2)
        Me.Panel3.Controls.Add(Me.RadioButton1)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Location = New System.Drawing.Point(7, 148)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(220, 120)
        Me.Panel3.TabIndex = 8
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(39, 36)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(141, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Ilkokul-Ortaokul (5-6-7-8)"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(39, 12)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(139, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Ortaöğretim (9-10-11-12)"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = My.Resources.Resources.okeyikon
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(65, 70)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(89, 37)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "      GIRIS"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'WebBrowser2
        '
        Me.WebBrowser2.AllowNavigation = False
        Me.WebBrowser2.Location = New System.Drawing.Point(7, 4)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScrollBarsEnabled = False
        Me.WebBrowser2.Size = New System.Drawing.Size(220, 80)
        Me.WebBrowser2.TabIndex = 2
        Me.WebBrowser2.WebBrowserShortcutsEnabled = False
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(7, 111)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(220, 31)
        Me.TextBox1.TabIndex = 5
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(55, 92)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(125, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Guvenlik Kodunu Yaziniz"
        '
        'PeryodDataSet
        '
        Me.PeryodDataSet.DataSetName = "peryodDataSet"
        Me.PeryodDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TABLO_SINIFBindingSource
        '
        Me.TABLO_SINIFBindingSource.DataMember = "TABLO_SINIF"
        Me.TABLO_SINIFBindingSource.DataSource = Me.PeryodDataSet
        '
        'TABLO_SINIFTableAdapter
        '
        Me.TABLO_SINIFTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.TABLO_DERSTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_GUNTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_OGRETMEN_UNVANTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_OGRETMENTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_SAATTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_SINIF_GIRIS_CIKISTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_SINIF_KADROTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_SINIFTableAdapter = Me.TABLO_SINIFTableAdapter
        Me.TableAdapterManager.TABLO_SODTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ValbeZa.peryodDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TABLO_SINIFDataGridView
        '
        Me.TABLO_SINIFDataGridView.AllowUserToAddRows = False
        Me.TABLO_SINIFDataGridView.AutoGenerateColumns = False
        Me.TABLO_SINIFDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SINIFDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.TABLO_SINIFDataGridView.DataSource = Me.TABLO_SINIFBindingSource
        Me.TABLO_SINIFDataGridView.Location = New System.Drawing.Point(1272, 321)
        Me.TABLO_SINIFDataGridView.Name = "TABLO_SINIFDataGridView"
        Me.TABLO_SINIFDataGridView.Size = New System.Drawing.Size(27, 45)
        Me.TABLO_SINIFDataGridView.TabIndex = 445
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn2.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "SINIF_ADI"
        Me.DataGridViewTextBoxColumn3.HeaderText = "SINIF_ADI"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'Eslestirme_SinifDataGridView
        '
        Me.Eslestirme_SinifDataGridView.AllowUserToAddRows = False
        Me.Eslestirme_SinifDataGridView.AutoGenerateColumns = False
        Me.Eslestirme_SinifDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Eslestirme_SinifDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.Eslestirme_SinifDataGridView.DataSource = Me.Eslestirme_SinifBindingSource
        Me.Eslestirme_SinifDataGridView.Location = New System.Drawing.Point(1266, 222)
        Me.Eslestirme_SinifDataGridView.Name = "Eslestirme_SinifDataGridView"
        Me.Eslestirme_SinifDataGridView.Size = New System.Drawing.Size(45, 42)
        Me.Eslestirme_SinifDataGridView.TabIndex = 445
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "EOkulSinifAdi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "EOkulSinifAdi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "KasifSinifAdi"
        Me.DataGridViewTextBoxColumn5.HeaderText = "KasifSinifAdi"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'Eslestirme_SinifBindingSource
        '
        Me.Eslestirme_SinifBindingSource.DataMember = "Eslestirme_Sinif"
        Me.Eslestirme_SinifBindingSource.DataSource = Me.AsistanDataSet
        '
        'AsistanDataSet
        '
        Me.AsistanDataSet.DataSetName = "AsistanDataSet"
        Me.AsistanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.Column3})
        Me.DataGridView1.Location = New System.Drawing.Point(1162, 147)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(33, 49)
        Me.DataGridView1.TabIndex = 446
        '
        'Column2
        '
        Me.Column2.HeaderText = "ComboAdi"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Indexi"
        Me.Column3.Name = "Column3"
        '
        'Eslestirme_SinifTableAdapter
        '
        Me.Eslestirme_SinifTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.Eokul_BilgiTableAdapter = Nothing
        Me.TableAdapterManager1.Eokul_Ders_Adlari_ILKTableAdapter = Nothing
        Me.TableAdapterManager1.Eokul_Ders_Adlari_ORTATableAdapter = Nothing
        Me.TableAdapterManager1.Eokul_Ders_AdlariTableAdapter = Nothing
        Me.TableAdapterManager1.Eslestirme_Ders_ILKTableAdapter = Nothing
        Me.TableAdapterManager1.Eslestirme_Ders_ORTATableAdapter = Nothing
        Me.TableAdapterManager1.Eslestirme_DersTableAdapter = Nothing
        Me.TableAdapterManager1.Eslestirme_Sinif_ILKTableAdapter = Nothing
        Me.TableAdapterManager1.Eslestirme_Sinif_ORTATableAdapter = Nothing
        Me.TableAdapterManager1.Eslestirme_SinifTableAdapter = Me.Eslestirme_SinifTableAdapter
        Me.TableAdapterManager1.kuluplerTableAdapter = Nothing
        Me.TableAdapterManager1.kurulum_bilgiTableAdapter = Nothing
        Me.TableAdapterManager1.KurumBilgiTableAdapter = Nothing
        Me.TableAdapterManager1.nobet_yerleriTableAdapter = Nothing
        Me.TableAdapterManager1.ogretmen_bilgiTableAdapter = Nothing
        Me.TableAdapterManager1.OgretmenMailBilgiTableAdapter = Nothing
        Me.TableAdapterManager1.siniflarTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Image = My.Resources.Resources.sil2
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(1020, 9)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(89, 31)
        Me.Button2.TabIndex = 444
        Me.Button2.Text = "        CIKIS"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Eslestirme_Sinif_ILKBindingSource
        '
        Me.Eslestirme_Sinif_ILKBindingSource.DataMember = "Eslestirme_Sinif_ILK"
        Me.Eslestirme_Sinif_ILKBindingSource.DataSource = Me.AsistanDataSet
        '
        'Eslestirme_Sinif_ILKTableAdapter
        '
        Me.Eslestirme_Sinif_ILKTableAdapter.ClearBeforeFill = True
        '
        'Eslestirme_Sinif_ILKDataGridView
        '
        Me.Eslestirme_Sinif_ILKDataGridView.AllowUserToAddRows = False
        Me.Eslestirme_Sinif_ILKDataGridView.AutoGenerateColumns = False
        Me.Eslestirme_Sinif_ILKDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Eslestirme_Sinif_ILKDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.Eslestirme_Sinif_ILKDataGridView.DataSource = Me.Eslestirme_Sinif_ILKBindingSource
        Me.Eslestirme_Sinif_ILKDataGridView.Location = New System.Drawing.Point(1266, 270)
        Me.Eslestirme_Sinif_ILKDataGridView.Name = "Eslestirme_Sinif_ILKDataGridView"
        Me.Eslestirme_Sinif_ILKDataGridView.Size = New System.Drawing.Size(33, 45)
        Me.Eslestirme_Sinif_ILKDataGridView.TabIndex = 446
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "EOkulSinifAdi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "EOkulSinifAdi"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "KasifSinifAdi"
        Me.DataGridViewTextBoxColumn7.HeaderText = "KasifSinifAdi"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'Form18
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1117, 528)
        Me.ControlBox = False
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Eslestirme_Sinif_ILKDataGridView)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Eslestirme_SinifDataGridView)
        Me.Controls.Add(Me.TABLO_SINIFDataGridView)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form18"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sinif Adi Eslestirme - (Liseler Icin)"
        Me.Panel2.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIFDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eslestirme_SinifDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eslestirme_SinifBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eslestirme_Sinif_ILKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eslestirme_Sinif_ILKDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents PeryodDataSet As ValbeZa.peryodDataSet
    Friend WithEvents TABLO_SINIFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_SINIFTableAdapter As ValbeZa.peryodDataSetTableAdapters.TABLO_SINIFTableAdapter
    Friend WithEvents TableAdapterManager As ValbeZa.peryodDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TABLO_SINIFDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents AsistanDataSet As ValbeZa.AsistanDataSet
    Friend WithEvents Eslestirme_SinifBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eslestirme_SinifTableAdapter As ValbeZa.AsistanDataSetTableAdapters.Eslestirme_SinifTableAdapter
    Friend WithEvents TableAdapterManager1 As ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Eslestirme_SinifDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Eslestirme_Sinif_ILKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eslestirme_Sinif_ILKTableAdapter As ValbeZa.AsistanDataSetTableAdapters.Eslestirme_Sinif_ILKTableAdapter
    Friend WithEvents Eslestirme_Sinif_ILKDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
