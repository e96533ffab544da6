<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form37
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CARSAF_SAATDataGridView = New System.Windows.Forms.DataGridView()
        Me.TABLO_DERSDataGridView = New System.Windows.Forms.DataGridView()
        Me.TABLO_OGRETMENDataGridView = New System.Windows.Forms.DataGridView()
        Me.TABLO_SINIFDataGridView = New System.Windows.Forms.DataGridView()
        Me.TABLO_SAATDataGridView = New System.Windows.Forms.DataGridView()
        Me.RSODDataGridView = New System.Windows.Forms.DataGridView()
        Me.lessons_dgv = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.card_dgv = New System.Windows.Forms.DataGridView()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_SODDataGridView = New System.Windows.Forms.DataGridView()
        Me.TABLO_ATAMADataGridView = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TABLO_ATAMABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PeryodDataSet = New peryodDataSet()
        Me.DataGridViewTextBoxColumn44 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn45 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn46 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn47 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn48 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn49 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn50 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn51 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn52 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn53 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn54 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn55 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_SODBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RSODBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TABLO_SAATBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_SINIFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_OGRETMENBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_DERSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CARSAF_SAATBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CARSAF_SAATTableAdapter = New ValbeZa.peryodDataSetTableAdapters.CARSAF_SAATTableAdapter()
        Me.TableAdapterManager = New ValbeZa.peryodDataSetTableAdapters.TableAdapterManager()
        Me.TABLO_DERSTableAdapter = New ValbeZa.peryodDataSetTableAdapters.TABLO_DERSTableAdapter()
        Me.TABLO_OGRETMENTableAdapter = New ValbeZa.peryodDataSetTableAdapters.TABLO_OGRETMENTableAdapter()
        Me.TABLO_SINIFTableAdapter = New ValbeZa.peryodDataSetTableAdapters.TABLO_SINIFTableAdapter()
        Me.TABLO_SAATTableAdapter = New ValbeZa.peryodDataSetTableAdapters.TABLO_SAATTableAdapter()
        Me.RSODTableAdapter = New ValbeZa.peryodDataSetTableAdapters.RSODTableAdapter()
        Me.TABLO_SODTableAdapter = New ValbeZa.peryodDataSetTableAdapters.TABLO_SODTableAdapter()
        Me.TABLO_ATAMATableAdapter = New ValbeZa.peryodDataSetTableAdapters.TABLO_ATAMATableAdapter()
        Me.PeryodDataSet1 = New peryodDataSet1()
        Me.TABLO_SODBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_SODTableAdapter1 = New ValbeZa.peryodDataSet1TableAdapters.TABLO_SODTableAdapter()
        Me.TableAdapterManager1 = New ValbeZa.peryodDataSet1TableAdapters.TableAdapterManager()
        Me.TABLO_SODDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_ATAMABindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_ATAMATableAdapter1 = New ValbeZa.peryodDataSet1TableAdapters.TABLO_ATAMATableAdapter()
        Me.TABLO_ATAMADataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.CARSAF_SAATBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.CARSAF_SAATTableAdapter1 = New ValbeZa.peryodDataSet1TableAdapters.CARSAF_SAATTableAdapter()
        Me.CARSAF_SAATDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_SAATBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_SAATTableAdapter1 = New ValbeZa.peryodDataSet1TableAdapters.TABLO_SAATTableAdapter()
        Me.TABLO_SAATDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TABLO_DERSBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_DERSTableAdapter1 = New ValbeZa.peryodDataSet1TableAdapters.TABLO_DERSTableAdapter()
        Me.TABLO_DERSDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_OGRETMENBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_OGRETMENTableAdapter1 = New ValbeZa.peryodDataSet1TableAdapters.TABLO_OGRETMENTableAdapter()
        Me.TABLO_OGRETMENDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn109 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn110 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn111 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn112 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn113 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn114 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn115 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn116 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn117 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn118 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn119 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn120 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_SINIFBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_SINIFTableAdapter1 = New ValbeZa.peryodDataSet1TableAdapters.TABLO_SINIFTableAdapter()
        Me.TABLO_SINIFDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn122 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn124 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn125 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn126 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn127 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RSODBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RSODTableAdapter1 = New ValbeZa.peryodDataSet1TableAdapters.RSODTableAdapter()
        Me.RSODDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn128 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn129 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn130 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn131 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.verbak = New System.Windows.Forms.Label()
        CType(Me.CARSAF_SAATDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_OGRETMENDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIFDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SAATDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RSODDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lessons_dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.card_dgv, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SODDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_ATAMADataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_ATAMABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SODBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RSODBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SAATBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_OGRETMENBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CARSAF_SAATBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeryodDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SODBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SODDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_ATAMABindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_ATAMADataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CARSAF_SAATBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CARSAF_SAATDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SAATBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SAATDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERSBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERSDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_OGRETMENBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_OGRETMENDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIFBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIFDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RSODBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RSODDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.FromArgb(CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer), CType(CType(242, Byte), Integer))
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Image = Global.ValbeZa.My.Resources.Resources.dosya
        Me.Label39.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label39.Location = New System.Drawing.Point(149, 24)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(239, 35)
        Me.Label39.TabIndex = 20
        Me.Label39.Text = "        Dosyanin Olusturulacagi Yeri Sec"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 62)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Secilen Adres:"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(19, 78)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(489, 20)
        Me.TextBox2.TabIndex = 19
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Button1.Image = Global.ValbeZa.My.Resources.Resources.asclg
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(174, 204)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(187, 42)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "                DISA AKTAR"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CARSAF_SAATDataGridView
        '
        Me.CARSAF_SAATDataGridView.AllowUserToAddRows = False
        Me.CARSAF_SAATDataGridView.AutoGenerateColumns = False
        Me.CARSAF_SAATDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CARSAF_SAATDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1})
        Me.CARSAF_SAATDataGridView.DataSource = Me.CARSAF_SAATBindingSource
        Me.CARSAF_SAATDataGridView.Location = New System.Drawing.Point(605, 94)
        Me.CARSAF_SAATDataGridView.Name = "CARSAF_SAATDataGridView"
        Me.CARSAF_SAATDataGridView.Size = New System.Drawing.Size(41, 47)
        Me.CARSAF_SAATDataGridView.TabIndex = 22
        '
        'TABLO_DERSDataGridView
        '
        Me.TABLO_DERSDataGridView.AllowUserToAddRows = False
        Me.TABLO_DERSDataGridView.AutoGenerateColumns = False
        Me.TABLO_DERSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_DERSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewCheckBoxColumn1, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14})
        Me.TABLO_DERSDataGridView.DataSource = Me.TABLO_DERSBindingSource
        Me.TABLO_DERSDataGridView.Location = New System.Drawing.Point(688, 91)
        Me.TABLO_DERSDataGridView.Name = "TABLO_DERSDataGridView"
        Me.TABLO_DERSDataGridView.Size = New System.Drawing.Size(39, 50)
        Me.TABLO_DERSDataGridView.TabIndex = 22
        '
        'TABLO_OGRETMENDataGridView
        '
        Me.TABLO_OGRETMENDataGridView.AllowUserToAddRows = False
        Me.TABLO_OGRETMENDataGridView.AutoGenerateColumns = False
        Me.TABLO_OGRETMENDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_OGRETMENDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30})
        Me.TABLO_OGRETMENDataGridView.DataSource = Me.TABLO_OGRETMENBindingSource
        Me.TABLO_OGRETMENDataGridView.Location = New System.Drawing.Point(733, 91)
        Me.TABLO_OGRETMENDataGridView.Name = "TABLO_OGRETMENDataGridView"
        Me.TABLO_OGRETMENDataGridView.Size = New System.Drawing.Size(44, 61)
        Me.TABLO_OGRETMENDataGridView.TabIndex = 22
        '
        'TABLO_SINIFDataGridView
        '
        Me.TABLO_SINIFDataGridView.AllowUserToAddRows = False
        Me.TABLO_SINIFDataGridView.AutoGenerateColumns = False
        Me.TABLO_SINIFDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SINIFDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn37})
        Me.TABLO_SINIFDataGridView.DataSource = Me.TABLO_SINIFBindingSource
        Me.TABLO_SINIFDataGridView.Location = New System.Drawing.Point(783, 89)
        Me.TABLO_SINIFDataGridView.Name = "TABLO_SINIFDataGridView"
        Me.TABLO_SINIFDataGridView.Size = New System.Drawing.Size(31, 52)
        Me.TABLO_SINIFDataGridView.TabIndex = 22
        '
        'TABLO_SAATDataGridView
        '
        Me.TABLO_SAATDataGridView.AllowUserToAddRows = False
        Me.TABLO_SAATDataGridView.AutoGenerateColumns = False
        Me.TABLO_SAATDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SAATDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn38, Me.DataGridViewTextBoxColumn39, Me.DataGridViewCheckBoxColumn4})
        Me.TABLO_SAATDataGridView.DataSource = Me.TABLO_SAATBindingSource
        Me.TABLO_SAATDataGridView.Location = New System.Drawing.Point(652, 94)
        Me.TABLO_SAATDataGridView.Name = "TABLO_SAATDataGridView"
        Me.TABLO_SAATDataGridView.Size = New System.Drawing.Size(30, 34)
        Me.TABLO_SAATDataGridView.TabIndex = 22
        '
        'RSODDataGridView
        '
        Me.RSODDataGridView.AllowUserToAddRows = False
        Me.RSODDataGridView.AutoGenerateColumns = False
        Me.RSODDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RSODDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43})
        Me.RSODDataGridView.DataSource = Me.RSODBindingSource
        Me.RSODDataGridView.Location = New System.Drawing.Point(820, 91)
        Me.RSODDataGridView.Name = "RSODDataGridView"
        Me.RSODDataGridView.Size = New System.Drawing.Size(35, 52)
        Me.RSODDataGridView.TabIndex = 22
        '
        'lessons_dgv
        '
        Me.lessons_dgv.AllowUserToAddRows = False
        Me.lessons_dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.lessons_dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7})
        Me.lessons_dgv.Location = New System.Drawing.Point(633, 168)
        Me.lessons_dgv.Name = "lessons_dgv"
        Me.lessons_dgv.Size = New System.Drawing.Size(184, 150)
        Me.lessons_dgv.TabIndex = 23
        '
        'Column1
        '
        Me.Column1.HeaderText = "Lesson ID"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.HeaderText = "Class ID"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.HeaderText = "Subject ID"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.HeaderText = "Teacher ID"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.HeaderText = "Group ID"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.HeaderText = "PER CARD GUNLUK"
        Me.Column6.Name = "Column6"
        '
        'Column7
        '
        Me.Column7.HeaderText = "PER WEEK HAFTALIK"
        Me.Column7.Name = "Column7"
        '
        'card_dgv
        '
        Me.card_dgv.AllowUserToAddRows = False
        Me.card_dgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.card_dgv.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column8, Me.Column9, Me.Column10})
        Me.card_dgv.Location = New System.Drawing.Point(633, 324)
        Me.card_dgv.Name = "card_dgv"
        Me.card_dgv.Size = New System.Drawing.Size(184, 150)
        Me.card_dgv.TabIndex = 24
        '
        'Column8
        '
        Me.Column8.HeaderText = "Lesson IDs"
        Me.Column8.Name = "Column8"
        '
        'Column9
        '
        Me.Column9.HeaderText = "Period"
        Me.Column9.Name = "Column9"
        '
        'Column10
        '
        Me.Column10.HeaderText = "Days"
        Me.Column10.Name = "Column10"
        '
        'TABLO_SODDataGridView
        '
        Me.TABLO_SODDataGridView.AllowUserToAddRows = False
        Me.TABLO_SODDataGridView.AutoGenerateColumns = False
        Me.TABLO_SODDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SODDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55, Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59, Me.DataGridViewTextBoxColumn60})
        Me.TABLO_SODDataGridView.DataSource = Me.TABLO_SODBindingSource
        Me.TABLO_SODDataGridView.Location = New System.Drawing.Point(862, 9)
        Me.TABLO_SODDataGridView.Name = "TABLO_SODDataGridView"
        Me.TABLO_SODDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.TABLO_SODDataGridView.TabIndex = 24
        '
        'TABLO_ATAMADataGridView
        '
        Me.TABLO_ATAMADataGridView.AllowUserToAddRows = False
        Me.TABLO_ATAMADataGridView.AutoGenerateColumns = False
        Me.TABLO_ATAMADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_ATAMADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewTextBoxColumn66, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewCheckBoxColumn6})
        Me.TABLO_ATAMADataGridView.DataSource = Me.TABLO_ATAMABindingSource
        Me.TABLO_ATAMADataGridView.Location = New System.Drawing.Point(862, 235)
        Me.TABLO_ATAMADataGridView.Name = "TABLO_ATAMADataGridView"
        Me.TABLO_ATAMADataGridView.Size = New System.Drawing.Size(300, 220)
        Me.TABLO_ATAMADataGridView.TabIndex = 24
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 130)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(179, 13)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Olusturulacak Dosyaya Bir Isim Verin"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(19, 146)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(489, 20)
        Me.TextBox1.TabIndex = 26
        '
        'ExcelBekle
        '
        Me.ExcelBekle.BackColor = System.Drawing.Color.Transparent
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Image = Global.ValbeZa.My.Resources.Resources.ara_sayfa_fon
        Me.ExcelBekle.Location = New System.Drawing.Point(141, 94)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 441
        Me.ExcelBekle.Text = "ISLEM YAPILIYOR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LUTFEN BEKLEYINIZ..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DataGridViewTextBoxColumn61
        '
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn61.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        '
        'DataGridViewTextBoxColumn62
        '
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "SOD_ID"
        Me.DataGridViewTextBoxColumn62.HeaderText = "SOD_ID"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        '
        'DataGridViewTextBoxColumn63
        '
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn63.HeaderText = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        '
        'DataGridViewTextBoxColumn64
        '
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "SURE"
        Me.DataGridViewTextBoxColumn64.HeaderText = "SURE"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        '
        'DataGridViewTextBoxColumn65
        '
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "GUN_ID"
        Me.DataGridViewTextBoxColumn65.HeaderText = "GUN_ID"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        '
        'DataGridViewTextBoxColumn66
        '
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "SAAT_ID"
        Me.DataGridViewTextBoxColumn66.HeaderText = "SAAT_ID"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        '
        'DataGridViewCheckBoxColumn5
        '
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "YERLESTIMI"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "YERLESTIMI"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        '
        'DataGridViewCheckBoxColumn6
        '
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "CAKILDIMI"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "CAKILDIMI"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        '
        'TABLO_ATAMABindingSource
        '
        Me.TABLO_ATAMABindingSource.DataMember = "TABLO_ATAMA"
        Me.TABLO_ATAMABindingSource.DataSource = Me.PeryodDataSet
        '
        'PeryodDataSet
        '
        Me.PeryodDataSet.DataSetName = "peryodDataSet"
        Me.PeryodDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataGridViewTextBoxColumn44
        '
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn44.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        '
        'DataGridViewTextBoxColumn45
        '
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "OGRETMEN_SAYISI"
        Me.DataGridViewTextBoxColumn45.HeaderText = "OGRETMEN_SAYISI"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        '
        'DataGridViewTextBoxColumn46
        '
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "SINIF_ID"
        Me.DataGridViewTextBoxColumn46.HeaderText = "SINIF_ID"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        '
        'DataGridViewTextBoxColumn47
        '
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn47.HeaderText = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        '
        'DataGridViewTextBoxColumn48
        '
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "OGRETMEN_ID_1"
        Me.DataGridViewTextBoxColumn48.HeaderText = "OGRETMEN_ID_1"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        '
        'DataGridViewTextBoxColumn49
        '
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "OGRETMEN_ID_2"
        Me.DataGridViewTextBoxColumn49.HeaderText = "OGRETMEN_ID_2"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        '
        'DataGridViewTextBoxColumn50
        '
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "OGRETMEN_ID_3"
        Me.DataGridViewTextBoxColumn50.HeaderText = "OGRETMEN_ID_3"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        '
        'DataGridViewTextBoxColumn51
        '
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "OGRETMEN_ID_4"
        Me.DataGridViewTextBoxColumn51.HeaderText = "OGRETMEN_ID_4"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        '
        'DataGridViewTextBoxColumn52
        '
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "OGRETMEN_ID_5"
        Me.DataGridViewTextBoxColumn52.HeaderText = "OGRETMEN_ID_5"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        '
        'DataGridViewTextBoxColumn53
        '
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "DERS_ID"
        Me.DataGridViewTextBoxColumn53.HeaderText = "DERS_ID"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        '
        'DataGridViewTextBoxColumn54
        '
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn54.HeaderText = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        '
        'DataGridViewTextBoxColumn55
        '
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "SINIF_ID_1"
        Me.DataGridViewTextBoxColumn55.HeaderText = "SINIF_ID_1"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        '
        'DataGridViewTextBoxColumn56
        '
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "SINIF_ID_2"
        Me.DataGridViewTextBoxColumn56.HeaderText = "SINIF_ID_2"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        '
        'DataGridViewTextBoxColumn57
        '
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "SINIF_ID_3"
        Me.DataGridViewTextBoxColumn57.HeaderText = "SINIF_ID_3"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        '
        'DataGridViewTextBoxColumn58
        '
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "SINIF_ID_4"
        Me.DataGridViewTextBoxColumn58.HeaderText = "SINIF_ID_4"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        '
        'DataGridViewTextBoxColumn59
        '
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "SINIF_ID_5"
        Me.DataGridViewTextBoxColumn59.HeaderText = "SINIF_ID_5"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        '
        'DataGridViewTextBoxColumn60
        '
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "SINIF_SAYISI"
        Me.DataGridViewTextBoxColumn60.HeaderText = "SINIF_SAYISI"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        '
        'TABLO_SODBindingSource
        '
        Me.TABLO_SODBindingSource.DataMember = "TABLO_SOD"
        Me.TABLO_SODBindingSource.DataSource = Me.PeryodDataSet
        '
        'DataGridViewTextBoxColumn40
        '
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn40.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        '
        'DataGridViewTextBoxColumn41
        '
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "SINIF_ID"
        Me.DataGridViewTextBoxColumn41.HeaderText = "SINIF_ID"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        '
        'DataGridViewTextBoxColumn42
        '
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "DERS_ID"
        Me.DataGridViewTextBoxColumn42.HeaderText = "DERS_ID"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        '
        'DataGridViewTextBoxColumn43
        '
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn43.HeaderText = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        '
        'RSODBindingSource
        '
        Me.RSODBindingSource.DataMember = "RSOD"
        Me.RSODBindingSource.DataSource = Me.PeryodDataSet
        '
        'DataGridViewTextBoxColumn38
        '
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn38.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        '
        'DataGridViewTextBoxColumn39
        '
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "SAAT_ADI"
        Me.DataGridViewTextBoxColumn39.HeaderText = "SAAT_ADI"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        '
        'DataGridViewCheckBoxColumn4
        '
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "HAFTA_ICI"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "HAFTA_ICI"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        '
        'TABLO_SAATBindingSource
        '
        Me.TABLO_SAATBindingSource.DataMember = "TABLO_SAAT"
        Me.TABLO_SAATBindingSource.DataSource = Me.PeryodDataSet
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn31.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "SINIF_ADI"
        Me.DataGridViewTextBoxColumn32.HeaderText = "SINIF_ADI"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "SUBE_ID"
        Me.DataGridViewTextBoxColumn33.HeaderText = "SUBE_ID"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "ALAN_ID"
        Me.DataGridViewTextBoxColumn34.HeaderText = "ALAN_ID"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'DataGridViewTextBoxColumn35
        '
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "KAPALI_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn35.HeaderText = "KAPALI_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        '
        'DataGridViewTextBoxColumn36
        '
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "SINIF_TIP_ID"
        Me.DataGridViewTextBoxColumn36.HeaderText = "SINIF_TIP_ID"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        '
        'DataGridViewCheckBoxColumn3
        '
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "YEMEK_UYGULANIYOR"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "YEMEK_UYGULANIYOR"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        '
        'DataGridViewTextBoxColumn37
        '
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "YEMEK_SAATI"
        Me.DataGridViewTextBoxColumn37.HeaderText = "YEMEK_SAATI"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        '
        'TABLO_SINIFBindingSource
        '
        Me.TABLO_SINIFBindingSource.DataMember = "TABLO_SINIF"
        Me.TABLO_SINIFBindingSource.DataSource = Me.PeryodDataSet
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn15.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "ADI"
        Me.DataGridViewTextBoxColumn16.HeaderText = "ADI"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "KODU"
        Me.DataGridViewTextBoxColumn17.HeaderText = "KODU"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "BRANSI"
        Me.DataGridViewTextBoxColumn18.HeaderText = "BRANSI"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'DataGridViewTextBoxColumn19
        '
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "UNVAN_ID"
        Me.DataGridViewTextBoxColumn19.HeaderText = "UNVAN_ID"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        '
        'DataGridViewTextBoxColumn20
        '
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "NOBET_GUN_ID"
        Me.DataGridViewTextBoxColumn20.HeaderText = "NOBET_GUN_ID"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        '
        'DataGridViewTextBoxColumn21
        '
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "MAX_SAAT_ADEDI"
        Me.DataGridViewTextBoxColumn21.HeaderText = "MAX_SAAT_ADEDI"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        '
        'DataGridViewTextBoxColumn22
        '
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "MAX_KARNIYARIK_ADEDI"
        Me.DataGridViewTextBoxColumn22.HeaderText = "MAX_KARNIYARIK_ADEDI"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        '
        'DataGridViewTextBoxColumn23
        '
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "KAPALI_SAAT_TABLOSU_1"
        Me.DataGridViewTextBoxColumn23.HeaderText = "KAPALI_SAAT_TABLOSU_1"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        '
        'DataGridViewTextBoxColumn24
        '
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "KAPALI_SAAT_TABLOSU_2"
        Me.DataGridViewTextBoxColumn24.HeaderText = "KAPALI_SAAT_TABLOSU_2"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        '
        'DataGridViewTextBoxColumn25
        '
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "KAPALI_SAAT_TABLOSU_3"
        Me.DataGridViewTextBoxColumn25.HeaderText = "KAPALI_SAAT_TABLOSU_3"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        '
        'DataGridViewTextBoxColumn26
        '
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "KAPALI_SAAT_TABLOSU_4"
        Me.DataGridViewTextBoxColumn26.HeaderText = "KAPALI_SAAT_TABLOSU_4"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        '
        'DataGridViewTextBoxColumn27
        '
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "KAPALI_SAAT_TABLOSU_5"
        Me.DataGridViewTextBoxColumn27.HeaderText = "KAPALI_SAAT_TABLOSU_5"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        '
        'DataGridViewTextBoxColumn28
        '
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "KAPALI_SAAT_TABLOSU_6"
        Me.DataGridViewTextBoxColumn28.HeaderText = "KAPALI_SAAT_TABLOSU_6"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "NOBET_YERI"
        Me.DataGridViewTextBoxColumn29.HeaderText = "NOBET_YERI"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "SAGP"
        Me.DataGridViewTextBoxColumn30.HeaderText = "SAGP"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'TABLO_OGRETMENBindingSource
        '
        Me.TABLO_OGRETMENBindingSource.DataMember = "TABLO_OGRETMEN"
        Me.TABLO_OGRETMENBindingSource.DataSource = Me.PeryodDataSet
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
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "HDS"
        Me.DataGridViewTextBoxColumn5.HeaderText = "HDS"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "DAGILIM_1"
        Me.DataGridViewTextBoxColumn6.HeaderText = "DAGILIM_1"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DAGILIM_2"
        Me.DataGridViewTextBoxColumn7.HeaderText = "DAGILIM_2"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'DataGridViewTextBoxColumn8
        '
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "DAGILIM_3"
        Me.DataGridViewTextBoxColumn8.HeaderText = "DAGILIM_3"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        '
        'DataGridViewTextBoxColumn9
        '
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "DAGILIM_4"
        Me.DataGridViewTextBoxColumn9.HeaderText = "DAGILIM_4"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        '
        'DataGridViewTextBoxColumn10
        '
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "DAGILIM_5"
        Me.DataGridViewTextBoxColumn10.HeaderText = "DAGILIM_5"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        '
        'DataGridViewTextBoxColumn11
        '
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "DAGILIM_6"
        Me.DataGridViewTextBoxColumn11.HeaderText = "DAGILIM_6"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        '
        'DataGridViewTextBoxColumn12
        '
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "DAGILIM_7"
        Me.DataGridViewTextBoxColumn12.HeaderText = "DAGILIM_7"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        '
        'DataGridViewCheckBoxColumn1
        '
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "BOLUNEBILIR"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "BOLUNEBILIR"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        '
        'DataGridViewCheckBoxColumn2
        '
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "BIRLESEBILIR"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "BIRLESEBILIR"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "RENK"
        Me.DataGridViewTextBoxColumn13.HeaderText = "RENK"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "DERS_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn14.HeaderText = "DERS_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'TABLO_DERSBindingSource
        '
        Me.TABLO_DERSBindingSource.DataMember = "TABLO_DERS"
        Me.TABLO_DERSBindingSource.DataSource = Me.PeryodDataSet
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "SAAT_ADI"
        Me.DataGridViewTextBoxColumn1.HeaderText = "SAAT_ADI"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'CARSAF_SAATBindingSource
        '
        Me.CARSAF_SAATBindingSource.DataMember = "CARSAF_SAAT"
        Me.CARSAF_SAATBindingSource.DataSource = Me.PeryodDataSet
        '
        'CARSAF_SAATTableAdapter
        '
        Me.CARSAF_SAATTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CARSAF_SAATTableAdapter = Me.CARSAF_SAATTableAdapter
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
        'TABLO_DERSTableAdapter
        '
        Me.TABLO_DERSTableAdapter.ClearBeforeFill = True
        '
        'TABLO_OGRETMENTableAdapter
        '
        Me.TABLO_OGRETMENTableAdapter.ClearBeforeFill = True
        '
        'TABLO_SINIFTableAdapter
        '
        Me.TABLO_SINIFTableAdapter.ClearBeforeFill = True
        '
        'TABLO_SAATTableAdapter
        '
        Me.TABLO_SAATTableAdapter.ClearBeforeFill = True
        '
        'RSODTableAdapter
        '
        Me.RSODTableAdapter.ClearBeforeFill = True
        '
        'TABLO_SODTableAdapter
        '
        Me.TABLO_SODTableAdapter.ClearBeforeFill = True
        '
        'TABLO_ATAMATableAdapter
        '
        Me.TABLO_ATAMATableAdapter.ClearBeforeFill = True
        '
        'PeryodDataSet1
        '
        Me.PeryodDataSet1.DataSetName = "peryodDataSet1"
        Me.PeryodDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TABLO_SODBindingSource1
        '
        Me.TABLO_SODBindingSource1.DataMember = "TABLO_SOD"
        Me.TABLO_SODBindingSource1.DataSource = Me.PeryodDataSet1
        '
        'TABLO_SODTableAdapter1
        '
        Me.TABLO_SODTableAdapter1.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.CARSAF_SAATTableAdapter = Me.CARSAF_SAATTableAdapter1
        Me.TableAdapterManager1.GUN_OGRETMENTableAdapter = Nothing
        Me.TableAdapterManager1.GUN_SINIFTableAdapter = Nothing
        Me.TableAdapterManager1.MSysCompactErrorTableAdapter = Nothing
        Me.TableAdapterManager1.OGRETMEN_CARSAFTableAdapter = Nothing
        Me.TableAdapterManager1.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter = Nothing
        Me.TableAdapterManager1.RSODTableAdapter = Me.RSODTableAdapter1
        Me.TableAdapterManager1.SINIF_CARSAFTableAdapter = Nothing
        Me.TableAdapterManager1.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter = Nothing
        Me.TableAdapterManager1.TABLO_ATAMATableAdapter = Me.TABLO_ATAMATableAdapter1
        Me.TableAdapterManager1.TABLO_DERS_SAATI_KISITLAMATableAdapter = Nothing
        Me.TableAdapterManager1.TABLO_DERS_VS_DERS_KISITLAMATableAdapter = Nothing
        Me.TableAdapterManager1.TABLO_DERSTableAdapter = Me.TABLO_DERSTableAdapter1
        Me.TableAdapterManager1.TABLO_GUNTableAdapter = Nothing
        Me.TableAdapterManager1.TABLO_OGRETMEN_UNVANTableAdapter = Nothing
        Me.TableAdapterManager1.TABLO_OGRETMENTableAdapter = Me.TABLO_OGRETMENTableAdapter1
        Me.TableAdapterManager1.TABLO_SAATTableAdapter = Me.TABLO_SAATTableAdapter1
        Me.TableAdapterManager1.TABLO_SINIF_GIRIS_CIKISTableAdapter = Nothing
        Me.TableAdapterManager1.TABLO_SINIF_KADROTableAdapter = Nothing
        Me.TableAdapterManager1.TABLO_SINIFTableAdapter = Me.TABLO_SINIFTableAdapter1
        Me.TableAdapterManager1.TABLO_SODTableAdapter = Me.TABLO_SODTableAdapter1
        Me.TableAdapterManager1.UpdateOrder = ValbeZa.peryodDataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'TABLO_SODDataGridView1
        '
        Me.TABLO_SODDataGridView1.AllowUserToAddRows = False
        Me.TABLO_SODDataGridView1.AutoGenerateColumns = False
        Me.TABLO_SODDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SODDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72, Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82})
        Me.TABLO_SODDataGridView1.DataSource = Me.TABLO_SODBindingSource1
        Me.TABLO_SODDataGridView1.Location = New System.Drawing.Point(19, 296)
        Me.TABLO_SODDataGridView1.Name = "TABLO_SODDataGridView1"
        Me.TABLO_SODDataGridView1.Size = New System.Drawing.Size(110, 79)
        Me.TABLO_SODDataGridView1.TabIndex = 441
        '
        'DataGridViewTextBoxColumn67
        '
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn67.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        '
        'DataGridViewTextBoxColumn68
        '
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "OGRETMEN_SAYISI"
        Me.DataGridViewTextBoxColumn68.HeaderText = "OGRETMEN_SAYISI"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        '
        'DataGridViewTextBoxColumn69
        '
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "SINIF_SAYISI"
        Me.DataGridViewTextBoxColumn69.HeaderText = "SINIF_SAYISI"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        '
        'DataGridViewTextBoxColumn70
        '
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "SINIF_ID_1"
        Me.DataGridViewTextBoxColumn70.HeaderText = "SINIF_ID_1"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        '
        'DataGridViewTextBoxColumn71
        '
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "SINIF_ID_2"
        Me.DataGridViewTextBoxColumn71.HeaderText = "SINIF_ID_2"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        '
        'DataGridViewTextBoxColumn72
        '
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "SINIF_ID_3"
        Me.DataGridViewTextBoxColumn72.HeaderText = "SINIF_ID_3"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        '
        'DataGridViewTextBoxColumn73
        '
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "SINIF_ID_4"
        Me.DataGridViewTextBoxColumn73.HeaderText = "SINIF_ID_4"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        '
        'DataGridViewTextBoxColumn74
        '
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "SINIF_ID_5"
        Me.DataGridViewTextBoxColumn74.HeaderText = "SINIF_ID_5"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        '
        'DataGridViewTextBoxColumn75
        '
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn75.HeaderText = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        '
        'DataGridViewTextBoxColumn76
        '
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "OGRETMEN_ID_1"
        Me.DataGridViewTextBoxColumn76.HeaderText = "OGRETMEN_ID_1"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        '
        'DataGridViewTextBoxColumn77
        '
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "OGRETMEN_ID_2"
        Me.DataGridViewTextBoxColumn77.HeaderText = "OGRETMEN_ID_2"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        '
        'DataGridViewTextBoxColumn78
        '
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "OGRETMEN_ID_3"
        Me.DataGridViewTextBoxColumn78.HeaderText = "OGRETMEN_ID_3"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        '
        'DataGridViewTextBoxColumn79
        '
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "OGRETMEN_ID_4"
        Me.DataGridViewTextBoxColumn79.HeaderText = "OGRETMEN_ID_4"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        '
        'DataGridViewTextBoxColumn80
        '
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "OGRETMEN_ID_5"
        Me.DataGridViewTextBoxColumn80.HeaderText = "OGRETMEN_ID_5"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        '
        'DataGridViewTextBoxColumn81
        '
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "DERS_ID"
        Me.DataGridViewTextBoxColumn81.HeaderText = "DERS_ID"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        '
        'DataGridViewTextBoxColumn82
        '
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn82.HeaderText = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        '
        'TABLO_ATAMABindingSource1
        '
        Me.TABLO_ATAMABindingSource1.DataMember = "TABLO_ATAMA"
        Me.TABLO_ATAMABindingSource1.DataSource = Me.PeryodDataSet1
        '
        'TABLO_ATAMATableAdapter1
        '
        Me.TABLO_ATAMATableAdapter1.ClearBeforeFill = True
        '
        'TABLO_ATAMADataGridView1
        '
        Me.TABLO_ATAMADataGridView1.AllowUserToAddRows = False
        Me.TABLO_ATAMADataGridView1.AutoGenerateColumns = False
        Me.TABLO_ATAMADataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_ATAMADataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewCheckBoxColumn7, Me.DataGridViewCheckBoxColumn8})
        Me.TABLO_ATAMADataGridView1.DataSource = Me.TABLO_ATAMABindingSource1
        Me.TABLO_ATAMADataGridView1.Location = New System.Drawing.Point(135, 296)
        Me.TABLO_ATAMADataGridView1.Name = "TABLO_ATAMADataGridView1"
        Me.TABLO_ATAMADataGridView1.Size = New System.Drawing.Size(78, 79)
        Me.TABLO_ATAMADataGridView1.TabIndex = 441
        '
        'DataGridViewTextBoxColumn83
        '
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn83.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        '
        'DataGridViewTextBoxColumn84
        '
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "SOD_ID"
        Me.DataGridViewTextBoxColumn84.HeaderText = "SOD_ID"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        '
        'DataGridViewTextBoxColumn85
        '
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn85.HeaderText = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        '
        'DataGridViewTextBoxColumn86
        '
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "SURE"
        Me.DataGridViewTextBoxColumn86.HeaderText = "SURE"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        '
        'DataGridViewTextBoxColumn87
        '
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "GUN_ID"
        Me.DataGridViewTextBoxColumn87.HeaderText = "GUN_ID"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        '
        'DataGridViewTextBoxColumn88
        '
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "SAAT_ID"
        Me.DataGridViewTextBoxColumn88.HeaderText = "SAAT_ID"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        '
        'DataGridViewCheckBoxColumn7
        '
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "YERLESTIMI"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "YERLESTIMI"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        '
        'DataGridViewCheckBoxColumn8
        '
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "CAKILDIMI"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "CAKILDIMI"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        '
        'CARSAF_SAATBindingSource1
        '
        Me.CARSAF_SAATBindingSource1.DataMember = "CARSAF_SAAT"
        Me.CARSAF_SAATBindingSource1.DataSource = Me.PeryodDataSet1
        '
        'CARSAF_SAATTableAdapter1
        '
        Me.CARSAF_SAATTableAdapter1.ClearBeforeFill = True
        '
        'CARSAF_SAATDataGridView1
        '
        Me.CARSAF_SAATDataGridView1.AllowUserToAddRows = False
        Me.CARSAF_SAATDataGridView1.AutoGenerateColumns = False
        Me.CARSAF_SAATDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CARSAF_SAATDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn89})
        Me.CARSAF_SAATDataGridView1.DataSource = Me.CARSAF_SAATBindingSource1
        Me.CARSAF_SAATDataGridView1.Location = New System.Drawing.Point(174, 489)
        Me.CARSAF_SAATDataGridView1.Name = "CARSAF_SAATDataGridView1"
        Me.CARSAF_SAATDataGridView1.Size = New System.Drawing.Size(43, 72)
        Me.CARSAF_SAATDataGridView1.TabIndex = 441
        '
        'DataGridViewTextBoxColumn89
        '
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "SAAT_ADI"
        Me.DataGridViewTextBoxColumn89.HeaderText = "SAAT_ADI"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        '
        'TABLO_SAATBindingSource1
        '
        Me.TABLO_SAATBindingSource1.DataMember = "TABLO_SAAT"
        Me.TABLO_SAATBindingSource1.DataSource = Me.PeryodDataSet1
        '
        'TABLO_SAATTableAdapter1
        '
        Me.TABLO_SAATTableAdapter1.ClearBeforeFill = True
        '
        'TABLO_SAATDataGridView1
        '
        Me.TABLO_SAATDataGridView1.AllowUserToAddRows = False
        Me.TABLO_SAATDataGridView1.AutoGenerateColumns = False
        Me.TABLO_SAATDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SAATDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewCheckBoxColumn9})
        Me.TABLO_SAATDataGridView1.DataSource = Me.TABLO_SAATBindingSource1
        Me.TABLO_SAATDataGridView1.Location = New System.Drawing.Point(101, 469)
        Me.TABLO_SAATDataGridView1.Name = "TABLO_SAATDataGridView1"
        Me.TABLO_SAATDataGridView1.Size = New System.Drawing.Size(55, 99)
        Me.TABLO_SAATDataGridView1.TabIndex = 441
        '
        'DataGridViewTextBoxColumn90
        '
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn90.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        '
        'DataGridViewTextBoxColumn91
        '
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "SAAT_ADI"
        Me.DataGridViewTextBoxColumn91.HeaderText = "SAAT_ADI"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        '
        'DataGridViewCheckBoxColumn9
        '
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "HAFTA_ICI"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "HAFTA_ICI"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        '
        'TABLO_DERSBindingSource1
        '
        Me.TABLO_DERSBindingSource1.DataMember = "TABLO_DERS"
        Me.TABLO_DERSBindingSource1.DataSource = Me.PeryodDataSet1
        '
        'TABLO_DERSTableAdapter1
        '
        Me.TABLO_DERSTableAdapter1.ClearBeforeFill = True
        '
        'TABLO_DERSDataGridView1
        '
        Me.TABLO_DERSDataGridView1.AllowUserToAddRows = False
        Me.TABLO_DERSDataGridView1.AutoGenerateColumns = False
        Me.TABLO_DERSDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_DERSDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewCheckBoxColumn10, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104})
        Me.TABLO_DERSDataGridView1.DataSource = Me.TABLO_DERSBindingSource1
        Me.TABLO_DERSDataGridView1.Location = New System.Drawing.Point(12, 481)
        Me.TABLO_DERSDataGridView1.Name = "TABLO_DERSDataGridView1"
        Me.TABLO_DERSDataGridView1.Size = New System.Drawing.Size(79, 87)
        Me.TABLO_DERSDataGridView1.TabIndex = 441
        '
        'DataGridViewTextBoxColumn92
        '
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn92.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        '
        'DataGridViewTextBoxColumn93
        '
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "DERS_ADI"
        Me.DataGridViewTextBoxColumn93.HeaderText = "DERS_ADI"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        '
        'DataGridViewTextBoxColumn94
        '
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "DERS_KISA_ADI"
        Me.DataGridViewTextBoxColumn94.HeaderText = "DERS_KISA_ADI"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        '
        'DataGridViewTextBoxColumn95
        '
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "HDS"
        Me.DataGridViewTextBoxColumn95.HeaderText = "HDS"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        '
        'DataGridViewTextBoxColumn96
        '
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "DAGILIM_1"
        Me.DataGridViewTextBoxColumn96.HeaderText = "DAGILIM_1"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        '
        'DataGridViewTextBoxColumn97
        '
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "DAGILIM_2"
        Me.DataGridViewTextBoxColumn97.HeaderText = "DAGILIM_2"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        '
        'DataGridViewTextBoxColumn98
        '
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "DAGILIM_3"
        Me.DataGridViewTextBoxColumn98.HeaderText = "DAGILIM_3"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        '
        'DataGridViewTextBoxColumn99
        '
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "DAGILIM_4"
        Me.DataGridViewTextBoxColumn99.HeaderText = "DAGILIM_4"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        '
        'DataGridViewTextBoxColumn100
        '
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "DAGILIM_5"
        Me.DataGridViewTextBoxColumn100.HeaderText = "DAGILIM_5"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        '
        'DataGridViewTextBoxColumn101
        '
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "DAGILIM_6"
        Me.DataGridViewTextBoxColumn101.HeaderText = "DAGILIM_6"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        '
        'DataGridViewTextBoxColumn102
        '
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "DAGILIM_7"
        Me.DataGridViewTextBoxColumn102.HeaderText = "DAGILIM_7"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        '
        'DataGridViewCheckBoxColumn10
        '
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "BOLUNEBILIR"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "BOLUNEBILIR"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        '
        'DataGridViewCheckBoxColumn11
        '
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "BIRLESEBILIR"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "BIRLESEBILIR"
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        '
        'DataGridViewTextBoxColumn103
        '
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "DERS_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn103.HeaderText = "DERS_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        '
        'DataGridViewTextBoxColumn104
        '
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "RENK"
        Me.DataGridViewTextBoxColumn104.HeaderText = "RENK"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        '
        'TABLO_OGRETMENBindingSource1
        '
        Me.TABLO_OGRETMENBindingSource1.DataMember = "TABLO_OGRETMEN"
        Me.TABLO_OGRETMENBindingSource1.DataSource = Me.PeryodDataSet1
        '
        'TABLO_OGRETMENTableAdapter1
        '
        Me.TABLO_OGRETMENTableAdapter1.ClearBeforeFill = True
        '
        'TABLO_OGRETMENDataGridView1
        '
        Me.TABLO_OGRETMENDataGridView1.AllowUserToAddRows = False
        Me.TABLO_OGRETMENDataGridView1.AutoGenerateColumns = False
        Me.TABLO_OGRETMENDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_OGRETMENDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108, Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120})
        Me.TABLO_OGRETMENDataGridView1.DataSource = Me.TABLO_OGRETMENBindingSource1
        Me.TABLO_OGRETMENDataGridView1.Location = New System.Drawing.Point(162, 381)
        Me.TABLO_OGRETMENDataGridView1.Name = "TABLO_OGRETMENDataGridView1"
        Me.TABLO_OGRETMENDataGridView1.Size = New System.Drawing.Size(74, 82)
        Me.TABLO_OGRETMENDataGridView1.TabIndex = 441
        '
        'DataGridViewTextBoxColumn105
        '
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn105.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        '
        'DataGridViewTextBoxColumn106
        '
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "ADI"
        Me.DataGridViewTextBoxColumn106.HeaderText = "ADI"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        '
        'DataGridViewTextBoxColumn107
        '
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "KODU"
        Me.DataGridViewTextBoxColumn107.HeaderText = "KODU"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        '
        'DataGridViewTextBoxColumn108
        '
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "BRANSI"
        Me.DataGridViewTextBoxColumn108.HeaderText = "BRANSI"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        '
        'DataGridViewTextBoxColumn109
        '
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "UNVAN_ID"
        Me.DataGridViewTextBoxColumn109.HeaderText = "UNVAN_ID"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        '
        'DataGridViewTextBoxColumn110
        '
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "NOBET_GUN_ID"
        Me.DataGridViewTextBoxColumn110.HeaderText = "NOBET_GUN_ID"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        '
        'DataGridViewTextBoxColumn111
        '
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "SAGP"
        Me.DataGridViewTextBoxColumn111.HeaderText = "SAGP"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        '
        'DataGridViewTextBoxColumn112
        '
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "MAX_SAAT_ADEDI"
        Me.DataGridViewTextBoxColumn112.HeaderText = "MAX_SAAT_ADEDI"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        '
        'DataGridViewTextBoxColumn113
        '
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "MAX_KARNIYARIK_ADEDI"
        Me.DataGridViewTextBoxColumn113.HeaderText = "MAX_KARNIYARIK_ADEDI"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        '
        'DataGridViewTextBoxColumn114
        '
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "KAPALI_SAAT_TABLOSU_1"
        Me.DataGridViewTextBoxColumn114.HeaderText = "KAPALI_SAAT_TABLOSU_1"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        '
        'DataGridViewTextBoxColumn115
        '
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "KAPALI_SAAT_TABLOSU_2"
        Me.DataGridViewTextBoxColumn115.HeaderText = "KAPALI_SAAT_TABLOSU_2"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        '
        'DataGridViewTextBoxColumn116
        '
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "KAPALI_SAAT_TABLOSU_3"
        Me.DataGridViewTextBoxColumn116.HeaderText = "KAPALI_SAAT_TABLOSU_3"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        '
        'DataGridViewTextBoxColumn117
        '
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "KAPALI_SAAT_TABLOSU_4"
        Me.DataGridViewTextBoxColumn117.HeaderText = "KAPALI_SAAT_TABLOSU_4"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        '
        'DataGridViewTextBoxColumn118
        '
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "KAPALI_SAAT_TABLOSU_5"
        Me.DataGridViewTextBoxColumn118.HeaderText = "KAPALI_SAAT_TABLOSU_5"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        '
        'DataGridViewTextBoxColumn119
        '
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "KAPALI_SAAT_TABLOSU_6"
        Me.DataGridViewTextBoxColumn119.HeaderText = "KAPALI_SAAT_TABLOSU_6"
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        '
        'DataGridViewTextBoxColumn120
        '
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "NOBET_YERI"
        Me.DataGridViewTextBoxColumn120.HeaderText = "NOBET_YERI"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        '
        'TABLO_SINIFBindingSource1
        '
        Me.TABLO_SINIFBindingSource1.DataMember = "TABLO_SINIF"
        Me.TABLO_SINIFBindingSource1.DataSource = Me.PeryodDataSet1
        '
        'TABLO_SINIFTableAdapter1
        '
        Me.TABLO_SINIFTableAdapter1.ClearBeforeFill = True
        '
        'TABLO_SINIFDataGridView1
        '
        Me.TABLO_SINIFDataGridView1.AllowUserToAddRows = False
        Me.TABLO_SINIFDataGridView1.AutoGenerateColumns = False
        Me.TABLO_SINIFDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SINIFDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124, Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.DataGridViewCheckBoxColumn12, Me.DataGridViewTextBoxColumn127})
        Me.TABLO_SINIFDataGridView1.DataSource = Me.TABLO_SINIFBindingSource1
        Me.TABLO_SINIFDataGridView1.Location = New System.Drawing.Point(97, 381)
        Me.TABLO_SINIFDataGridView1.Name = "TABLO_SINIFDataGridView1"
        Me.TABLO_SINIFDataGridView1.Size = New System.Drawing.Size(59, 86)
        Me.TABLO_SINIFDataGridView1.TabIndex = 441
        '
        'DataGridViewTextBoxColumn121
        '
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn121.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        '
        'DataGridViewTextBoxColumn122
        '
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "SINIF_ADI"
        Me.DataGridViewTextBoxColumn122.HeaderText = "SINIF_ADI"
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        '
        'DataGridViewTextBoxColumn123
        '
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "SUBE_ID"
        Me.DataGridViewTextBoxColumn123.HeaderText = "SUBE_ID"
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        '
        'DataGridViewTextBoxColumn124
        '
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "ALAN_ID"
        Me.DataGridViewTextBoxColumn124.HeaderText = "ALAN_ID"
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        '
        'DataGridViewTextBoxColumn125
        '
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "KAPALI_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn125.HeaderText = "KAPALI_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        '
        'DataGridViewTextBoxColumn126
        '
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "SINIF_TIP_ID"
        Me.DataGridViewTextBoxColumn126.HeaderText = "SINIF_TIP_ID"
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        '
        'DataGridViewCheckBoxColumn12
        '
        Me.DataGridViewCheckBoxColumn12.DataPropertyName = "YEMEK_UYGULANIYOR"
        Me.DataGridViewCheckBoxColumn12.HeaderText = "YEMEK_UYGULANIYOR"
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        '
        'DataGridViewTextBoxColumn127
        '
        Me.DataGridViewTextBoxColumn127.DataPropertyName = "YEMEK_SAATI"
        Me.DataGridViewTextBoxColumn127.HeaderText = "YEMEK_SAATI"
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        '
        'RSODBindingSource1
        '
        Me.RSODBindingSource1.DataMember = "RSOD"
        Me.RSODBindingSource1.DataSource = Me.PeryodDataSet1
        '
        'RSODTableAdapter1
        '
        Me.RSODTableAdapter1.ClearBeforeFill = True
        '
        'RSODDataGridView1
        '
        Me.RSODDataGridView1.AllowUserToAddRows = False
        Me.RSODDataGridView1.AutoGenerateColumns = False
        Me.RSODDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RSODDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.DataGridViewTextBoxColumn130, Me.DataGridViewTextBoxColumn131})
        Me.RSODDataGridView1.DataSource = Me.RSODBindingSource1
        Me.RSODDataGridView1.Location = New System.Drawing.Point(14, 381)
        Me.RSODDataGridView1.Name = "RSODDataGridView1"
        Me.RSODDataGridView1.Size = New System.Drawing.Size(77, 94)
        Me.RSODDataGridView1.TabIndex = 441
        '
        'DataGridViewTextBoxColumn128
        '
        Me.DataGridViewTextBoxColumn128.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn128.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        '
        'DataGridViewTextBoxColumn129
        '
        Me.DataGridViewTextBoxColumn129.DataPropertyName = "SINIF_ID"
        Me.DataGridViewTextBoxColumn129.HeaderText = "SINIF_ID"
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        '
        'DataGridViewTextBoxColumn130
        '
        Me.DataGridViewTextBoxColumn130.DataPropertyName = "DERS_ID"
        Me.DataGridViewTextBoxColumn130.HeaderText = "DERS_ID"
        Me.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        '
        'DataGridViewTextBoxColumn131
        '
        Me.DataGridViewTextBoxColumn131.DataPropertyName = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn131.HeaderText = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        '
        'verbak
        '
        Me.verbak.AutoSize = True
        Me.verbak.Location = New System.Drawing.Point(688, 481)
        Me.verbak.Name = "verbak"
        Me.verbak.Size = New System.Drawing.Size(39, 13)
        Me.verbak.TabIndex = 442
        Me.verbak.Text = "Y"
        '
        'Form37
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(534, 268)
        Me.Controls.Add(Me.verbak)
        Me.Controls.Add(Me.RSODDataGridView1)
        Me.Controls.Add(Me.TABLO_SINIFDataGridView1)
        Me.Controls.Add(Me.TABLO_OGRETMENDataGridView1)
        Me.Controls.Add(Me.TABLO_DERSDataGridView1)
        Me.Controls.Add(Me.TABLO_SAATDataGridView1)
        Me.Controls.Add(Me.CARSAF_SAATDataGridView1)
        Me.Controls.Add(Me.TABLO_ATAMADataGridView1)
        Me.Controls.Add(Me.TABLO_SODDataGridView1)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TABLO_ATAMADataGridView)
        Me.Controls.Add(Me.TABLO_SODDataGridView)
        Me.Controls.Add(Me.card_dgv)
        Me.Controls.Add(Me.lessons_dgv)
        Me.Controls.Add(Me.RSODDataGridView)
        Me.Controls.Add(Me.TABLO_SAATDataGridView)
        Me.Controls.Add(Me.TABLO_SINIFDataGridView)
        Me.Controls.Add(Me.TABLO_OGRETMENDataGridView)
        Me.Controls.Add(Me.TABLO_DERSDataGridView)
        Me.Controls.Add(Me.CARSAF_SAATDataGridView)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TextBox2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form37"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DISA AKTARMA ISLEMI"
        CType(Me.CARSAF_SAATDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_OGRETMENDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIFDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SAATDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RSODDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lessons_dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.card_dgv, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SODDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_ATAMADataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_ATAMABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SODBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RSODBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SAATBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_OGRETMENBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CARSAF_SAATBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeryodDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SODBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SODDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_ATAMABindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_ATAMADataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CARSAF_SAATBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CARSAF_SAATDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SAATBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SAATDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERSBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERSDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_OGRETMENBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_OGRETMENDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIFBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIFDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RSODBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RSODDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TABLO_ATAMABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn45 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn46 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn47 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn48 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn49 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn50 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn51 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn52 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn53 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn54 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn55 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLO_SODBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapterManager1 As ValbeZa.peryodDataSet1TableAdapters.TableAdapterManager
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLO_ATAMABindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn8 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents CARSAF_SAATBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents CARSAF_SAATTableAdapter1 As ValbeZa.peryodDataSet1TableAdapters.CARSAF_SAATTableAdapter
    Friend WithEvents CARSAF_SAATDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn89 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLO_SAATBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TABLO_DERSBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_DERSDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn92 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn11 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn104 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLO_OGRETMENBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_OGRETMENDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn105 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn109 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn110 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn111 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn112 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn113 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn114 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn115 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn116 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn117 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn118 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn119 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn120 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLO_SINIFBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_SINIFDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn121 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn122 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn123 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn124 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn125 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn126 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn12 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn127 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RSODBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents RSODTableAdapter1 As ValbeZa.peryodDataSet1TableAdapters.RSODTableAdapter
    Friend WithEvents RSODDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn128 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn129 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn130 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn131 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
