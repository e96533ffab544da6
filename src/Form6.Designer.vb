<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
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
        Dim KurumAdiLabel As System.Windows.Forms.Label
        Dim IlcesiLabel As System.Windows.Forms.Label
        Dim MuduruLabel As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim resources1 As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.VeriyoluTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.OpenFD2 = New System.Windows.Forms.OpenFileDialog()
        Me.KurumBilgiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KurumBilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AsistanDataSet = New ValbeZa.AsistanDataSet()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.KuluplerDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KuluplerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Nobet_yerleriDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nobet_yerleriBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.MuduruTextBox = New System.Windows.Forms.TextBox()
        Me.IlcesiTextBox = New System.Windows.Forms.TextBox()
        Me.KurumAdiTextBox = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.KurumBilgiTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.KurumBilgiTableAdapter()
        Me.TableAdapterManager = New ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager()
        Me.KuluplerTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.kuluplerTableAdapter()
        Me.Nobet_yerleriTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.nobet_yerleriTableAdapter()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Eokul_BilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Eokul_BilgiTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.Eokul_BilgiTableAdapter()
        Me.Eokul_BilgiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        KurumAdiLabel = New System.Windows.Forms.Label()
        IlcesiLabel = New System.Windows.Forms.Label()
        MuduruLabel = New System.Windows.Forms.Label()
        Label12 = New System.Windows.Forms.Label()
        Label13 = New System.Windows.Forms.Label()
        Me.Panel4.SuspendLayout()
        CType(Me.KurumBilgiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurumBilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel5.SuspendLayout()
        CType(Me.KuluplerDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KuluplerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.Nobet_yerleriDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nobet_yerleriBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel8.SuspendLayout()
        CType(Me.Eokul_BilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Eokul_BilgiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel9.SuspendLayout()
        Me.SuspendLayout()
        '
        'KurumAdiLabel
        '
        KurumAdiLabel.AutoSize = True
        KurumAdiLabel.Location = New System.Drawing.Point(30, 11)
        KurumAdiLabel.Name = "KurumAdiLabel"
        KurumAdiLabel.Size = New System.Drawing.Size(58, 13)
        KurumAdiLabel.TabIndex = 218
        KurumAdiLabel.Text = "Kurum Adi:"
        '
        'IlcesiLabel
        '
        IlcesiLabel.AutoSize = True
        IlcesiLabel.Location = New System.Drawing.Point(30, 37)
        IlcesiLabel.Name = "IlcesiLabel"
        IlcesiLabel.Size = New System.Drawing.Size(34, 13)
        IlcesiLabel.TabIndex = 219
        IlcesiLabel.Text = "Ilcesi:"
        '
        'MuduruLabel
        '
        MuduruLabel.AutoSize = True
        MuduruLabel.Location = New System.Drawing.Point(30, 63)
        MuduruLabel.Name = "MuduruLabel"
        MuduruLabel.Size = New System.Drawing.Size(46, 13)
        MuduruLabel.TabIndex = 220
        MuduruLabel.Text = "Muduru:"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(13, 13)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(350, 23)
        Me.Label10.TabIndex = 221
        Me.Label10.Text = "Kasif Veritabani Yolu"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Button2)
        Me.Panel4.Controls.Add(Me.VeriyoluTextBox)
        Me.Panel4.Controls.Add(Me.Button3)
        Me.Panel4.Location = New System.Drawing.Point(13, 37)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(350, 70)
        Me.Panel4.TabIndex = 220
        '
        'Button2
        '
        Me.Button2.Image = My.Resources.Resources.kaydetkucuk
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(125, 39)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(99, 24)
        Me.Button2.TabIndex = 218
        Me.Button2.Text = "       KAYDET"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        '
        'VeriyoluTextBox
        '
        Me.VeriyoluTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VeriyoluTextBox.Location = New System.Drawing.Point(15, 13)
        Me.VeriyoluTextBox.MaxLength = 255
        Me.VeriyoluTextBox.Name = "VeriyoluTextBox"
        Me.VeriyoluTextBox.Size = New System.Drawing.Size(227, 20)
        Me.VeriyoluTextBox.TabIndex = 217
        '
        'Button3
        '
        Me.Button3.Image = My.Resources.Resources.gozat
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(248, 10)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 24)
        Me.Button3.TabIndex = 216
        Me.Button3.Text = "       Gozat"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        '
        'OpenFD2
        '
        Me.OpenFD2.FileName = "OpenFileDialog1"
        '
        'KurumBilgiDataGridView
        '
        Me.KurumBilgiDataGridView.AllowUserToAddRows = False
        Me.KurumBilgiDataGridView.AutoGenerateColumns = False
        Me.KurumBilgiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KurumBilgiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.KurumBilgiDataGridView.DataSource = Me.KurumBilgiBindingSource
        Me.KurumBilgiDataGridView.Location = New System.Drawing.Point(1104, 110)
        Me.KurumBilgiDataGridView.Name = "KurumBilgiDataGridView"
        Me.KurumBilgiDataGridView.Size = New System.Drawing.Size(34, 65)
        Me.KurumBilgiDataGridView.TabIndex = 222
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
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(725, 13)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(350, 23)
        Me.Label6.TabIndex = 424
        Me.Label6.Text = "EGITICI KOLLAR (KULUPLER)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel5.Controls.Add(Me.KuluplerDataGridView)
        Me.Panel5.Controls.Add(Me.Panel6)
        Me.Panel5.Controls.Add(Me.Button6)
        Me.Panel5.Controls.Add(Me.Label8)
        Me.Panel5.Location = New System.Drawing.Point(725, 39)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(350, 600)
        Me.Panel5.TabIndex = 423
        '
        'KuluplerDataGridView
        '
        Me.KuluplerDataGridView.AllowUserToAddRows = False
        Me.KuluplerDataGridView.AllowUserToResizeColumns = False
        Me.KuluplerDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.KuluplerDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.KuluplerDataGridView.AutoGenerateColumns = False
        Me.KuluplerDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.KuluplerDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KuluplerDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.KuluplerDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.KuluplerDataGridView.DataSource = Me.KuluplerBindingSource
        Me.KuluplerDataGridView.Location = New System.Drawing.Point(89, 75)
        Me.KuluplerDataGridView.MultiSelect = False
        Me.KuluplerDataGridView.Name = "KuluplerDataGridView"
        Me.KuluplerDataGridView.ReadOnly = True
        Me.KuluplerDataGridView.RowHeadersVisible = False
        Me.KuluplerDataGridView.Size = New System.Drawing.Size(170, 177)
        Me.KuluplerDataGridView.TabIndex = 424
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "kulup_kodu"
        Me.DataGridViewTextBoxColumn8.HeaderText = "kulup_kodu"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.ReadOnly = True
        Me.DataGridViewTextBoxColumn8.Visible = False
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "kulup_adi"
        Me.DataGridViewTextBoxColumn9.HeaderText = "KULUP ADI"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.ReadOnly = True
        Me.DataGridViewTextBoxColumn9.Width = 150
        '
        'KuluplerBindingSource
        '
        Me.KuluplerBindingSource.DataMember = "kulupler"
        Me.KuluplerBindingSource.DataSource = Me.AsistanDataSet
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.TextBox3)
        Me.Panel6.Controls.Add(Me.Button5)
        Me.Panel6.Controls.Add(Me.Label7)
        Me.Panel6.Location = New System.Drawing.Point(74, 294)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(200, 88)
        Me.Panel6.TabIndex = 414
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Location = New System.Drawing.Point(32, 22)
        Me.TextBox3.MaxLength = 30
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(135, 20)
        Me.TextBox3.TabIndex = 5
        '
        'Button5
        '
        Me.Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button5.Image = CType(resources1.GetObject("Button5.Image"), System.Drawing.Image)
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(14, 48)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(170, 32)
        Me.Button5.TabIndex = 412
        Me.Button5.Text = "         Listeye Ekle"
        Me.Button5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label7.Location = New System.Drawing.Point(27, 6)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(145, 13)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "     Yeni Kulup Adi     "
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button6
        '
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button6.Image = CType(resources1.GetObject("Button6.Image"), System.Drawing.Image)
        Me.Button6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.Location = New System.Drawing.Point(89, 258)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(170, 30)
        Me.Button6.TabIndex = 411
        Me.Button6.Text = "         Secili Kulubu SIL"
        Me.Button6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label8.Location = New System.Drawing.Point(8, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(333, 46)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "          Ogretmenlerinize atayabilmek icin egitici kol calismalarinizi (kuluplerinizi)" & _
    " sisteme kaydedin."
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(369, 13)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(350, 23)
        Me.Label5.TabIndex = 422
        Me.Label5.Text = "NOBET YERLERI"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Nobet_yerleriDataGridView)
        Me.Panel3.Controls.Add(Me.Panel1)
        Me.Panel3.Controls.Add(Me.Button4)
        Me.Panel3.Controls.Add(Me.Label4)
        Me.Panel3.Location = New System.Drawing.Point(369, 39)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(350, 600)
        Me.Panel3.TabIndex = 420
        '
        'Nobet_yerleriDataGridView
        '
        Me.Nobet_yerleriDataGridView.AllowUserToAddRows = False
        Me.Nobet_yerleriDataGridView.AllowUserToResizeColumns = False
        Me.Nobet_yerleriDataGridView.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Nobet_yerleriDataGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.Nobet_yerleriDataGridView.AutoGenerateColumns = False
        Me.Nobet_yerleriDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Nobet_yerleriDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Nobet_yerleriDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7})
        Me.Nobet_yerleriDataGridView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Nobet_yerleriDataGridView.DataSource = Me.Nobet_yerleriBindingSource
        Me.Nobet_yerleriDataGridView.Location = New System.Drawing.Point(89, 75)
        Me.Nobet_yerleriDataGridView.MultiSelect = False
        Me.Nobet_yerleriDataGridView.Name = "Nobet_yerleriDataGridView"
        Me.Nobet_yerleriDataGridView.ReadOnly = True
        Me.Nobet_yerleriDataGridView.RowHeadersVisible = False
        Me.Nobet_yerleriDataGridView.Size = New System.Drawing.Size(170, 177)
        Me.Nobet_yerleriDataGridView.TabIndex = 424
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "nobet_yeri_kodu"
        Me.DataGridViewTextBoxColumn6.HeaderText = "nobet_yeri_kodu"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.ReadOnly = True
        Me.DataGridViewTextBoxColumn6.Visible = False
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "nobet_yeri"
        Me.DataGridViewTextBoxColumn7.HeaderText = "NOBET YERI"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Width = 150
        '
        'Nobet_yerleriBindingSource
        '
        Me.Nobet_yerleriBindingSource.DataMember = "nobet_yerleri"
        Me.Nobet_yerleriBindingSource.DataSource = Me.AsistanDataSet
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Location = New System.Drawing.Point(74, 294)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 88)
        Me.Panel1.TabIndex = 414
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(32, 22)
        Me.TextBox2.MaxLength = 30
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(135, 20)
        Me.TextBox2.TabIndex = 5
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = CType(resources1.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(14, 48)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(170, 32)
        Me.Button1.TabIndex = 412
        Me.Button1.Text = "         Listeye Ekle"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(27, 6)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(145, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "     Yeni Yer Adi     "
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button4.Image = CType(resources1.GetObject("Button4.Image"), System.Drawing.Image)
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(89, 258)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(170, 30)
        Me.Button4.TabIndex = 411
        Me.Button4.Text = "         Secili Yeri SIL"
        Me.Button4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 13)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(333, 58)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "          Kurumunuzda bulunan nobet yerlerinin isimlerini sisteme kaydedin. Ogretmen" & _
    "lerinizi bu kaydettiginiz nobet yerlerinde gorevlendireceksiniz."
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 110)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(350, 23)
        Me.Label1.TabIndex = 426
        Me.Label1.Text = "OGRETMENE Gore Carsaf Liste Excel Dosyasi"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.TextBox1)
        Me.Panel2.Controls.Add(Me.Button8)
        Me.Panel2.Location = New System.Drawing.Point(13, 134)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(350, 70)
        Me.Panel2.TabIndex = 425
        '
        'Button7
        '
        Me.Button7.Image = My.Resources.Resources.kaydetkucuk
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(125, 39)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(99, 24)
        Me.Button7.TabIndex = 218
        Me.Button7.Text = "       İÇE AKTAR"
        Me.Button7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(15, 13)
        Me.TextBox1.MaxLength = 255
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(227, 20)
        Me.TextBox1.TabIndex = 217
        '
        'Button8
        '
        Me.Button8.Image = My.Resources.Resources.gozat
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(248, 10)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 24)
        Me.Button8.TabIndex = 216
        Me.Button8.Text = "       Gozat"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.UseVisualStyleBackColor = True
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(418, 217)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 427
        Me.ExcelBekle.Text = "Ders Programiniz Aktariliyor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyiniz..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(13, 304)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(350, 23)
        Me.Label2.TabIndex = 428
        Me.Label2.Text = "Kurum Bilgileri"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel7
        '
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel7.Controls.Add(MuduruLabel)
        Me.Panel7.Controls.Add(Me.MuduruTextBox)
        Me.Panel7.Controls.Add(IlcesiLabel)
        Me.Panel7.Controls.Add(Me.IlcesiTextBox)
        Me.Panel7.Controls.Add(KurumAdiLabel)
        Me.Panel7.Controls.Add(Me.KurumAdiTextBox)
        Me.Panel7.Controls.Add(Me.Button9)
        Me.Panel7.Location = New System.Drawing.Point(13, 328)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(350, 120)
        Me.Panel7.TabIndex = 429
        '
        'MuduruTextBox
        '
        Me.MuduruTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KurumBilgiBindingSource, "Muduru", True))
        Me.MuduruTextBox.Location = New System.Drawing.Point(99, 60)
        Me.MuduruTextBox.MaxLength = 50
        Me.MuduruTextBox.Name = "MuduruTextBox"
        Me.MuduruTextBox.Size = New System.Drawing.Size(215, 20)
        Me.MuduruTextBox.TabIndex = 221
        '
        'IlcesiTextBox
        '
        Me.IlcesiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KurumBilgiBindingSource, "Ilcesi", True))
        Me.IlcesiTextBox.Location = New System.Drawing.Point(99, 34)
        Me.IlcesiTextBox.MaxLength = 50
        Me.IlcesiTextBox.Name = "IlcesiTextBox"
        Me.IlcesiTextBox.Size = New System.Drawing.Size(215, 20)
        Me.IlcesiTextBox.TabIndex = 220
        '
        'KurumAdiTextBox
        '
        Me.KurumAdiTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.KurumBilgiBindingSource, "KurumAdi", True))
        Me.KurumAdiTextBox.Location = New System.Drawing.Point(99, 8)
        Me.KurumAdiTextBox.MaxLength = 50
        Me.KurumAdiTextBox.Name = "KurumAdiTextBox"
        Me.KurumAdiTextBox.Size = New System.Drawing.Size(215, 20)
        Me.KurumAdiTextBox.TabIndex = 219
        '
        'Button9
        '
        Me.Button9.Image = My.Resources.Resources.kaydetkucuk
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.Location = New System.Drawing.Point(125, 86)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(99, 24)
        Me.Button9.TabIndex = 218
        Me.Button9.Text = "       KAYDET"
        Me.Button9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.UseVisualStyleBackColor = True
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
        Me.TableAdapterManager.kuluplerTableAdapter = Me.KuluplerTableAdapter
        Me.TableAdapterManager.KurumBilgiTableAdapter = Me.KurumBilgiTableAdapter
        Me.TableAdapterManager.nobet_yerleriTableAdapter = Me.Nobet_yerleriTableAdapter
        Me.TableAdapterManager.ogretmen_bilgiTableAdapter = Nothing
        Me.TableAdapterManager.OgretmenMailBilgiTableAdapter = Nothing
        Me.TableAdapterManager.siniflarTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'KuluplerTableAdapter
        '
        Me.KuluplerTableAdapter.ClearBeforeFill = True
        '
        'Nobet_yerleriTableAdapter
        '
        Me.Nobet_yerleriTableAdapter.ClearBeforeFill = True
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 207)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(350, 23)
        Me.Label9.TabIndex = 431
        Me.Label9.Text = "SINIFA Gore Carsaf Liste Excel Dosyasi"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel8
        '
        Me.Panel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel8.Controls.Add(Me.Button10)
        Me.Panel8.Controls.Add(Me.TextBox4)
        Me.Panel8.Controls.Add(Me.Button11)
        Me.Panel8.Location = New System.Drawing.Point(13, 231)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(350, 70)
        Me.Panel8.TabIndex = 430
        '
        'Button10
        '
        Me.Button10.Image = My.Resources.Resources.kaydetkucuk
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.Location = New System.Drawing.Point(125, 39)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(99, 24)
        Me.Button10.TabIndex = 218
        Me.Button10.Text = "       İÇE AKTAR"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.UseVisualStyleBackColor = True
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TextBox4.Location = New System.Drawing.Point(15, 13)
        Me.TextBox4.MaxLength = 255
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(227, 20)
        Me.TextBox4.TabIndex = 217
        '
        'Button11
        '
        Me.Button11.Image = My.Resources.Resources.gozat
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.Location = New System.Drawing.Point(248, 10)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 24)
        Me.Button11.TabIndex = 216
        Me.Button11.Text = "       Gozat"
        Me.Button11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Eokul_BilgiBindingSource
        '
        Me.Eokul_BilgiBindingSource.DataMember = "Eokul_Bilgi"
        Me.Eokul_BilgiBindingSource.DataSource = Me.AsistanDataSet
        '
        'Eokul_BilgiTableAdapter
        '
        Me.Eokul_BilgiTableAdapter.ClearBeforeFill = True
        '
        'Eokul_BilgiDataGridView
        '
        Me.Eokul_BilgiDataGridView.AllowUserToAddRows = False
        Me.Eokul_BilgiDataGridView.AutoGenerateColumns = False
        Me.Eokul_BilgiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Eokul_BilgiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11})
        Me.Eokul_BilgiDataGridView.DataSource = Me.Eokul_BilgiBindingSource
        Me.Eokul_BilgiDataGridView.Location = New System.Drawing.Point(1104, 181)
        Me.Eokul_BilgiDataGridView.Name = "Eokul_BilgiDataGridView"
        Me.Eokul_BilgiDataGridView.Size = New System.Drawing.Size(34, 76)
        Me.Eokul_BilgiDataGridView.TabIndex = 431
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "kullanici_adi"
        Me.DataGridViewTextBoxColumn10.HeaderText = "kullanici_adi"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "sifre"
        Me.DataGridViewTextBoxColumn11.HeaderText = "sifre"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label11.Location = New System.Drawing.Point(13, 451)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(350, 23)
        Me.Label11.TabIndex = 433
        Me.Label11.Text = "E OKUL Kullanici Bilgileri"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel9
        '
        Me.Panel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Button12)
        Me.Panel9.Controls.Add(Me.Label14)
        Me.Panel9.Controls.Add(Label12)
        Me.Panel9.Controls.Add(Label13)
        Me.Panel9.Controls.Add(Me.TextBox5)
        Me.Panel9.Controls.Add(Me.TextBox6)
        Me.Panel9.Location = New System.Drawing.Point(13, 475)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(350, 164)
        Me.Panel9.TabIndex = 432
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(99, 7)
        Me.TextBox5.MaxLength = 50
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(215, 20)
        Me.TextBox5.TabIndex = 7
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(99, 33)
        Me.TextBox6.MaxLength = 50
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox6.Size = New System.Drawing.Size(215, 20)
        Me.TextBox6.TabIndex = 8
        Me.TextBox6.UseSystemPasswordChar = True
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(30, 36)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(38, 13)
        Label12.TabIndex = 223
        Label12.Text = "Sifresi:"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(30, 10)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(67, 13)
        Label13.TabIndex = 222
        Label13.Text = "Kullanici Adi:"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(12, 65)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(311, 54)
        Me.Label14.TabIndex = 406
        Me.Label14.Text = resources1.GetString("Label14.Text")
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Button12
        '
        Me.Button12.Image = My.Resources.Resources.kaydetkucuk
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.Location = New System.Drawing.Point(125, 128)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(99, 24)
        Me.Button12.TabIndex = 407
        Me.Button12.Text = "       KAYDET"
        Me.Button12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1089, 653)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Eokul_BilgiDataGridView)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.KurumBilgiDataGridView)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Panel4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form6"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kurum Bilgileri ve Carsaf Listeler"
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.KurumBilgiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurumBilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel5.ResumeLayout(False)
        CType(Me.KuluplerDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KuluplerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        CType(Me.Nobet_yerleriDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nobet_yerleriBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        CType(Me.Eokul_BilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Eokul_BilgiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents VeriyoluTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents OpenFD2 As System.Windows.Forms.OpenFileDialog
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
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Nobet_yerleriTableAdapter As ValbeZa.AsistanDataSetTableAdapters.nobet_yerleriTableAdapter
    Friend WithEvents Nobet_yerleriBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KuluplerTableAdapter As ValbeZa.AsistanDataSetTableAdapters.kuluplerTableAdapter
    Friend WithEvents Nobet_yerleriDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents KuluplerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents KuluplerDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents MuduruTextBox As System.Windows.Forms.TextBox
    Friend WithEvents IlcesiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents KurumAdiTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Eokul_BilgiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Eokul_BilgiTableAdapter As ValbeZa.AsistanDataSetTableAdapters.Eokul_BilgiTableAdapter
    Friend WithEvents Eokul_BilgiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
End Class
