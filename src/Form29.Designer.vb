<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form29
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
    Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form29))
    Me.AsistanDataSet = New ValbeZa.AsistanDataSet()
    Me.KuluplerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.KuluplerTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.kuluplerTableAdapter()
    Me.TableAdapterManager = New ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager()
    Me.KurumBilgiTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.KurumBilgiTableAdapter()
    Me.Nobet_yerleriTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.nobet_yerleriTableAdapter()
    Me.Ogretmen_bilgiTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.ogretmen_bilgiTableAdapter()
    Me.SiniflarTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.siniflarTableAdapter()
    Me.KuluplerDataGridView = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.KurumBilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.KurumBilgiDataGridView = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Nobet_yerleriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.Nobet_yerleriDataGridView = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Ogretmen_bilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.Ogretmen_bilgiDataGridView = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.SiniflarBindingSource = New System.Windows.Forms.BindingSource(Me.components)
    Me.SiniflarDataGridView = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.OpenFD2 = New System.Windows.Forms.OpenFileDialog()
    Me.EskiVTDataSet = New ValbeZa.EskiVTDataSet()
    Me.KuluplerBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
    Me.KuluplerTableAdapter1 = New ValbeZa.EskiVTDataSetTableAdapters.kuluplerTableAdapter()
    Me.TableAdapterManager1 = New ValbeZa.EskiVTDataSetTableAdapters.TableAdapterManager()
    Me.KurumBilgiTableAdapter1 = New ValbeZa.EskiVTDataSetTableAdapters.KurumBilgiTableAdapter()
    Me.Nobet_yerleriTableAdapter1 = New ValbeZa.EskiVTDataSetTableAdapters.nobet_yerleriTableAdapter()
    Me.Ogretmen_bilgiTableAdapter1 = New ValbeZa.EskiVTDataSetTableAdapters.ogretmen_bilgiTableAdapter()
    Me.SiniflarTableAdapter1 = New ValbeZa.EskiVTDataSetTableAdapters.siniflarTableAdapter()
    Me.KuluplerDataGridView1 = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.KurumBilgiBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
    Me.KurumBilgiDataGridView1 = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Nobet_yerleriBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
    Me.Nobet_yerleriDataGridView1 = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Ogretmen_bilgiBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
    Me.Ogretmen_bilgiDataGridView1 = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.SiniflarBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
    Me.SiniflarDataGridView1 = New System.Windows.Forms.DataGridView()
    Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Panel2 = New System.Windows.Forms.Panel()
    Me.DataGridView1 = New System.Windows.Forms.DataGridView()
    Me.Button1 = New System.Windows.Forms.Button()
    Me.Label10 = New System.Windows.Forms.Label()
    Me.Panel4 = New System.Windows.Forms.Panel()
    Me.Button9 = New System.Windows.Forms.Button()
    Me.VeriyoluTextBox = New System.Windows.Forms.TextBox()
    Me.Button3 = New System.Windows.Forms.Button()
    Me.Panel1 = New System.Windows.Forms.Panel()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.ExcelBekle = New System.Windows.Forms.Label()
    Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
    CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KuluplerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KuluplerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KurumBilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KurumBilgiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Nobet_yerleriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Nobet_yerleriDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Ogretmen_bilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Ogretmen_bilgiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SiniflarBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SiniflarDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.EskiVTDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KuluplerBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KuluplerDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KurumBilgiBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.KurumBilgiDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Nobet_yerleriBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Nobet_yerleriDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Ogretmen_bilgiBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Ogretmen_bilgiDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SiniflarBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.SiniflarDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Panel2.SuspendLayout()
    CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.Panel4.SuspendLayout()
    Me.Panel1.SuspendLayout()
    Me.SuspendLayout()
    '
    'AsistanDataSet
    '
    Me.AsistanDataSet.DataSetName = "AsistanDataSet"
    Me.AsistanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'KuluplerBindingSource
    '
    Me.KuluplerBindingSource.DataMember = "kulupler"
    Me.KuluplerBindingSource.DataSource = Me.AsistanDataSet
    '
    'KuluplerTableAdapter
    '
    Me.KuluplerTableAdapter.ClearBeforeFill = True
    '
    'TableAdapterManager
    '
    Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
    Me.TableAdapterManager.Eokul_BilgiTableAdapter = Nothing
    Me.TableAdapterManager.Eokul_Ders_Adlari_ILKTableAdapter = Nothing
    Me.TableAdapterManager.Eokul_Ders_Adlari_ORTATableAdapter = Nothing
    Me.TableAdapterManager.Eokul_Ders_AdlariTableAdapter = Nothing
    Me.TableAdapterManager.Eslestirme_Ders_ILKTableAdapter = Nothing
    Me.TableAdapterManager.Eslestirme_Ders_ORTATableAdapter = Nothing
    Me.TableAdapterManager.Eslestirme_DersTableAdapter = Nothing
    Me.TableAdapterManager.Eslestirme_Sinif_ILKTableAdapter = Nothing
    Me.TableAdapterManager.Eslestirme_Sinif_ORTATableAdapter = Nothing
    Me.TableAdapterManager.Eslestirme_SinifTableAdapter = Nothing
    Me.TableAdapterManager.kuluplerTableAdapter = Me.KuluplerTableAdapter
    Me.TableAdapterManager.kurulum_bilgiTableAdapter = Nothing
    Me.TableAdapterManager.KurumBilgiTableAdapter = Me.KurumBilgiTableAdapter
    Me.TableAdapterManager.nobet_yerleriTableAdapter = Me.Nobet_yerleriTableAdapter
    Me.TableAdapterManager.ogretmen_bilgiTableAdapter = Me.Ogretmen_bilgiTableAdapter
    Me.TableAdapterManager.OgretmenMailBilgiTableAdapter = Nothing
    Me.TableAdapterManager.siniflarTableAdapter = Me.SiniflarTableAdapter
    Me.TableAdapterManager.UpdateOrder = ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
    '
    'KurumBilgiTableAdapter
    '
    Me.KurumBilgiTableAdapter.ClearBeforeFill = True
    '
    'Nobet_yerleriTableAdapter
    '
    Me.Nobet_yerleriTableAdapter.ClearBeforeFill = True
    '
    'Ogretmen_bilgiTableAdapter
    '
    Me.Ogretmen_bilgiTableAdapter.ClearBeforeFill = True
    '
    'SiniflarTableAdapter
    '
    Me.SiniflarTableAdapter.ClearBeforeFill = True
    '
    'KuluplerDataGridView
    '
    Me.KuluplerDataGridView.AllowUserToAddRows = False
    Me.KuluplerDataGridView.AutoGenerateColumns = False
    Me.KuluplerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.KuluplerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
    Me.KuluplerDataGridView.DataSource = Me.KuluplerBindingSource
    Me.KuluplerDataGridView.Location = New System.Drawing.Point(1100, 8)
    Me.KuluplerDataGridView.Name = "KuluplerDataGridView"
    Me.KuluplerDataGridView.Size = New System.Drawing.Size(101, 71)
    Me.KuluplerDataGridView.TabIndex = 1
    '
    'DataGridViewTextBoxColumn1
    '
    Me.DataGridViewTextBoxColumn1.DataPropertyName = "kulup_kodu"
    Me.DataGridViewTextBoxColumn1.HeaderText = "kulup_kodu"
    Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
    '
    'DataGridViewTextBoxColumn2
    '
    Me.DataGridViewTextBoxColumn2.DataPropertyName = "kulup_adi"
    Me.DataGridViewTextBoxColumn2.HeaderText = "kulup_adi"
    Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
    '
    'KurumBilgiBindingSource
    '
    Me.KurumBilgiBindingSource.DataMember = "KurumBilgi"
    Me.KurumBilgiBindingSource.DataSource = Me.AsistanDataSet
    '
    'KurumBilgiDataGridView
    '
    Me.KurumBilgiDataGridView.AllowUserToAddRows = False
    Me.KurumBilgiDataGridView.AutoGenerateColumns = False
    Me.KurumBilgiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.KurumBilgiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
    Me.KurumBilgiDataGridView.DataSource = Me.KurumBilgiBindingSource
    Me.KurumBilgiDataGridView.Location = New System.Drawing.Point(1207, 8)
    Me.KurumBilgiDataGridView.Name = "KurumBilgiDataGridView"
    Me.KurumBilgiDataGridView.Size = New System.Drawing.Size(107, 54)
    Me.KurumBilgiDataGridView.TabIndex = 2
    '
    'DataGridViewTextBoxColumn3
    '
    Me.DataGridViewTextBoxColumn3.DataPropertyName = "KurumAdi"
    Me.DataGridViewTextBoxColumn3.HeaderText = "KurumAdi"
    Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
    '
    'DataGridViewTextBoxColumn4
    '
    Me.DataGridViewTextBoxColumn4.DataPropertyName = "MailAdresi"
    Me.DataGridViewTextBoxColumn4.HeaderText = "MailAdresi"
    Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
    '
    'DataGridViewTextBoxColumn5
    '
    Me.DataGridViewTextBoxColumn5.DataPropertyName = "MailSifre"
    Me.DataGridViewTextBoxColumn5.HeaderText = "MailSifre"
    Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
    '
    'DataGridViewTextBoxColumn6
    '
    Me.DataGridViewTextBoxColumn6.DataPropertyName = "SMTPAdi"
    Me.DataGridViewTextBoxColumn6.HeaderText = "SMTPAdi"
    Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
    '
    'DataGridViewTextBoxColumn7
    '
    Me.DataGridViewTextBoxColumn7.DataPropertyName = "vt_yolu"
    Me.DataGridViewTextBoxColumn7.HeaderText = "vt_yolu"
    Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
    '
    'DataGridViewTextBoxColumn8
    '
    Me.DataGridViewTextBoxColumn8.DataPropertyName = "Ilcesi"
    Me.DataGridViewTextBoxColumn8.HeaderText = "Ilcesi"
    Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
    '
    'DataGridViewTextBoxColumn9
    '
    Me.DataGridViewTextBoxColumn9.DataPropertyName = "Muduru"
    Me.DataGridViewTextBoxColumn9.HeaderText = "Muduru"
    Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
    '
    'Nobet_yerleriBindingSource
    '
    Me.Nobet_yerleriBindingSource.DataMember = "nobet_yerleri"
    Me.Nobet_yerleriBindingSource.DataSource = Me.AsistanDataSet
    '
    'Nobet_yerleriDataGridView
    '
    Me.Nobet_yerleriDataGridView.AllowUserToAddRows = False
    Me.Nobet_yerleriDataGridView.AutoGenerateColumns = False
    Me.Nobet_yerleriDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.Nobet_yerleriDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
    Me.Nobet_yerleriDataGridView.DataSource = Me.Nobet_yerleriBindingSource
    Me.Nobet_yerleriDataGridView.Location = New System.Drawing.Point(1100, 85)
    Me.Nobet_yerleriDataGridView.Name = "Nobet_yerleriDataGridView"
    Me.Nobet_yerleriDataGridView.Size = New System.Drawing.Size(71, 45)
    Me.Nobet_yerleriDataGridView.TabIndex = 3
    '
    'DataGridViewTextBoxColumn10
    '
    Me.DataGridViewTextBoxColumn10.DataPropertyName = "nobet_yeri_kodu"
    Me.DataGridViewTextBoxColumn10.HeaderText = "nobet_yeri_kodu"
    Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
    '
    'DataGridViewTextBoxColumn11
    '
    Me.DataGridViewTextBoxColumn11.DataPropertyName = "nobet_yeri"
    Me.DataGridViewTextBoxColumn11.HeaderText = "nobet_yeri"
    Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
    '
    'Ogretmen_bilgiBindingSource
    '
    Me.Ogretmen_bilgiBindingSource.DataMember = "ogretmen_bilgi"
    Me.Ogretmen_bilgiBindingSource.DataSource = Me.AsistanDataSet
    '
    'Ogretmen_bilgiDataGridView
    '
    Me.Ogretmen_bilgiDataGridView.AllowUserToAddRows = False
    Me.Ogretmen_bilgiDataGridView.AutoGenerateColumns = False
    Me.Ogretmen_bilgiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.Ogretmen_bilgiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
    Me.Ogretmen_bilgiDataGridView.DataSource = Me.Ogretmen_bilgiBindingSource
    Me.Ogretmen_bilgiDataGridView.Location = New System.Drawing.Point(1207, 68)
    Me.Ogretmen_bilgiDataGridView.Name = "Ogretmen_bilgiDataGridView"
    Me.Ogretmen_bilgiDataGridView.Size = New System.Drawing.Size(84, 62)
    Me.Ogretmen_bilgiDataGridView.TabIndex = 4
    '
    'DataGridViewTextBoxColumn12
    '
    Me.DataGridViewTextBoxColumn12.DataPropertyName = "kayit_kodu"
    Me.DataGridViewTextBoxColumn12.HeaderText = "kayit_kodu"
    Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
    '
    'DataGridViewTextBoxColumn13
    '
    Me.DataGridViewTextBoxColumn13.DataPropertyName = "ogretmen"
    Me.DataGridViewTextBoxColumn13.HeaderText = "ogretmen"
    Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
    '
    'DataGridViewTextBoxColumn14
    '
    Me.DataGridViewTextBoxColumn14.DataPropertyName = "sinif_ogretmenligi"
    Me.DataGridViewTextBoxColumn14.HeaderText = "sinif_ogretmenligi"
    Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
    '
    'DataGridViewTextBoxColumn15
    '
    Me.DataGridViewTextBoxColumn15.DataPropertyName = "kulubu"
    Me.DataGridViewTextBoxColumn15.HeaderText = "kulubu"
    Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
    '
    'DataGridViewTextBoxColumn16
    '
    Me.DataGridViewTextBoxColumn16.DataPropertyName = "nobet_gunu"
    Me.DataGridViewTextBoxColumn16.HeaderText = "nobet_gunu"
    Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
    '
    'DataGridViewTextBoxColumn17
    '
    Me.DataGridViewTextBoxColumn17.DataPropertyName = "nobet_yeri"
    Me.DataGridViewTextBoxColumn17.HeaderText = "nobet_yeri"
    Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
    '
    'DataGridViewTextBoxColumn18
    '
    Me.DataGridViewTextBoxColumn18.DataPropertyName = "nobet_dagilimi"
    Me.DataGridViewTextBoxColumn18.HeaderText = "nobet_dagilimi"
    Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
    '
    'SiniflarBindingSource
    '
    Me.SiniflarBindingSource.DataMember = "siniflar"
    Me.SiniflarBindingSource.DataSource = Me.AsistanDataSet
    '
    'SiniflarDataGridView
    '
    Me.SiniflarDataGridView.AllowUserToAddRows = False
    Me.SiniflarDataGridView.AutoGenerateColumns = False
    Me.SiniflarDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.SiniflarDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
    Me.SiniflarDataGridView.DataSource = Me.SiniflarBindingSource
    Me.SiniflarDataGridView.Location = New System.Drawing.Point(1102, 136)
    Me.SiniflarDataGridView.Name = "SiniflarDataGridView"
    Me.SiniflarDataGridView.Size = New System.Drawing.Size(99, 54)
    Me.SiniflarDataGridView.TabIndex = 5
    '
    'DataGridViewTextBoxColumn19
    '
    Me.DataGridViewTextBoxColumn19.DataPropertyName = "sinif_kodu"
    Me.DataGridViewTextBoxColumn19.HeaderText = "sinif_kodu"
    Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
    '
    'DataGridViewTextBoxColumn20
    '
    Me.DataGridViewTextBoxColumn20.DataPropertyName = "sinif_adi"
    Me.DataGridViewTextBoxColumn20.HeaderText = "sinif_adi"
    Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
    '
    'OpenFD2
    '
    Me.OpenFD2.FileName = "OpenFileDialog1"
    '
    'EskiVTDataSet
    '
    Me.EskiVTDataSet.DataSetName = "EskiVTDataSet"
    Me.EskiVTDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
    '
    'KuluplerBindingSource1
    '
    Me.KuluplerBindingSource1.DataMember = "kulupler"
    Me.KuluplerBindingSource1.DataSource = Me.EskiVTDataSet
    '
    'KuluplerTableAdapter1
    '
    Me.KuluplerTableAdapter1.ClearBeforeFill = True
    '
    'TableAdapterManager1
    '
    Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
    Me.TableAdapterManager1.kuluplerTableAdapter = Me.KuluplerTableAdapter1
    Me.TableAdapterManager1.KurumBilgiTableAdapter = Me.KurumBilgiTableAdapter1
    Me.TableAdapterManager1.nobet_yerleriTableAdapter = Me.Nobet_yerleriTableAdapter1
    Me.TableAdapterManager1.ogretmen_bilgiTableAdapter = Me.Ogretmen_bilgiTableAdapter1
    Me.TableAdapterManager1.OgretmenMailBilgiTableAdapter = Nothing
    Me.TableAdapterManager1.siniflarTableAdapter = Me.SiniflarTableAdapter1
    Me.TableAdapterManager1.UpdateOrder = ValbeZa.EskiVTDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
    '
    'KurumBilgiTableAdapter1
    '
    Me.KurumBilgiTableAdapter1.ClearBeforeFill = True
    '
    'Nobet_yerleriTableAdapter1
    '
    Me.Nobet_yerleriTableAdapter1.ClearBeforeFill = True
    '
    'Ogretmen_bilgiTableAdapter1
    '
    Me.Ogretmen_bilgiTableAdapter1.ClearBeforeFill = True
    '
    'SiniflarTableAdapter1
    '
    Me.SiniflarTableAdapter1.ClearBeforeFill = True
    '
    'KuluplerDataGridView1
    '
    Me.KuluplerDataGridView1.AllowUserToAddRows = False
    Me.KuluplerDataGridView1.AutoGenerateColumns = False
    Me.KuluplerDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.KuluplerDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22})
    Me.KuluplerDataGridView1.DataSource = Me.KuluplerBindingSource1
    Me.KuluplerDataGridView1.Location = New System.Drawing.Point(1102, 284)
    Me.KuluplerDataGridView1.Name = "KuluplerDataGridView1"
    Me.KuluplerDataGridView1.Size = New System.Drawing.Size(84, 61)
    Me.KuluplerDataGridView1.TabIndex = 5
    '
    'DataGridViewTextBoxColumn21
    '
    Me.DataGridViewTextBoxColumn21.DataPropertyName = "kulup_kodu"
    Me.DataGridViewTextBoxColumn21.HeaderText = "kulup_kodu"
    Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
    '
    'DataGridViewTextBoxColumn22
    '
    Me.DataGridViewTextBoxColumn22.DataPropertyName = "kulup_adi"
    Me.DataGridViewTextBoxColumn22.HeaderText = "kulup_adi"
    Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
    '
    'KurumBilgiBindingSource1
    '
    Me.KurumBilgiBindingSource1.DataMember = "KurumBilgi"
    Me.KurumBilgiBindingSource1.DataSource = Me.EskiVTDataSet
    '
    'KurumBilgiDataGridView1
    '
    Me.KurumBilgiDataGridView1.AllowUserToAddRows = False
    Me.KurumBilgiDataGridView1.AutoGenerateColumns = False
    Me.KurumBilgiDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.KurumBilgiDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29})
    Me.KurumBilgiDataGridView1.DataSource = Me.KurumBilgiBindingSource1
    Me.KurumBilgiDataGridView1.Location = New System.Drawing.Point(1192, 284)
    Me.KurumBilgiDataGridView1.Name = "KurumBilgiDataGridView1"
    Me.KurumBilgiDataGridView1.Size = New System.Drawing.Size(63, 63)
    Me.KurumBilgiDataGridView1.TabIndex = 6
    '
    'DataGridViewTextBoxColumn23
    '
    Me.DataGridViewTextBoxColumn23.DataPropertyName = "KurumAdi"
    Me.DataGridViewTextBoxColumn23.HeaderText = "KurumAdi"
    Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
    '
    'DataGridViewTextBoxColumn24
    '
    Me.DataGridViewTextBoxColumn24.DataPropertyName = "MailAdresi"
    Me.DataGridViewTextBoxColumn24.HeaderText = "MailAdresi"
    Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
    '
    'DataGridViewTextBoxColumn25
    '
    Me.DataGridViewTextBoxColumn25.DataPropertyName = "MailSifre"
    Me.DataGridViewTextBoxColumn25.HeaderText = "MailSifre"
    Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
    '
    'DataGridViewTextBoxColumn26
    '
    Me.DataGridViewTextBoxColumn26.DataPropertyName = "SMTPAdi"
    Me.DataGridViewTextBoxColumn26.HeaderText = "SMTPAdi"
    Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
    '
    'DataGridViewTextBoxColumn27
    '
    Me.DataGridViewTextBoxColumn27.DataPropertyName = "vt_yolu"
    Me.DataGridViewTextBoxColumn27.HeaderText = "vt_yolu"
    Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
    '
    'DataGridViewTextBoxColumn28
    '
    Me.DataGridViewTextBoxColumn28.DataPropertyName = "Ilcesi"
    Me.DataGridViewTextBoxColumn28.HeaderText = "Ilcesi"
    Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
    '
    'DataGridViewTextBoxColumn29
    '
    Me.DataGridViewTextBoxColumn29.DataPropertyName = "Muduru"
    Me.DataGridViewTextBoxColumn29.HeaderText = "Muduru"
    Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
    '
    'Nobet_yerleriBindingSource1
    '
    Me.Nobet_yerleriBindingSource1.DataMember = "nobet_yerleri"
    Me.Nobet_yerleriBindingSource1.DataSource = Me.EskiVTDataSet
    '
    'Nobet_yerleriDataGridView1
    '
    Me.Nobet_yerleriDataGridView1.AllowUserToAddRows = False
    Me.Nobet_yerleriDataGridView1.AutoGenerateColumns = False
    Me.Nobet_yerleriDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.Nobet_yerleriDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31})
    Me.Nobet_yerleriDataGridView1.DataSource = Me.Nobet_yerleriBindingSource1
    Me.Nobet_yerleriDataGridView1.Location = New System.Drawing.Point(1102, 353)
    Me.Nobet_yerleriDataGridView1.Name = "Nobet_yerleriDataGridView1"
    Me.Nobet_yerleriDataGridView1.Size = New System.Drawing.Size(93, 45)
    Me.Nobet_yerleriDataGridView1.TabIndex = 7
    '
    'DataGridViewTextBoxColumn30
    '
    Me.DataGridViewTextBoxColumn30.DataPropertyName = "nobet_yeri_kodu"
    Me.DataGridViewTextBoxColumn30.HeaderText = "nobet_yeri_kodu"
    Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
    '
    'DataGridViewTextBoxColumn31
    '
    Me.DataGridViewTextBoxColumn31.DataPropertyName = "nobet_yeri"
    Me.DataGridViewTextBoxColumn31.HeaderText = "nobet_yeri"
    Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
    '
    'Ogretmen_bilgiBindingSource1
    '
    Me.Ogretmen_bilgiBindingSource1.DataMember = "ogretmen_bilgi"
    Me.Ogretmen_bilgiBindingSource1.DataSource = Me.EskiVTDataSet
    '
    'Ogretmen_bilgiDataGridView1
    '
    Me.Ogretmen_bilgiDataGridView1.AllowUserToAddRows = False
    Me.Ogretmen_bilgiDataGridView1.AutoGenerateColumns = False
    Me.Ogretmen_bilgiDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.Ogretmen_bilgiDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewTextBoxColumn38})
    Me.Ogretmen_bilgiDataGridView1.DataSource = Me.Ogretmen_bilgiBindingSource1
    Me.Ogretmen_bilgiDataGridView1.Location = New System.Drawing.Point(1201, 351)
    Me.Ogretmen_bilgiDataGridView1.Name = "Ogretmen_bilgiDataGridView1"
    Me.Ogretmen_bilgiDataGridView1.Size = New System.Drawing.Size(76, 47)
    Me.Ogretmen_bilgiDataGridView1.TabIndex = 8
    '
    'DataGridViewTextBoxColumn32
    '
    Me.DataGridViewTextBoxColumn32.DataPropertyName = "kayit_kodu"
    Me.DataGridViewTextBoxColumn32.HeaderText = "kayit_kodu"
    Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
    '
    'DataGridViewTextBoxColumn33
    '
    Me.DataGridViewTextBoxColumn33.DataPropertyName = "ogretmen"
    Me.DataGridViewTextBoxColumn33.HeaderText = "ogretmen"
    Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
    '
    'DataGridViewTextBoxColumn34
    '
    Me.DataGridViewTextBoxColumn34.DataPropertyName = "sinif_ogretmenligi"
    Me.DataGridViewTextBoxColumn34.HeaderText = "sinif_ogretmenligi"
    Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
    '
    'DataGridViewTextBoxColumn35
    '
    Me.DataGridViewTextBoxColumn35.DataPropertyName = "kulubu"
    Me.DataGridViewTextBoxColumn35.HeaderText = "kulubu"
    Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
    '
    'DataGridViewTextBoxColumn36
    '
    Me.DataGridViewTextBoxColumn36.DataPropertyName = "nobet_gunu"
    Me.DataGridViewTextBoxColumn36.HeaderText = "nobet_gunu"
    Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
    '
    'DataGridViewTextBoxColumn37
    '
    Me.DataGridViewTextBoxColumn37.DataPropertyName = "nobet_yeri"
    Me.DataGridViewTextBoxColumn37.HeaderText = "nobet_yeri"
    Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
    '
    'DataGridViewTextBoxColumn38
    '
    Me.DataGridViewTextBoxColumn38.DataPropertyName = "nobet_dagilimi"
    Me.DataGridViewTextBoxColumn38.HeaderText = "nobet_dagilimi"
    Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
    '
    'SiniflarBindingSource1
    '
    Me.SiniflarBindingSource1.DataMember = "siniflar"
    Me.SiniflarBindingSource1.DataSource = Me.EskiVTDataSet
    '
    'SiniflarDataGridView1
    '
    Me.SiniflarDataGridView1.AllowUserToAddRows = False
    Me.SiniflarDataGridView1.AutoGenerateColumns = False
    Me.SiniflarDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.SiniflarDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40})
    Me.SiniflarDataGridView1.DataSource = Me.SiniflarBindingSource1
    Me.SiniflarDataGridView1.Location = New System.Drawing.Point(1102, 400)
    Me.SiniflarDataGridView1.Name = "SiniflarDataGridView1"
    Me.SiniflarDataGridView1.Size = New System.Drawing.Size(62, 66)
    Me.SiniflarDataGridView1.TabIndex = 9
    '
    'DataGridViewTextBoxColumn39
    '
    Me.DataGridViewTextBoxColumn39.DataPropertyName = "sinif_kodu"
    Me.DataGridViewTextBoxColumn39.HeaderText = "sinif_kodu"
    Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
    '
    'DataGridViewTextBoxColumn40
    '
    Me.DataGridViewTextBoxColumn40.DataPropertyName = "sinif_adi"
    Me.DataGridViewTextBoxColumn40.HeaderText = "sinif_adi"
    Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
    '
    'Label2
    '
    Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
    Me.Label2.Location = New System.Drawing.Point(335, 146)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(591, 23)
    Me.Label2.TabIndex = 228
    Me.Label2.Text = "Eski Versiyonunuzda Bulunan Ogretmen Bilgileri"
    Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Panel2
    '
    Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel2.Controls.Add(Me.DataGridView1)
    Me.Panel2.Controls.Add(Me.Button1)
    Me.Panel2.Location = New System.Drawing.Point(335, 170)
    Me.Panel2.Name = "Panel2"
    Me.Panel2.Size = New System.Drawing.Size(591, 336)
    Me.Panel2.TabIndex = 227
    '
    'DataGridView1
    '
    Me.DataGridView1.AllowUserToAddRows = False
    Me.DataGridView1.AllowUserToDeleteRows = False
    Me.DataGridView1.AllowUserToOrderColumns = True
    Me.DataGridView1.AllowUserToResizeColumns = False
    Me.DataGridView1.AllowUserToResizeRows = False
    DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
    Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
    Me.DataGridView1.BackgroundColor = System.Drawing.Color.White
    Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
    Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5})
    Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
    Me.DataGridView1.Location = New System.Drawing.Point(64, 26)
    Me.DataGridView1.MultiSelect = False
    Me.DataGridView1.Name = "DataGridView1"
    Me.DataGridView1.ReadOnly = True
    Me.DataGridView1.RowHeadersVisible = False
    Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
    Me.DataGridView1.Size = New System.Drawing.Size(460, 220)
    Me.DataGridView1.TabIndex = 219
    '
    'Button1
    '
    Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
    Me.Button1.Image = My.Resources.Resources.kaydet
    Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button1.Location = New System.Drawing.Point(118, 277)
    Me.Button1.Name = "Button1"
    Me.Button1.Size = New System.Drawing.Size(352, 40)
    Me.Button1.TabIndex = 218
    Me.Button1.Text = "CEKILEN BILGILERI YENI VERSIYONA AKTAR"
    Me.Button1.UseVisualStyleBackColor = True
    '
    'Label10
    '
    Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
    Me.Label10.Location = New System.Drawing.Point(335, 12)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(591, 23)
    Me.Label10.TabIndex = 226
    Me.Label10.Text = "Eski Versiyonunuzun Veritabanini (Asistan.MDB) Bulun"
    Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Panel4
    '
    Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel4.Controls.Add(Me.Button9)
    Me.Panel4.Controls.Add(Me.VeriyoluTextBox)
    Me.Panel4.Controls.Add(Me.Button3)
    Me.Panel4.Location = New System.Drawing.Point(335, 36)
    Me.Panel4.Name = "Panel4"
    Me.Panel4.Size = New System.Drawing.Size(591, 95)
    Me.Panel4.TabIndex = 225
    '
    'Button9
    '
    Me.Button9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
    Me.Button9.Image = My.Resources.Resources.asagi
    Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button9.Location = New System.Drawing.Point(206, 50)
    Me.Button9.Name = "Button9"
    Me.Button9.Size = New System.Drawing.Size(177, 36)
    Me.Button9.TabIndex = 218
    Me.Button9.Text = "BILGILERI CEK"
    Me.Button9.UseVisualStyleBackColor = True
    '
    'VeriyoluTextBox
    '
    Me.VeriyoluTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.VeriyoluTextBox.Location = New System.Drawing.Point(49, 22)
    Me.VeriyoluTextBox.MaxLength = 255
    Me.VeriyoluTextBox.Name = "VeriyoluTextBox"
    Me.VeriyoluTextBox.Size = New System.Drawing.Size(409, 20)
    Me.VeriyoluTextBox.TabIndex = 217
    '
    'Button3
    '
    Me.Button3.Image = My.Resources.Resources.gozat
    Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button3.Location = New System.Drawing.Point(464, 20)
    Me.Button3.Name = "Button3"
    Me.Button3.Size = New System.Drawing.Size(75, 24)
    Me.Button3.TabIndex = 216
    Me.Button3.Text = "       Gozat"
    Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    Me.Button3.UseVisualStyleBackColor = True
    '
    'Panel1
    '
    Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
    Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.Panel1.Controls.Add(Me.Label3)
    Me.Panel1.Controls.Add(Me.Label1)
    Me.Panel1.Location = New System.Drawing.Point(12, 12)
    Me.Panel1.Name = "Panel1"
    Me.Panel1.Size = New System.Drawing.Size(317, 494)
    Me.Panel1.TabIndex = 224
    '
    'Label3
    '
    Me.Label3.AutoSize = True
    Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
    Me.Label3.Location = New System.Drawing.Point(109, 32)
    Me.Label3.Name = "Label3"
    Me.Label3.Size = New System.Drawing.Size(96, 13)
    Me.Label3.TabIndex = 1
    Me.Label3.Text = "A C I K L A M A"
    '
    'Label1
    '
    Me.Label1.Location = New System.Drawing.Point(24, 58)
    Me.Label1.Name = "Label1"
    Me.Label1.Size = New System.Drawing.Size(266, 248)
    Me.Label1.TabIndex = 0
    Me.Label1.Text = resources.GetString("Label1.Text")
    '
    'ExcelBekle
    '
    Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
    Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    Me.ExcelBekle.Location = New System.Drawing.Point(532, 223)
    Me.ExcelBekle.Name = "ExcelBekle"
    Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
    Me.ExcelBekle.TabIndex = 429
    Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyiniz..."
    Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'Column1
    '
    Me.Column1.HeaderText = "OGRETMEN"
    Me.Column1.Name = "Column1"
    Me.Column1.ReadOnly = True
    Me.Column1.Width = 140
    '
    'Column2
    '
    Me.Column2.HeaderText = "SINIF OGRETMENLIGI"
    Me.Column2.Name = "Column2"
    Me.Column2.ReadOnly = True
    Me.Column2.Width = 200
    '
    'Column3
    '
    Me.Column3.HeaderText = "KULUBU"
    Me.Column3.Name = "Column3"
    Me.Column3.ReadOnly = True
    '
    'Column4
    '
    Me.Column4.HeaderText = "NOBET GUNU"
    Me.Column4.Name = "Column4"
    Me.Column4.ReadOnly = True
    Me.Column4.Visible = False
    '
    'Column5
    '
    Me.Column5.HeaderText = "NOBET YERI"
    Me.Column5.Name = "Column5"
    Me.Column5.ReadOnly = True
    Me.Column5.Visible = False
    '
    'Form29
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.Color.White
    Me.ClientSize = New System.Drawing.Size(938, 518)
    Me.Controls.Add(Me.ExcelBekle)
    Me.Controls.Add(Me.Label2)
    Me.Controls.Add(Me.Panel2)
    Me.Controls.Add(Me.Label10)
    Me.Controls.Add(Me.Panel4)
    Me.Controls.Add(Me.Panel1)
    Me.Controls.Add(Me.SiniflarDataGridView1)
    Me.Controls.Add(Me.Ogretmen_bilgiDataGridView1)
    Me.Controls.Add(Me.Nobet_yerleriDataGridView1)
    Me.Controls.Add(Me.KurumBilgiDataGridView1)
    Me.Controls.Add(Me.KuluplerDataGridView1)
    Me.Controls.Add(Me.SiniflarDataGridView)
    Me.Controls.Add(Me.Ogretmen_bilgiDataGridView)
    Me.Controls.Add(Me.Nobet_yerleriDataGridView)
    Me.Controls.Add(Me.KurumBilgiDataGridView)
    Me.Controls.Add(Me.KuluplerDataGridView)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.MaximizeBox = False
    Me.MinimizeBox = False
    Me.Name = "Form29"
    Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
    Me.Text = "Eski Versiyonlardan Veri Cekme"
    CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KuluplerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KuluplerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KurumBilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KurumBilgiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Nobet_yerleriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Nobet_yerleriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Ogretmen_bilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Ogretmen_bilgiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SiniflarBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SiniflarDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.EskiVTDataSet, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KuluplerBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KuluplerDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KurumBilgiBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.KurumBilgiDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Nobet_yerleriBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Nobet_yerleriDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Ogretmen_bilgiBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Ogretmen_bilgiDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SiniflarBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.SiniflarDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Panel2.ResumeLayout(False)
    CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
    Me.Panel4.ResumeLayout(False)
    Me.Panel4.PerformLayout()
    Me.Panel1.ResumeLayout(False)
    Me.Panel1.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
  Friend WithEvents AsistanDataSet As ValbeZa.AsistanDataSet
  Friend WithEvents KuluplerBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents KuluplerTableAdapter As ValbeZa.AsistanDataSetTableAdapters.kuluplerTableAdapter
  Friend WithEvents TableAdapterManager As ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager
  Friend WithEvents KurumBilgiTableAdapter As ValbeZa.AsistanDataSetTableAdapters.KurumBilgiTableAdapter
  Friend WithEvents KuluplerDataGridView As System.Windows.Forms.DataGridView
  Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents KurumBilgiBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents Nobet_yerleriTableAdapter As ValbeZa.AsistanDataSetTableAdapters.nobet_yerleriTableAdapter
  Friend WithEvents KurumBilgiDataGridView As System.Windows.Forms.DataGridView
  Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Nobet_yerleriBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents Ogretmen_bilgiTableAdapter As ValbeZa.AsistanDataSetTableAdapters.ogretmen_bilgiTableAdapter
  Friend WithEvents Nobet_yerleriDataGridView As System.Windows.Forms.DataGridView
  Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Ogretmen_bilgiBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents SiniflarTableAdapter As ValbeZa.AsistanDataSetTableAdapters.siniflarTableAdapter
  Friend WithEvents Ogretmen_bilgiDataGridView As System.Windows.Forms.DataGridView
  Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents SiniflarBindingSource As System.Windows.Forms.BindingSource
  Friend WithEvents SiniflarDataGridView As System.Windows.Forms.DataGridView
  Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents OpenFD2 As System.Windows.Forms.OpenFileDialog
  Friend WithEvents EskiVTDataSet As ValbeZa.EskiVTDataSet
  Friend WithEvents KuluplerBindingSource1 As System.Windows.Forms.BindingSource
  Friend WithEvents KuluplerTableAdapter1 As ValbeZa.EskiVTDataSetTableAdapters.kuluplerTableAdapter
  Friend WithEvents TableAdapterManager1 As ValbeZa.EskiVTDataSetTableAdapters.TableAdapterManager
  Friend WithEvents KurumBilgiTableAdapter1 As ValbeZa.EskiVTDataSetTableAdapters.KurumBilgiTableAdapter
  Friend WithEvents KuluplerDataGridView1 As System.Windows.Forms.DataGridView
  Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents KurumBilgiBindingSource1 As System.Windows.Forms.BindingSource
  Friend WithEvents Nobet_yerleriTableAdapter1 As ValbeZa.EskiVTDataSetTableAdapters.nobet_yerleriTableAdapter
  Friend WithEvents KurumBilgiDataGridView1 As System.Windows.Forms.DataGridView
  Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn26 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn27 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn28 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn29 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Nobet_yerleriBindingSource1 As System.Windows.Forms.BindingSource
  Friend WithEvents Ogretmen_bilgiTableAdapter1 As ValbeZa.EskiVTDataSetTableAdapters.ogretmen_bilgiTableAdapter
  Friend WithEvents Nobet_yerleriDataGridView1 As System.Windows.Forms.DataGridView
  Friend WithEvents DataGridViewTextBoxColumn30 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn31 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Ogretmen_bilgiBindingSource1 As System.Windows.Forms.BindingSource
  Friend WithEvents SiniflarTableAdapter1 As ValbeZa.EskiVTDataSetTableAdapters.siniflarTableAdapter
  Friend WithEvents Ogretmen_bilgiDataGridView1 As System.Windows.Forms.DataGridView
  Friend WithEvents DataGridViewTextBoxColumn32 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn33 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn34 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn35 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn36 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn37 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn38 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents SiniflarBindingSource1 As System.Windows.Forms.BindingSource
  Friend WithEvents SiniflarDataGridView1 As System.Windows.Forms.DataGridView
  Friend WithEvents DataGridViewTextBoxColumn39 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents DataGridViewTextBoxColumn40 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Label2 As System.Windows.Forms.Label
  Friend WithEvents Panel2 As System.Windows.Forms.Panel
  Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
  Friend WithEvents Button1 As System.Windows.Forms.Button
  Friend WithEvents Label10 As System.Windows.Forms.Label
  Friend WithEvents Panel4 As System.Windows.Forms.Panel
  Friend WithEvents Button9 As System.Windows.Forms.Button
  Friend WithEvents VeriyoluTextBox As System.Windows.Forms.TextBox
  Friend WithEvents Button3 As System.Windows.Forms.Button
  Friend WithEvents Panel1 As System.Windows.Forms.Panel
  Friend WithEvents Label3 As System.Windows.Forms.Label
  Friend WithEvents Label1 As System.Windows.Forms.Label
  Friend WithEvents ExcelBekle As System.Windows.Forms.Label
  Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
  Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
