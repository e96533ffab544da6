<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Lbl2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.KurumBilgiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KurumBilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AsistanDataSet = New ValbeZa.AsistanDataSet()
        Me.Eokul_BilgiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eokul_BilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Eokul_Ders_AdlariDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eokul_Ders_AdlariBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Eslestirme_DersDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eslestirme_DersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Eslestirme_SinifDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Eslestirme_SinifBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Kurulum_bilgiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kurulum_bilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KurumBilgiTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.KurumBilgiTableAdapter()
        Me.TableAdapterManager = New ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager()
        Me.Eokul_BilgiTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.Eokul_BilgiTableAdapter()
        Me.Eokul_Ders_AdlariTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.Eokul_Ders_AdlariTableAdapter()
        Me.Eslestirme_DersTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.Eslestirme_DersTableAdapter()
        Me.Eslestirme_SinifTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.Eslestirme_SinifTableAdapter()
        Me.Kurulum_bilgiTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.kurulum_bilgiTableAdapter()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.KurumBilgiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurumBilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eokul_BilgiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eokul_BilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eokul_Ders_AdlariDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eokul_Ders_AdlariBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eslestirme_DersDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eslestirme_DersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eslestirme_SinifDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eslestirme_SinifBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kurulum_bilgiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Kurulum_bilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(29, 66)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(140, 42)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Kasif'ten Ogrenci Islerine Veri Aktarimi"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(92, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(480, 65)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(221, 24)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "V3.8"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Location = New System.Drawing.Point(1031, 213)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 174)
        Me.Panel1.TabIndex = 6
        '
        'Lbl2
        '
        Me.Lbl2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lbl2.Location = New System.Drawing.Point(1031, 189)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Size = New System.Drawing.Size(200, 23)
        Me.Lbl2.TabIndex = 7
        Me.Lbl2.Text = "OGRENCI ISLERI"
        Me.Lbl2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(1019, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(200, 23)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "RAPORLAR VE DIGER ISLEMLER"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Location = New System.Drawing.Point(1019, 49)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 129)
        Me.Panel2.TabIndex = 8
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(29, 66)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(140, 42)
        Me.Button4.TabIndex = 1
        Me.Button4.Text = "Ogretmen Ders Programi Mail Gonderme"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(29, 18)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(140, 42)
        Me.Button3.TabIndex = 0
        Me.Button3.Text = "Yoklama Fisi Olusturma"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'KurumBilgiDataGridView
        '
        Me.KurumBilgiDataGridView.AllowUserToAddRows = False
        Me.KurumBilgiDataGridView.AutoGenerateColumns = False
        Me.KurumBilgiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KurumBilgiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.KurumBilgiDataGridView.DataSource = Me.KurumBilgiBindingSource
        Me.KurumBilgiDataGridView.Location = New System.Drawing.Point(1225, 25)
        Me.KurumBilgiDataGridView.Name = "KurumBilgiDataGridView"
        Me.KurumBilgiDataGridView.Size = New System.Drawing.Size(37, 26)
        Me.KurumBilgiDataGridView.TabIndex = 12
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "KurumAdi"
        Me.DataGridViewTextBoxColumn1.HeaderText = "KurumAdi"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "MailAdresi"
        Me.DataGridViewTextBoxColumn2.HeaderText = "MailAdresi"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "MailSifre"
        Me.DataGridViewTextBoxColumn3.HeaderText = "MailSifre"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "SMTPAdi"
        Me.DataGridViewTextBoxColumn4.HeaderText = "SMTPAdi"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "vt_yolu"
        Me.DataGridViewTextBoxColumn5.HeaderText = "vt_yolu"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Ilcesi"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Ilcesi"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Muduru"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Muduru"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'KurumBilgiBindingSource
        '
        Me.KurumBilgiBindingSource.DataMember = "KurumBilgi"
        Me.KurumBilgiBindingSource.DataSource = Me.AsistanDataSet
        '
        'AsistanDataSet
        '
        Me.AsistanDataSet.DataSetName = "AsistanDataSet"
        Me.AsistanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Eokul_BilgiDataGridView
        '
        Me.Eokul_BilgiDataGridView.AllowUserToAddRows = False
        Me.Eokul_BilgiDataGridView.AutoGenerateColumns = False
        Me.Eokul_BilgiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Eokul_BilgiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.Eokul_BilgiDataGridView.DataSource = Me.Eokul_BilgiBindingSource
        Me.Eokul_BilgiDataGridView.Location = New System.Drawing.Point(1154, 200)
        Me.Eokul_BilgiDataGridView.Name = "Eokul_BilgiDataGridView"
        Me.Eokul_BilgiDataGridView.Size = New System.Drawing.Size(45, 49)
        Me.Eokul_BilgiDataGridView.TabIndex = 17
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "kullanici_adi"
        Me.DataGridViewTextBoxColumn8.HeaderText = "kullanici_adi"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "sifre"
        Me.DataGridViewTextBoxColumn9.HeaderText = "sifre"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'Eokul_BilgiBindingSource
        '
        Me.Eokul_BilgiBindingSource.DataMember = "Eokul_Bilgi"
        Me.Eokul_BilgiBindingSource.DataSource = Me.AsistanDataSet
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.Transparent
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Image = My.Resources.Resources.ara_sayfa_fon
        Me.ExcelBekle.Location = New System.Drawing.Point(371, 333)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 440
        Me.ExcelBekle.Text = "BAGLANTI KURULUYOR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LUTFEN BEKLEYINIZ..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Eokul_Ders_AdlariDataGridView
        '
        Me.Eokul_Ders_AdlariDataGridView.AllowUserToAddRows = False
        Me.Eokul_Ders_AdlariDataGridView.AutoGenerateColumns = False
        Me.Eokul_Ders_AdlariDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Eokul_Ders_AdlariDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10})
        Me.Eokul_Ders_AdlariDataGridView.DataSource = Me.Eokul_Ders_AdlariBindingSource
        Me.Eokul_Ders_AdlariDataGridView.Location = New System.Drawing.Point(1154, 284)
        Me.Eokul_Ders_AdlariDataGridView.Name = "Eokul_Ders_AdlariDataGridView"
        Me.Eokul_Ders_AdlariDataGridView.Size = New System.Drawing.Size(35, 33)
        Me.Eokul_Ders_AdlariDataGridView.TabIndex = 440
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "Dersin_Adi"
        Me.DataGridViewTextBoxColumn10.HeaderText = "Dersin_Adi"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'Eokul_Ders_AdlariBindingSource
        '
        Me.Eokul_Ders_AdlariBindingSource.DataMember = "Eokul_Ders_Adlari"
        Me.Eokul_Ders_AdlariBindingSource.DataSource = Me.AsistanDataSet
        '
        'Eslestirme_DersDataGridView
        '
        Me.Eslestirme_DersDataGridView.AllowUserToAddRows = False
        Me.Eslestirme_DersDataGridView.AutoGenerateColumns = False
        Me.Eslestirme_DersDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Eslestirme_DersDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.Eslestirme_DersDataGridView.DataSource = Me.Eslestirme_DersBindingSource
        Me.Eslestirme_DersDataGridView.Location = New System.Drawing.Point(1126, 279)
        Me.Eslestirme_DersDataGridView.Name = "Eslestirme_DersDataGridView"
        Me.Eslestirme_DersDataGridView.Size = New System.Drawing.Size(22, 38)
        Me.Eslestirme_DersDataGridView.TabIndex = 440
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "EOkul_Ders_Adi"
        Me.DataGridViewTextBoxColumn11.HeaderText = "EOkul_Ders_Adi"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "Kasif_Ders_Kisa_Adi"
        Me.DataGridViewTextBoxColumn12.HeaderText = "Kasif_Ders_Kisa_Adi"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'Eslestirme_DersBindingSource
        '
        Me.Eslestirme_DersBindingSource.DataMember = "Eslestirme_Ders"
        Me.Eslestirme_DersBindingSource.DataSource = Me.AsistanDataSet
        '
        'Eslestirme_SinifDataGridView
        '
        Me.Eslestirme_SinifDataGridView.AllowUserToAddRows = False
        Me.Eslestirme_SinifDataGridView.AutoGenerateColumns = False
        Me.Eslestirme_SinifDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Eslestirme_SinifDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.Eslestirme_SinifDataGridView.DataSource = Me.Eslestirme_SinifBindingSource
        Me.Eslestirme_SinifDataGridView.Location = New System.Drawing.Point(1090, 263)
        Me.Eslestirme_SinifDataGridView.Name = "Eslestirme_SinifDataGridView"
        Me.Eslestirme_SinifDataGridView.Size = New System.Drawing.Size(30, 61)
        Me.Eslestirme_SinifDataGridView.TabIndex = 440
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "EOkulSinifAdi"
        Me.DataGridViewTextBoxColumn13.HeaderText = "EOkulSinifAdi"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "KasifSinifAdi"
        Me.DataGridViewTextBoxColumn14.HeaderText = "KasifSinifAdi"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'Eslestirme_SinifBindingSource
        '
        Me.Eslestirme_SinifBindingSource.DataMember = "Eslestirme_Sinif"
        Me.Eslestirme_SinifBindingSource.DataSource = Me.AsistanDataSet
        '
        'Kurulum_bilgiDataGridView
        '
        Me.Kurulum_bilgiDataGridView.AllowUserToAddRows = False
        Me.Kurulum_bilgiDataGridView.AutoGenerateColumns = False
        Me.Kurulum_bilgiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Kurulum_bilgiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16})
        Me.Kurulum_bilgiDataGridView.DataSource = Me.Kurulum_bilgiBindingSource
        Me.Kurulum_bilgiDataGridView.Location = New System.Drawing.Point(1031, 402)
        Me.Kurulum_bilgiDataGridView.Name = "Kurulum_bilgiDataGridView"
        Me.Kurulum_bilgiDataGridView.Size = New System.Drawing.Size(73, 39)
        Me.Kurulum_bilgiDataGridView.TabIndex = 446
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "kod"
        Me.DataGridViewTextBoxColumn15.HeaderText = "kod"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "bilgi"
        Me.DataGridViewTextBoxColumn16.HeaderText = "bilgi"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'Kurulum_bilgiBindingSource
        '
        Me.Kurulum_bilgiBindingSource.DataMember = "kurulum_bilgi"
        Me.Kurulum_bilgiBindingSource.DataSource = Me.AsistanDataSet
        '
        'KurumBilgiTableAdapter
        '
        Me.KurumBilgiTableAdapter.ClearBeforeFill = True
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
        Me.TableAdapterManager.kuluplerTableAdapter = Nothing
        Me.TableAdapterManager.kurulum_bilgiTableAdapter = Nothing
        Me.TableAdapterManager.KurumBilgiTableAdapter = Me.KurumBilgiTableAdapter
        Me.TableAdapterManager.nobet_yerleriTableAdapter = Nothing
        Me.TableAdapterManager.ogretmen_bilgiTableAdapter = Nothing
        Me.TableAdapterManager.OgretmenMailBilgiTableAdapter = Nothing
        Me.TableAdapterManager.siniflarTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Eokul_BilgiTableAdapter
        '
        Me.Eokul_BilgiTableAdapter.ClearBeforeFill = True
        '
        'Eokul_Ders_AdlariTableAdapter
        '
        Me.Eokul_Ders_AdlariTableAdapter.ClearBeforeFill = True
        '
        'Eslestirme_DersTableAdapter
        '
        Me.Eslestirme_DersTableAdapter.ClearBeforeFill = True
        '
        'Eslestirme_SinifTableAdapter
        '
        Me.Eslestirme_SinifTableAdapter.ClearBeforeFill = True
        '
        'Kurulum_bilgiTableAdapter
        '
        Me.Kurulum_bilgiTableAdapter.ClearBeforeFill = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(944, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(57, 20)
        Me.Label4.TabIndex = 449
        Me.Label4.Text = "Label4"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(1006, 142)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(69, 70)
        Me.WebBrowser1.TabIndex = 450
        Me.WebBrowser1.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Location = New System.Drawing.Point(124, 181)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(334, 35)
        Me.Label5.TabIndex = 453
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Location = New System.Drawing.Point(124, 252)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(334, 35)
        Me.Label6.TabIndex = 454
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Location = New System.Drawing.Point(124, 323)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(334, 35)
        Me.Label7.TabIndex = 455
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Location = New System.Drawing.Point(124, 431)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(334, 35)
        Me.Label2.TabIndex = 456
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.Location = New System.Drawing.Point(124, 501)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(334, 35)
        Me.Label8.TabIndex = 457
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label9.Location = New System.Drawing.Point(544, 181)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(334, 35)
        Me.Label9.TabIndex = 458
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label10.Location = New System.Drawing.Point(544, 252)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(334, 35)
        Me.Label10.TabIndex = 459
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label11.Location = New System.Drawing.Point(544, 323)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(334, 35)
        Me.Label11.TabIndex = 460
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label12.Location = New System.Drawing.Point(544, 431)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(334, 35)
        Me.Label12.TabIndex = 461
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label13.Location = New System.Drawing.Point(544, 501)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(334, 35)
        Me.Label13.TabIndex = 462
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label14.Location = New System.Drawing.Point(459, 640)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 68)
        Me.Label14.TabIndex = 463
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label16.Location = New System.Drawing.Point(778, 713)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(190, 22)
        Me.Label16.TabIndex = 473
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label15.Location = New System.Drawing.Point(818, 671)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(177, 18)
        Me.Label15.TabIndex = 476
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label17.Location = New System.Drawing.Point(818, 646)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(177, 18)
        Me.Label17.TabIndex = 475
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label18.Location = New System.Drawing.Point(818, 621)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(177, 18)
        Me.Label18.TabIndex = 474
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label25.Location = New System.Drawing.Point(0, 50)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(90, 20)
        Me.Label25.TabIndex = 478
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label24.Location = New System.Drawing.Point(0, 21)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(101, 20)
        Me.Label24.TabIndex = 477
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.ana_sayfa_fon
        Me.ClientSize = New System.Drawing.Size(994, 743)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Kurulum_bilgiDataGridView)
        Me.Controls.Add(Me.Eslestirme_SinifDataGridView)
        Me.Controls.Add(Me.Eslestirme_DersDataGridView)
        Me.Controls.Add(Me.Eokul_Ders_AdlariDataGridView)
        Me.Controls.Add(Me.Eokul_BilgiDataGridView)
        Me.Controls.Add(Me.KurumBilgiDataGridView)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Lbl2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ornek Yazilim A.S. "
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.KurumBilgiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurumBilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eokul_BilgiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eokul_BilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eokul_Ders_AdlariDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eokul_Ders_AdlariBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eslestirme_DersDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eslestirme_DersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eslestirme_SinifDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eslestirme_SinifBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kurulum_bilgiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Kurulum_bilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Lbl2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents AsistanDataSet As ValbeZa.AsistanDataSet
    Friend WithEvents KurumBilgiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KurumBilgiTableAdapter As ValbeZa.AsistanDataSetTableAdapters.KurumBilgiTableAdapter
    Friend WithEvents TableAdapterManager As ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager
    Friend WithEvents KurumBilgiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eokul_BilgiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eokul_BilgiTableAdapter As ValbeZa.AsistanDataSetTableAdapters.Eokul_BilgiTableAdapter
    Friend WithEvents Eokul_BilgiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Eokul_Ders_AdlariBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eokul_Ders_AdlariTableAdapter As ValbeZa.AsistanDataSetTableAdapters.Eokul_Ders_AdlariTableAdapter
    Friend WithEvents Eokul_Ders_AdlariDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eslestirme_DersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eslestirme_DersTableAdapter As ValbeZa.AsistanDataSetTableAdapters.Eslestirme_DersTableAdapter
    Friend WithEvents Eslestirme_DersDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Eslestirme_SinifBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eslestirme_SinifTableAdapter As ValbeZa.AsistanDataSetTableAdapters.Eslestirme_SinifTableAdapter
    Friend WithEvents Eslestirme_SinifDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Kurulum_bilgiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Kurulum_bilgiTableAdapter As ValbeZa.AsistanDataSetTableAdapters.kurulum_bilgiTableAdapter
    Friend WithEvents Kurulum_bilgiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label

End Class
