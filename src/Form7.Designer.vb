<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form7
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form7))
        Me.AsistanDataSet = New ValbeZa.AsistanDataSet()
        Me.KurumBilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KurumBilgiTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.KurumBilgiTableAdapter()
        Me.TableAdapterManager = New ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager()
        Me.KurumBilgiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PAZAR = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn177 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CUMARTESI = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn176 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CUMA = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn175 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PERSEMBE = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn174 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CARSAMBA = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn173 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SALI = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn172 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PAZARTESI = New System.Windows.Forms.DataGridView()
        Me.SAATLER = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Ogretmen_bilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ogretmen_bilgiTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.ogretmen_bilgiTableAdapter()
        Me.Ogretmen_bilgiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurumBilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurumBilgiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAZAR, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CUMARTESI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CUMA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PERSEMBE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CARSAMBA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SALI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PAZARTESI, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.Ogretmen_bilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ogretmen_bilgiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AsistanDataSet
        '
        Me.AsistanDataSet.DataSetName = "AsistanDataSet"
        Me.AsistanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'KurumBilgiBindingSource
        '
        Me.KurumBilgiBindingSource.DataMember = "KurumBilgi"
        Me.KurumBilgiBindingSource.DataSource = Me.AsistanDataSet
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
        'KurumBilgiDataGridView
        '
        Me.KurumBilgiDataGridView.AllowUserToAddRows = False
        Me.KurumBilgiDataGridView.AutoGenerateColumns = False
        Me.KurumBilgiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KurumBilgiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.KurumBilgiDataGridView.DataSource = Me.KurumBilgiBindingSource
        Me.KurumBilgiDataGridView.Location = New System.Drawing.Point(1335, 271)
        Me.KurumBilgiDataGridView.Name = "KurumBilgiDataGridView"
        Me.KurumBilgiDataGridView.Size = New System.Drawing.Size(42, 24)
        Me.KurumBilgiDataGridView.TabIndex = 1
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
        'PAZAR
        '
        Me.PAZAR.AllowUserToAddRows = False
        Me.PAZAR.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PAZAR.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn177})
        Me.PAZAR.Location = New System.Drawing.Point(1335, 158)
        Me.PAZAR.Name = "PAZAR"
        Me.PAZAR.Size = New System.Drawing.Size(177, 107)
        Me.PAZAR.TabIndex = 226
        '
        'DataGridViewTextBoxColumn177
        '
        Me.DataGridViewTextBoxColumn177.HeaderText = "SAATLER"
        Me.DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177"
        '
        'CUMARTESI
        '
        Me.CUMARTESI.AllowUserToAddRows = False
        Me.CUMARTESI.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CUMARTESI.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn176})
        Me.CUMARTESI.Location = New System.Drawing.Point(1335, 133)
        Me.CUMARTESI.Name = "CUMARTESI"
        Me.CUMARTESI.Size = New System.Drawing.Size(177, 107)
        Me.CUMARTESI.TabIndex = 225
        '
        'DataGridViewTextBoxColumn176
        '
        Me.DataGridViewTextBoxColumn176.HeaderText = "SAATLER"
        Me.DataGridViewTextBoxColumn176.Name = "DataGridViewTextBoxColumn176"
        '
        'CUMA
        '
        Me.CUMA.AllowUserToAddRows = False
        Me.CUMA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CUMA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn175})
        Me.CUMA.Location = New System.Drawing.Point(1335, 107)
        Me.CUMA.Name = "CUMA"
        Me.CUMA.Size = New System.Drawing.Size(177, 105)
        Me.CUMA.TabIndex = 224
        '
        'DataGridViewTextBoxColumn175
        '
        Me.DataGridViewTextBoxColumn175.HeaderText = "SAATLER"
        Me.DataGridViewTextBoxColumn175.Name = "DataGridViewTextBoxColumn175"
        '
        'PERSEMBE
        '
        Me.PERSEMBE.AllowUserToAddRows = False
        Me.PERSEMBE.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PERSEMBE.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn174})
        Me.PERSEMBE.Location = New System.Drawing.Point(1335, 85)
        Me.PERSEMBE.Name = "PERSEMBE"
        Me.PERSEMBE.Size = New System.Drawing.Size(177, 105)
        Me.PERSEMBE.TabIndex = 223
        '
        'DataGridViewTextBoxColumn174
        '
        Me.DataGridViewTextBoxColumn174.HeaderText = "SAATLER"
        Me.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174"
        '
        'CARSAMBA
        '
        Me.CARSAMBA.AllowUserToAddRows = False
        Me.CARSAMBA.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CARSAMBA.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn173})
        Me.CARSAMBA.Location = New System.Drawing.Point(1335, 69)
        Me.CARSAMBA.Name = "CARSAMBA"
        Me.CARSAMBA.Size = New System.Drawing.Size(177, 107)
        Me.CARSAMBA.TabIndex = 222
        '
        'DataGridViewTextBoxColumn173
        '
        Me.DataGridViewTextBoxColumn173.HeaderText = "SAATLER"
        Me.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173"
        '
        'SALI
        '
        Me.SALI.AllowUserToAddRows = False
        Me.SALI.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.SALI.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn172})
        Me.SALI.Location = New System.Drawing.Point(1335, 45)
        Me.SALI.Name = "SALI"
        Me.SALI.Size = New System.Drawing.Size(177, 107)
        Me.SALI.TabIndex = 221
        '
        'DataGridViewTextBoxColumn172
        '
        Me.DataGridViewTextBoxColumn172.HeaderText = "SAATLER"
        Me.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172"
        '
        'PAZARTESI
        '
        Me.PAZARTESI.AllowUserToAddRows = False
        Me.PAZARTESI.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PAZARTESI.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SAATLER})
        Me.PAZARTESI.Location = New System.Drawing.Point(1335, 12)
        Me.PAZARTESI.Name = "PAZARTESI"
        Me.PAZARTESI.Size = New System.Drawing.Size(177, 107)
        Me.PAZARTESI.TabIndex = 220
        '
        'SAATLER
        '
        Me.SAATLER.HeaderText = "SAATLER"
        Me.SAATLER.Name = "SAATLER"
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(540, 236)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 428
        Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyiniz..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AllowUserToResizeColumns = False
        Me.DataGridView1.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.ColumnHeadersVisible = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView1.Location = New System.Drawing.Point(3, 159)
        Me.DataGridView1.MultiSelect = False
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.Size = New System.Drawing.Size(200, 350)
        Me.DataGridView1.TabIndex = 430
        '
        'Column1
        '
        Me.Column1.HeaderText = "ADI SOYADI"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 180
        '
        'DataGridView2
        '
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.AllowUserToResizeColumns = False
        Me.DataGridView2.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.DataGridView2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView2.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.ColumnHeadersVisible = False
        Me.DataGridView2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DataGridView2.Location = New System.Drawing.Point(73, 29)
        Me.DataGridView2.MultiSelect = False
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.ReadOnly = True
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.Size = New System.Drawing.Size(240, 157)
        Me.DataGridView2.TabIndex = 432
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(4, 92)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(200, 23)
        Me.Label10.TabIndex = 433
        Me.Label10.Text = "OGRETMENLER"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.White
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(1, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 23)
        Me.Label1.TabIndex = 434
        Me.Label1.Text = "PAZARTESI"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Location = New System.Drawing.Point(1, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 23)
        Me.Label2.TabIndex = 435
        Me.Label2.Text = "SALI"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Location = New System.Drawing.Point(1, 74)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 23)
        Me.Label3.TabIndex = 436
        Me.Label3.Text = "CARSAMBA"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Location = New System.Drawing.Point(1, 96)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(73, 23)
        Me.Label4.TabIndex = 437
        Me.Label4.Text = "PERSEMBE"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.White
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Location = New System.Drawing.Point(1, 118)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 23)
        Me.Label5.TabIndex = 438
        Me.Label5.Text = "CUMA"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Location = New System.Drawing.Point(1, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(73, 23)
        Me.Label6.TabIndex = 439
        Me.Label6.Text = "CUMARTESI"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.White
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Location = New System.Drawing.Point(1, 162)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 23)
        Me.Label7.TabIndex = 440
        Me.Label7.Text = "PAZAR"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button7)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.DataGridView2)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(210, 118)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1121, 436)
        Me.Panel1.TabIndex = 442
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Button5)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Button4)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label22)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label21)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label20)
        Me.Panel2.Location = New System.Drawing.Point(1, 192)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1115, 135)
        Me.Panel2.TabIndex = 459
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(106, 34)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(222, 13)
        Me.Label12.TabIndex = 443
        Me.Label12.Text = "SINIF OGRETMENLIGI (REHBERLIK SINIFI)"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(106, 60)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(122, 13)
        Me.Label13.TabIndex = 444
        Me.Label13.Text = "EGITICI KOLU (KULUP)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(106, 86)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(161, 13)
        Me.Label14.TabIndex = 445
        Me.Label14.Text = "NOBET GUNLERI VE YERLERI"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(334, 34)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(10, 13)
        Me.Label16.TabIndex = 447
        Me.Label16.Text = ":"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(350, 86)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 13)
        Me.Label22.TabIndex = 453
        Me.Label22.Text = "Label22"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(334, 60)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(10, 13)
        Me.Label17.TabIndex = 448
        Me.Label17.Text = ":"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(350, 60)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 13)
        Me.Label21.TabIndex = 452
        Me.Label21.Text = "Label21"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(334, 86)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(10, 13)
        Me.Label18.TabIndex = 449
        Me.Label18.Text = ":"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(350, 34)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 13)
        Me.Label20.TabIndex = 451
        Me.Label20.Text = "Label20"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(193, 11)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 442
        Me.Label11.Text = "Label11"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(70, 11)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(117, 13)
        Me.Label9.TabIndex = 441
        Me.Label9.Text = "SECILEN OGRETMEN"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(210, 92)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(1121, 23)
        Me.Label8.TabIndex = 443
        Me.Label8.Text = "SECILEN OGRETMENE AIT DERS PROGRAMI VE BILGILER"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Ogretmen_bilgiBindingSource
        '
        Me.Ogretmen_bilgiBindingSource.DataMember = "ogretmen_bilgi"
        Me.Ogretmen_bilgiBindingSource.DataSource = Me.AsistanDataSet
        '
        'Ogretmen_bilgiTableAdapter
        '
        Me.Ogretmen_bilgiTableAdapter.ClearBeforeFill = True
        '
        'Ogretmen_bilgiDataGridView
        '
        Me.Ogretmen_bilgiDataGridView.AllowUserToAddRows = False
        Me.Ogretmen_bilgiDataGridView.AutoGenerateColumns = False
        Me.Ogretmen_bilgiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ogretmen_bilgiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.Ogretmen_bilgiDataGridView.DataSource = Me.Ogretmen_bilgiBindingSource
        Me.Ogretmen_bilgiDataGridView.Location = New System.Drawing.Point(1335, 301)
        Me.Ogretmen_bilgiDataGridView.Name = "Ogretmen_bilgiDataGridView"
        Me.Ogretmen_bilgiDataGridView.Size = New System.Drawing.Size(99, 93)
        Me.Ogretmen_bilgiDataGridView.TabIndex = 443
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "kayit_kodu"
        Me.DataGridViewTextBoxColumn6.HeaderText = "kayit_kodu"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "ogretmen"
        Me.DataGridViewTextBoxColumn7.HeaderText = "ogretmen"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "sinif_ogretmenligi"
        Me.DataGridViewTextBoxColumn8.HeaderText = "sinif_ogretmenligi"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "kulubu"
        Me.DataGridViewTextBoxColumn9.HeaderText = "kulubu"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "nobet_gunu"
        Me.DataGridViewTextBoxColumn10.HeaderText = "nobet_gunu"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "nobet_yeri"
        Me.DataGridViewTextBoxColumn11.HeaderText = "nobet_yeri"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "nobet_dagilimi"
        Me.DataGridViewTextBoxColumn12.HeaderText = "nobet_dagilimi"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label15.Location = New System.Drawing.Point(4, 9)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(1327, 23)
        Me.Label15.TabIndex = 447
        Me.Label15.Text = "OTOMATIK NOBET ATAMA VE NOBET KAYDIRMA ISLEMLERI"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Button8)
        Me.Panel3.Controls.Add(Me.Button3)
        Me.Panel3.Location = New System.Drawing.Point(4, 35)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1327, 54)
        Me.Panel3.TabIndex = 446
        '
        'PictureBox7
        '
        Me.PictureBox7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox7.Image = My.Resources.Resources.arabul
        Me.PictureBox7.Location = New System.Drawing.Point(171, 121)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 448
        Me.PictureBox7.TabStop = False
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Image = My.Resources.Resources.getir
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(3, 118)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(162, 38)
        Me.Button2.TabIndex = 219
        Me.Button2.Text = "OGRETMENLERI" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GETIR"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button8.Image = My.Resources.Resources.degistir
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(686, 6)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(165, 40)
        Me.Button8.TabIndex = 220
        Me.Button8.Text = "NOBET KAYDIRMA"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Image = My.Resources.Resources.otomatik
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(474, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(206, 40)
        Me.Button3.TabIndex = 219
        Me.Button3.Text = "OTOMATIK NOBET ATAMA"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button7.Image = My.Resources.Resources.kaydet
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(456, 342)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(207, 39)
        Me.Button7.TabIndex = 460
        Me.Button7.Text = "GUNCEL BILGILERI KAYDET"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Image = My.Resources.Resources.guncelle
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(7, 29)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(93, 23)
        Me.Button6.TabIndex = 458
        Me.Button6.Text = "GUNCELLE"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Image = CType(resources.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(7, 55)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(93, 23)
        Me.Button5.TabIndex = 457
        Me.Button5.Text = "GUNCELLE"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Image = CType(resources.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(7, 81)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(93, 23)
        Me.Button4.TabIndex = 456
        Me.Button4.Text = "GUNCELLE"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = My.Resources.Resources.sagok
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button1.Location = New System.Drawing.Point(3, 515)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(200, 39)
        Me.Button1.TabIndex = 441
        Me.Button1.Text = "SECILI OGRETMENI GETIR"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Form7
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1333, 567)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Ogretmen_bilgiDataGridView)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.PAZAR)
        Me.Controls.Add(Me.CUMARTESI)
        Me.Controls.Add(Me.CUMA)
        Me.Controls.Add(Me.PERSEMBE)
        Me.Controls.Add(Me.CARSAMBA)
        Me.Controls.Add(Me.SALI)
        Me.Controls.Add(Me.PAZARTESI)
        Me.Controls.Add(Me.KurumBilgiDataGridView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form7"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nobet, Rehberlik, Kulüp Islemleri"
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurumBilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurumBilgiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAZAR, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CUMARTESI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CUMA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PERSEMBE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CARSAMBA, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SALI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PAZARTESI, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.Ogretmen_bilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ogretmen_bilgiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents PAZAR As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn177 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CUMARTESI As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn176 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CUMA As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn175 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PERSEMBE As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn174 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CARSAMBA As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn173 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SALI As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn172 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PAZARTESI As System.Windows.Forms.DataGridView
    Friend WithEvents SAATLER As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Ogretmen_bilgiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ogretmen_bilgiTableAdapter As ValbeZa.AsistanDataSetTableAdapters.ogretmen_bilgiTableAdapter
    Friend WithEvents Ogretmen_bilgiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
End Class
