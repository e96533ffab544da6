<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form33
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ptsdgv = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.sldgv = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.crdgv = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.prdgv = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.cmdgv = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ctdgv = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pzdgv = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.AsistanDataSet = New ValbeZa.AsistanDataSet()
        Me.Ogretmen_bilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ogretmen_bilgiTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.ogretmen_bilgiTableAdapter()
        Me.TableAdapterManager = New ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager()
        Me.Ogretmen_bilgiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.geneldgv = New System.Windows.Forms.DataGridView()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.ptsdgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sldgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.crdgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prdgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmdgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ctdgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pzdgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ogretmen_bilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ogretmen_bilgiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.geneldgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label10.Location = New System.Drawing.Point(17, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(280, 23)
        Me.Label10.TabIndex = 230
        Me.Label10.Text = "PAZARTESİ"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ptsdgv
        '
        Me.ptsdgv.AllowUserToAddRows = False
        Me.ptsdgv.AllowUserToDeleteRows = False
        Me.ptsdgv.AllowUserToOrderColumns = True
        Me.ptsdgv.AllowUserToResizeColumns = False
        Me.ptsdgv.AllowUserToResizeRows = False
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ptsdgv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle5
        Me.ptsdgv.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ptsdgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ptsdgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.ptsdgv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ptsdgv.Location = New System.Drawing.Point(17, 96)
        Me.ptsdgv.MultiSelect = False
        Me.ptsdgv.Name = "ptsdgv"
        Me.ptsdgv.RowHeadersVisible = False
        Me.ptsdgv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.ptsdgv.Size = New System.Drawing.Size(280, 155)
        Me.ptsdgv.TabIndex = 2
        '
        'Column1
        '
        Me.Column1.HeaderText = "ogretmen_kodu"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Visible = False
        Me.Column1.Width = 120
        '
        'Column2
        '
        Me.Column2.HeaderText = "OGRETMEN"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 130
        '
        'Column3
        '
        Me.Column3.HeaderText = "NOBET YERI"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 130
        '
        'sldgv
        '
        Me.sldgv.AllowUserToAddRows = False
        Me.sldgv.AllowUserToDeleteRows = False
        Me.sldgv.AllowUserToOrderColumns = True
        Me.sldgv.AllowUserToResizeColumns = False
        Me.sldgv.AllowUserToResizeRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.sldgv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.sldgv.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.sldgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.sldgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3})
        Me.sldgv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.sldgv.Location = New System.Drawing.Point(303, 96)
        Me.sldgv.MultiSelect = False
        Me.sldgv.Name = "sldgv"
        Me.sldgv.RowHeadersVisible = False
        Me.sldgv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.sldgv.Size = New System.Drawing.Size(280, 155)
        Me.sldgv.TabIndex = 231
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Visible = False
        Me.DataGridViewTextBoxColumn1.Width = 120
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "OGRETMEN"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 130
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "NOBET YERI"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 130
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(303, 72)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 23)
        Me.Label1.TabIndex = 232
        Me.Label1.Text = "SALI"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'crdgv
        '
        Me.crdgv.AllowUserToAddRows = False
        Me.crdgv.AllowUserToDeleteRows = False
        Me.crdgv.AllowUserToOrderColumns = True
        Me.crdgv.AllowUserToResizeColumns = False
        Me.crdgv.AllowUserToResizeRows = False
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.crdgv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle7
        Me.crdgv.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.crdgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.crdgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        Me.crdgv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.crdgv.Location = New System.Drawing.Point(589, 96)
        Me.crdgv.MultiSelect = False
        Me.crdgv.Name = "crdgv"
        Me.crdgv.RowHeadersVisible = False
        Me.crdgv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.crdgv.Size = New System.Drawing.Size(280, 155)
        Me.crdgv.TabIndex = 233
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.ReadOnly = True
        Me.DataGridViewTextBoxColumn4.Visible = False
        Me.DataGridViewTextBoxColumn4.Width = 120
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "OGRETMEN"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 130
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.HeaderText = "NOBET YERI"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        Me.DataGridViewTextBoxColumn6.Width = 130
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label2.Location = New System.Drawing.Point(589, 72)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(280, 23)
        Me.Label2.TabIndex = 234
        Me.Label2.Text = "CARSAMBA"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'prdgv
        '
        Me.prdgv.AllowUserToAddRows = False
        Me.prdgv.AllowUserToDeleteRows = False
        Me.prdgv.AllowUserToOrderColumns = True
        Me.prdgv.AllowUserToResizeColumns = False
        Me.prdgv.AllowUserToResizeRows = False
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.prdgv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle8
        Me.prdgv.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.prdgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.prdgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9})
        Me.prdgv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.prdgv.Location = New System.Drawing.Point(875, 96)
        Me.prdgv.MultiSelect = False
        Me.prdgv.Name = "prdgv"
        Me.prdgv.RowHeadersVisible = False
        Me.prdgv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.prdgv.Size = New System.Drawing.Size(280, 155)
        Me.prdgv.TabIndex = 235
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.HeaderText = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        Me.DataGridViewTextBoxColumn7.ReadOnly = True
        Me.DataGridViewTextBoxColumn7.Visible = False
        Me.DataGridViewTextBoxColumn7.Width = 120
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.HeaderText = "OGRETMEN"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        Me.DataGridViewTextBoxColumn8.Width = 130
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.HeaderText = "NOBET YERI"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        Me.DataGridViewTextBoxColumn9.Width = 130
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label3.Location = New System.Drawing.Point(875, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(280, 23)
        Me.Label3.TabIndex = 236
        Me.Label3.Text = "PERSEMBE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdgv
        '
        Me.cmdgv.AllowUserToAddRows = False
        Me.cmdgv.AllowUserToDeleteRows = False
        Me.cmdgv.AllowUserToOrderColumns = True
        Me.cmdgv.AllowUserToResizeColumns = False
        Me.cmdgv.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.cmdgv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.cmdgv.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.cmdgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.cmdgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.cmdgv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.cmdgv.Location = New System.Drawing.Point(160, 278)
        Me.cmdgv.MultiSelect = False
        Me.cmdgv.Name = "cmdgv"
        Me.cmdgv.RowHeadersVisible = False
        Me.cmdgv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.cmdgv.Size = New System.Drawing.Size(280, 155)
        Me.cmdgv.TabIndex = 237
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.HeaderText = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        Me.DataGridViewTextBoxColumn10.ReadOnly = True
        Me.DataGridViewTextBoxColumn10.Visible = False
        Me.DataGridViewTextBoxColumn10.Width = 120
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.HeaderText = "OGRETMEN"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        Me.DataGridViewTextBoxColumn11.Width = 130
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.HeaderText = "NOBET YERI"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        Me.DataGridViewTextBoxColumn12.Width = 130
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label4.Location = New System.Drawing.Point(160, 254)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(280, 23)
        Me.Label4.TabIndex = 238
        Me.Label4.Text = "CUMA"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ctdgv
        '
        Me.ctdgv.AllowUserToAddRows = False
        Me.ctdgv.AllowUserToDeleteRows = False
        Me.ctdgv.AllowUserToOrderColumns = True
        Me.ctdgv.AllowUserToResizeColumns = False
        Me.ctdgv.AllowUserToResizeRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ctdgv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.ctdgv.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ctdgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ctdgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.ctdgv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ctdgv.Location = New System.Drawing.Point(446, 278)
        Me.ctdgv.MultiSelect = False
        Me.ctdgv.Name = "ctdgv"
        Me.ctdgv.RowHeadersVisible = False
        Me.ctdgv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.ctdgv.Size = New System.Drawing.Size(280, 155)
        Me.ctdgv.TabIndex = 239
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        Me.DataGridViewTextBoxColumn13.ReadOnly = True
        Me.DataGridViewTextBoxColumn13.Visible = False
        Me.DataGridViewTextBoxColumn13.Width = 120
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "OGRETMEN"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        Me.DataGridViewTextBoxColumn14.Width = 130
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "NOBET YERI"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        Me.DataGridViewTextBoxColumn15.Width = 130
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(446, 254)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(280, 23)
        Me.Label5.TabIndex = 240
        Me.Label5.Text = "CUMARTESI"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pzdgv
        '
        Me.pzdgv.AllowUserToAddRows = False
        Me.pzdgv.AllowUserToDeleteRows = False
        Me.pzdgv.AllowUserToOrderColumns = True
        Me.pzdgv.AllowUserToResizeColumns = False
        Me.pzdgv.AllowUserToResizeRows = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pzdgv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle3
        Me.pzdgv.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pzdgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.pzdgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.pzdgv.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pzdgv.Location = New System.Drawing.Point(732, 278)
        Me.pzdgv.MultiSelect = False
        Me.pzdgv.Name = "pzdgv"
        Me.pzdgv.RowHeadersVisible = False
        Me.pzdgv.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.CellSelect
        Me.pzdgv.Size = New System.Drawing.Size(280, 155)
        Me.pzdgv.TabIndex = 241
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "ogretmen_kodu"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        Me.DataGridViewTextBoxColumn16.ReadOnly = True
        Me.DataGridViewTextBoxColumn16.Visible = False
        Me.DataGridViewTextBoxColumn16.Width = 120
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "OGRETMEN"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        Me.DataGridViewTextBoxColumn17.Width = 130
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "NOBET YERI"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        Me.DataGridViewTextBoxColumn18.Width = 130
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label6.Location = New System.Drawing.Point(732, 254)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(280, 23)
        Me.Label6.TabIndex = 242
        Me.Label6.Text = "PAZAR"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Location = New System.Drawing.Point(12, 12)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1143, 54)
        Me.Panel3.TabIndex = 447
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button2.Image = Global.ValbeZa.My.Resources.Resources.getir
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(470, 7)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(201, 38)
        Me.Button2.TabIndex = 230
        Me.Button2.Text = "OGRETMENLERI GETIR"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button8.Image = Global.ValbeZa.My.Resources.Resources.degistir
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(350, 6)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(211, 40)
        Me.Button8.TabIndex = 220
        Me.Button8.Text = "NOBET YERLERINI KAYDIR"
        Me.Button8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button3.Image = Global.ValbeZa.My.Resources.Resources.kaydet
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(567, 8)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(224, 38)
        Me.Button3.TabIndex = 448
        Me.Button3.Text = "NOBET ATAMALARINI KAYDET"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button8)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Location = New System.Drawing.Point(17, 439)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1143, 54)
        Me.Panel1.TabIndex = 449
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Location = New System.Drawing.Point(462, 217)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 450
        Me.ExcelBekle.Text = "Isleminiz Gerceklestiriliyor" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Lutfen Bekleyiniz..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'AsistanDataSet
        '
        Me.AsistanDataSet.DataSetName = "AsistanDataSet"
        Me.AsistanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.TableAdapterManager.KurumBilgiTableAdapter = Nothing
        Me.TableAdapterManager.nobet_yerleriTableAdapter = Nothing
        Me.TableAdapterManager.ogretmen_bilgiTableAdapter = Me.Ogretmen_bilgiTableAdapter
        Me.TableAdapterManager.OgretmenMailBilgiTableAdapter = Nothing
        Me.TableAdapterManager.siniflarTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'Ogretmen_bilgiDataGridView
        '
        Me.Ogretmen_bilgiDataGridView.AllowUserToAddRows = False
        Me.Ogretmen_bilgiDataGridView.AutoGenerateColumns = False
        Me.Ogretmen_bilgiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Ogretmen_bilgiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.Ogretmen_bilgiDataGridView.DataSource = Me.Ogretmen_bilgiBindingSource
        Me.Ogretmen_bilgiDataGridView.Location = New System.Drawing.Point(1242, 163)
        Me.Ogretmen_bilgiDataGridView.Name = "Ogretmen_bilgiDataGridView"
        Me.Ogretmen_bilgiDataGridView.Size = New System.Drawing.Size(85, 100)
        Me.Ogretmen_bilgiDataGridView.TabIndex = 451
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "kayit_kodu"
        Me.DataGridViewTextBoxColumn19.HeaderText = "kayit_kodu"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "ogretmen"
        Me.DataGridViewTextBoxColumn20.HeaderText = "ogretmen"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "sinif_ogretmenligi"
        Me.DataGridViewTextBoxColumn21.HeaderText = "sinif_ogretmenligi"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "kulubu"
        Me.DataGridViewTextBoxColumn22.HeaderText = "kulubu"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "nobet_gunu"
        Me.DataGridViewTextBoxColumn23.HeaderText = "nobet_gunu"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "nobet_yeri"
        Me.DataGridViewTextBoxColumn24.HeaderText = "nobet_yeri"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "nobet_dagilimi"
        Me.DataGridViewTextBoxColumn25.HeaderText = "nobet_dagilimi"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'geneldgv
        '
        Me.geneldgv.AllowUserToAddRows = False
        Me.geneldgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.geneldgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column4, Me.Column5, Me.Column6})
        Me.geneldgv.Location = New System.Drawing.Point(1185, 289)
        Me.geneldgv.Name = "geneldgv"
        Me.geneldgv.Size = New System.Drawing.Size(70, 79)
        Me.geneldgv.TabIndex = 452
        '
        'Column4
        '
        Me.Column4.HeaderText = "ogretmen kodu"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "ogretmen"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "nobet yeri"
        Me.Column6.Name = "Column6"
        '
        'Form33
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(1176, 511)
        Me.Controls.Add(Me.geneldgv)
        Me.Controls.Add(Me.Ogretmen_bilgiDataGridView)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.pzdgv)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ctdgv)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.cmdgv)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.prdgv)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.crdgv)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.sldgv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ptsdgv)
        Me.Controls.Add(Me.Label10)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form33"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Nobet Kaydirma"
        CType(Me.ptsdgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sldgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.crdgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prdgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmdgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ctdgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pzdgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ogretmen_bilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ogretmen_bilgiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.geneldgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ptsdgv As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents sldgv As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents crdgv As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents prdgv As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmdgv As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ctdgv As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pzdgv As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn17 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn18 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents AsistanDataSet As ValbeZa.AsistanDataSet
    Friend WithEvents Ogretmen_bilgiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ogretmen_bilgiTableAdapter As ValbeZa.AsistanDataSetTableAdapters.ogretmen_bilgiTableAdapter
    Friend WithEvents TableAdapterManager As ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager
    Friend WithEvents Ogretmen_bilgiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn19 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn20 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn21 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn22 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn23 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn24 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn25 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents geneldgv As System.Windows.Forms.DataGridView
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
