<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form20
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.PeryodDataSet = New ValbeZa.peryodDataSet()
        Me.TABLO_DERSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_DERSTableAdapter = New ValbeZa.peryodDataSetTableAdapters.TABLO_DERSTableAdapter()
        Me.TableAdapterManager = New ValbeZa.peryodDataSetTableAdapters.TableAdapterManager()
        Me.TABLO_DERSDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AsistanDataSet = New ValbeZa.AsistanDataSet()
        Me.Eslestirme_DersTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.Eslestirme_DersTableAdapter()
        Me.Eslestirme_DersDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eslestirme_DersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Eokul_Ders_AdlariTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.Eokul_Ders_AdlariTableAdapter()
        Me.Eokul_Ders_AdlariDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eokul_Ders_AdlariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TableAdapterManager1 = New ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Eokul_Ders_Adlari_ILKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Eokul_Ders_Adlari_ILKTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.Eokul_Ders_Adlari_ILKTableAdapter()
        Me.Eokul_Ders_Adlari_ILKDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eslestirme_Ders_ILKBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Eslestirme_Ders_ILKTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.Eslestirme_Ders_ILKTableAdapter()
        Me.Eslestirme_Ders_ILKDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eslestirme_DersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eslestirme_DersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eokul_Ders_AdlariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eokul_Ders_AdlariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.Eokul_Ders_Adlari_ILKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eokul_Ders_Adlari_ILKDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eslestirme_Ders_ILKBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eslestirme_Ders_ILKDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(707, 23)
        Me.Label2.TabIndex = 445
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
        Me.Panel2.TabIndex = 444
        '
        'DataGridView3
        '
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.AllowUserToResizeColumns = False
        Me.DataGridView3.AllowUserToResizeRows = False
        Me.DataGridView3.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column2, Me.DataGridViewTextBoxColumn1, Me.Column1})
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
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "KASIFTEKI DERS UZUN ADINIZ"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Width = 200
        '
        'Column1
        '
        Me.Column1.HeaderText = "E-OKULDAN ALINAN DERS ADLARINIZ"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 250
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(240, 231)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 439
        Me.ExcelBekle.Text = "ISLEMINIZ GERCEKLESTIRILIYOR." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LUTFEN BEKLEYINIZ..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TABLO_DERSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.TABLO_DERSDataGridView.DataSource = Me.TABLO_DERSBindingSource
        Me.TABLO_DERSDataGridView.Location = New System.Drawing.Point(809, 236)
        Me.TABLO_DERSDataGridView.Name = "TABLO_DERSDataGridView"
        Me.TABLO_DERSDataGridView.Size = New System.Drawing.Size(51, 57)
        Me.TABLO_DERSDataGridView.TabIndex = 446
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn2.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "DERS_ADI"
        Me.DataGridViewTextBoxColumn3.HeaderText = "DERS_ADI"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DERS_KISA_ADI"
        Me.DataGridViewTextBoxColumn4.HeaderText = "DERS_KISA_ADI"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'AsistanDataSet
        '
        Me.AsistanDataSet.DataSetName = "AsistanDataSet"
        Me.AsistanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Eslestirme_DersTableAdapter
        '
        Me.Eslestirme_DersTableAdapter.ClearBeforeFill = True
        '
        'Eslestirme_DersDataGridView
        '
        Me.Eslestirme_DersDataGridView.AllowUserToAddRows = False
        Me.Eslestirme_DersDataGridView.AutoGenerateColumns = False
        Me.Eslestirme_DersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Eslestirme_DersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.Eslestirme_DersDataGridView.DataSource = Me.Eslestirme_DersBindingSource
        Me.Eslestirme_DersDataGridView.Location = New System.Drawing.Point(804, 114)
        Me.Eslestirme_DersDataGridView.Name = "Eslestirme_DersDataGridView"
        Me.Eslestirme_DersDataGridView.Size = New System.Drawing.Size(33, 48)
        Me.Eslestirme_DersDataGridView.TabIndex = 446
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "EOkul_Ders_Adi"
        Me.DataGridViewTextBoxColumn5.HeaderText = "EOkul_Ders_Adi"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Kasif_Ders_Kisa_Adi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Kasif_Ders_Kisa_Adi"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'Eslestirme_DersBindingSource
        '
        Me.Eslestirme_DersBindingSource.DataMember = "Eslestirme_Ders"
        Me.Eslestirme_DersBindingSource.DataSource = Me.AsistanDataSet
        '
        'Eokul_Ders_AdlariTableAdapter
        '
        Me.Eokul_Ders_AdlariTableAdapter.ClearBeforeFill = True
        '
        'Eokul_Ders_AdlariDataGridView
        '
        Me.Eokul_Ders_AdlariDataGridView.AllowUserToAddRows = False
        Me.Eokul_Ders_AdlariDataGridView.AutoGenerateColumns = False
        Me.Eokul_Ders_AdlariDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Eokul_Ders_AdlariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7})
        Me.Eokul_Ders_AdlariDataGridView.DataSource = Me.Eokul_Ders_AdlariBindingSource
        Me.Eokul_Ders_AdlariDataGridView.Location = New System.Drawing.Point(803, 15)
        Me.Eokul_Ders_AdlariDataGridView.Name = "Eokul_Ders_AdlariDataGridView"
        Me.Eokul_Ders_AdlariDataGridView.Size = New System.Drawing.Size(34, 48)
        Me.Eokul_Ders_AdlariDataGridView.TabIndex = 446
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Dersin_Adi"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Dersin_Adi"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'Eokul_Ders_AdlariBindingSource
        '
        Me.Eokul_Ders_AdlariBindingSource.DataMember = "Eokul_Ders_Adlari"
        Me.Eokul_Ders_AdlariBindingSource.DataSource = Me.AsistanDataSet
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3})
        Me.DataGridView1.Location = New System.Drawing.Point(804, 340)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(33, 47)
        Me.DataGridView1.TabIndex = 447
        '
        'Column3
        '
        Me.Column3.HeaderText = "Combodaki Ders Adlari"
        Me.Column3.Name = "Column3"
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.Connection = Nothing
        Me.TableAdapterManager1.Eokul_BilgiTableAdapter = Nothing
        Me.TableAdapterManager1.Eokul_Ders_Adlari_ILKTableAdapter = Nothing
        Me.TableAdapterManager1.Eokul_Ders_Adlari_ORTATableAdapter = Nothing
        Me.TableAdapterManager1.Eokul_Ders_AdlariTableAdapter = Nothing
        Me.TableAdapterManager1.Eslestirme_Ders_ILKTableAdapter = Nothing
        Me.TableAdapterManager1.Eslestirme_Ders_ORTATableAdapter = Nothing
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
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.RadioButton2)
        Me.Panel1.Controls.Add(Me.RadioButton1)
        Me.Panel1.Location = New System.Drawing.Point(765, 15)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(707, 509)
        Me.Panel1.TabIndex = 448
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(282, 257)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(141, 17)
        Me.RadioButton2.TabIndex = 3
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.Text = "Ilkokul-Ortaokul (5-6-7-8)"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(282, 233)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(139, 17)
        Me.RadioButton1.TabIndex = 2
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Ortaöğretim (9-10-11-12)"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Eokul_Ders_Adlari_ILKBindingSource
        '
        Me.Eokul_Ders_Adlari_ILKBindingSource.DataMember = "Eokul_Ders_Adlari_ILK"
        Me.Eokul_Ders_Adlari_ILKBindingSource.DataSource = Me.AsistanDataSet
        '
        'Eokul_Ders_Adlari_ILKTableAdapter
        '
        Me.Eokul_Ders_Adlari_ILKTableAdapter.ClearBeforeFill = True
        '
        'Eokul_Ders_Adlari_ILKDataGridView
        '
        Me.Eokul_Ders_Adlari_ILKDataGridView.AllowUserToAddRows = False
        Me.Eokul_Ders_Adlari_ILKDataGridView.AutoGenerateColumns = False
        Me.Eokul_Ders_Adlari_ILKDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Eokul_Ders_Adlari_ILKDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8})
        Me.Eokul_Ders_Adlari_ILKDataGridView.DataSource = Me.Eokul_Ders_Adlari_ILKBindingSource
        Me.Eokul_Ders_Adlari_ILKDataGridView.Location = New System.Drawing.Point(803, 69)
        Me.Eokul_Ders_Adlari_ILKDataGridView.Name = "Eokul_Ders_Adlari_ILKDataGridView"
        Me.Eokul_Ders_Adlari_ILKDataGridView.Size = New System.Drawing.Size(34, 39)
        Me.Eokul_Ders_Adlari_ILKDataGridView.TabIndex = 448
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "Dersin_Adi"
        Me.DataGridViewTextBoxColumn8.HeaderText = "Dersin_Adi"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'Eslestirme_Ders_ILKBindingSource
        '
        Me.Eslestirme_Ders_ILKBindingSource.DataMember = "Eslestirme_Ders_ILK"
        Me.Eslestirme_Ders_ILKBindingSource.DataSource = Me.AsistanDataSet
        '
        'Eslestirme_Ders_ILKTableAdapter
        '
        Me.Eslestirme_Ders_ILKTableAdapter.ClearBeforeFill = True
        '
        'Eslestirme_Ders_ILKDataGridView
        '
        Me.Eslestirme_Ders_ILKDataGridView.AllowUserToAddRows = False
        Me.Eslestirme_Ders_ILKDataGridView.AutoGenerateColumns = False
        Me.Eslestirme_Ders_ILKDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Eslestirme_Ders_ILKDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10})
        Me.Eslestirme_Ders_ILKDataGridView.DataSource = Me.Eslestirme_Ders_ILKBindingSource
        Me.Eslestirme_Ders_ILKDataGridView.Location = New System.Drawing.Point(803, 168)
        Me.Eslestirme_Ders_ILKDataGridView.Name = "Eslestirme_Ders_ILKDataGridView"
        Me.Eslestirme_Ders_ILKDataGridView.Size = New System.Drawing.Size(34, 39)
        Me.Eslestirme_Ders_ILKDataGridView.TabIndex = 448
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "EOkul_Ders_Adi"
        Me.DataGridViewTextBoxColumn9.HeaderText = "EOkul_Ders_Adi"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Kasif_Ders_Kisa_Adi"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Kasif_Ders_Kisa_Adi"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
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
        'Form20
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(734, 538)
        Me.Controls.Add(Me.Eslestirme_DersDataGridView)
        Me.Controls.Add(Me.TABLO_DERSDataGridView)
        Me.Controls.Add(Me.Eokul_Ders_AdlariDataGridView)
        Me.Controls.Add(Me.Eslestirme_Ders_ILKDataGridView)
        Me.Controls.Add(Me.Eokul_Ders_Adlari_ILKDataGridView)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form20"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ders Adi Eslestirme - (Liseler Icin)"
        Me.Panel2.ResumeLayout(False)
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eslestirme_DersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eslestirme_DersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eokul_Ders_AdlariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eokul_Ders_AdlariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.Eokul_Ders_Adlari_ILKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eokul_Ders_Adlari_ILKDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eslestirme_Ders_ILKBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eslestirme_Ders_ILKDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGridView3 As System.Windows.Forms.DataGridView
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents PeryodDataSet As peryodDataSet
    Friend WithEvents TABLO_DERSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_DERSTableAdapter As peryodDataSetTableAdapters.TABLO_DERSTableAdapter
    Friend WithEvents TableAdapterManager As peryodDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TABLO_DERSDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AsistanDataSet As AsistanDataSet
    Friend WithEvents Eslestirme_DersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eslestirme_DersTableAdapter As AsistanDataSetTableAdapters.Eslestirme_DersTableAdapter
    Friend WithEvents TableAdapterManager1 As AsistanDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Eslestirme_DersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eokul_Ders_AdlariTableAdapter As AsistanDataSetTableAdapters.Eokul_Ders_AdlariTableAdapter
    Friend WithEvents Eokul_Ders_AdlariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eokul_Ders_AdlariDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Eokul_Ders_Adlari_ILKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eokul_Ders_Adlari_ILKTableAdapter As AsistanDataSetTableAdapters.Eokul_Ders_Adlari_ILKTableAdapter
    Friend WithEvents Eokul_Ders_Adlari_ILKDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eslestirme_Ders_ILKBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eslestirme_Ders_ILKTableAdapter As AsistanDataSetTableAdapters.Eslestirme_Ders_ILKTableAdapter
    Friend WithEvents Eslestirme_Ders_ILKDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
