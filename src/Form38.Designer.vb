<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form38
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.OpenFD2 = New System.Windows.Forms.OpenFileDialog()
        Me.VeriyoluTextBox = New System.Windows.Forms.TextBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ExcelBekle = New System.Windows.Forms.Label()
        Me.TABLO_SAATDataGridView = New System.Windows.Forms.DataGridView()
        Me.TABLO_DERSDataGridView = New System.Windows.Forms.DataGridView()
        Me.TABLO_OGRETMENDataGridView = New System.Windows.Forms.DataGridView()
        Me.TABLO_SINIFDataGridView = New System.Windows.Forms.DataGridView()
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView = New System.Windows.Forms.DataGridView()
        Me.RSODDataGridView = New System.Windows.Forms.DataGridView()
        Me.TABLO_ATAMADataGridView = New System.Windows.Forms.DataGridView()
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView = New System.Windows.Forms.DataGridView()
        Me.TABLO_SODDataGridView = New System.Windows.Forms.DataGridView()
        Me.AsistanDataSet = New ValbeZa.AsistanDataSet()
        Me.KurumBilgiBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.KurumBilgiTableAdapter = New ValbeZa.AsistanDataSetTableAdapters.KurumBilgiTableAdapter()
        Me.TableAdapterManager1 = New ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager()
        Me.KurumBilgiDataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn66 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn67 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn68 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn69 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn70 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn71 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn72 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.verbak = New System.Windows.Forms.Label()
        Me.TABLO_SAATDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TABLO_DERSDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TABLO_OGRETMENDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TABLO_SINIFDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TABLO_ATAMADataGridView1 = New System.Windows.Forms.DataGridView()
        Me.RSODDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView1 = New System.Windows.Forms.DataGridView()
        Me.TABLO_SODDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn83 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn84 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn85 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn86 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn87 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn88 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn89 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn90 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn91 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn92 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn93 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn94 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn95 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn96 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn97 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn98 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn99 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_SODBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PeryodDataSet = New ValbeZa.peryodDataSet()
        Me.DataGridViewTextBoxColumn79 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn80 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn81 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn82 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn60 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn61 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn62 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn63 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn64 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn65 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn5 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn6 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TABLO_ATAMABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn56 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn57 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn58 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn59 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RSODBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn39 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn40 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn41 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn42 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn43 = New System.Windows.Forms.DataGridViewTextBoxColumn()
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
        Me.TABLO_SINIF_GIRIS_CIKISBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn33 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn34 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn35 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn36 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn37 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn4 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn38 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_SINIFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_OGRETMENBindingSource = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn2 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn3 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_DERSBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TABLO_SAATBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_SAATTableAdapter = New ValbeZa.peryodDataSetTableAdapters.TABLO_SAATTableAdapter()
        Me.TableAdapterManager = New ValbeZa.peryodDataSetTableAdapters.TableAdapterManager()
        Me.TABLO_DERSTableAdapter = New ValbeZa.peryodDataSetTableAdapters.TABLO_DERSTableAdapter()
        Me.TABLO_OGRETMENTableAdapter = New ValbeZa.peryodDataSetTableAdapters.TABLO_OGRETMENTableAdapter()
        Me.TABLO_SINIFTableAdapter = New ValbeZa.peryodDataSetTableAdapters.TABLO_SINIFTableAdapter()
        Me.TABLO_SINIF_GIRIS_CIKISTableAdapter = New ValbeZa.peryodDataSetTableAdapters.TABLO_SINIF_GIRIS_CIKISTableAdapter()
        Me.GUN_OGRETMENBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GUN_OGRETMENTableAdapter = New ValbeZa.peryodDataSetTableAdapters.GUN_OGRETMENTableAdapter()
        Me.GUN_SINIFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GUN_SINIFTableAdapter = New ValbeZa.peryodDataSetTableAdapters.GUN_SINIFTableAdapter()
        Me.OGRETMEN_CARSAFBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OGRETMEN_CARSAFTableAdapter = New ValbeZa.peryodDataSetTableAdapters.OGRETMEN_CARSAFTableAdapter()
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter = New ValbeZa.peryodDataSetTableAdapters.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter()
        Me.RSODTableAdapter = New ValbeZa.peryodDataSetTableAdapters.RSODTableAdapter()
        Me.TABLO_ATAMATableAdapter = New ValbeZa.peryodDataSetTableAdapters.TABLO_ATAMATableAdapter()
        Me.TABLO_DERS_VS_DERS_KISITLAMATableAdapter = New ValbeZa.peryodDataSetTableAdapters.TABLO_DERS_VS_DERS_KISITLAMATableAdapter()
        Me.TABLO_SODTableAdapter = New ValbeZa.peryodDataSetTableAdapters.TABLO_SODTableAdapter()
        Me.DataGridViewTextBoxColumn163 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn164 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn165 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn166 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn167 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn168 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn169 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn170 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn171 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn172 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn173 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn174 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn175 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn176 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn177 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn178 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_SODBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.PeryodDataSet1 = New ValbeZa.peryodDataSet1()
        Me.DataGridViewTextBoxColumn159 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn160 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn161 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn162 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn155 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn156 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn157 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn158 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RSODBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn149 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn150 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn151 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn152 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn153 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn154 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn11 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn12 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TABLO_ATAMABindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn132 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn133 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn134 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn135 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn136 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn137 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn138 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn139 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn140 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn141 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn142 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn143 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn144 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn145 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn146 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn147 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn148 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_SINIF_GIRIS_CIKISBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn125 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn126 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn127 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn128 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn129 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn130 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn10 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn131 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_SINIFBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.DataGridViewTextBoxColumn121 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn122 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn123 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn124 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_OGRETMENBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn75 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn76 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn77 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn78 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn100 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn101 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn102 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn103 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn104 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn105 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn106 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn8 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewCheckBoxColumn9 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.DataGridViewTextBoxColumn107 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn108 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TABLO_DERSBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataGridViewTextBoxColumn73 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn74 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewCheckBoxColumn7 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.TABLO_SAATBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TABLO_SAATTableAdapter1 = New ValbeZa.peryodDataSet1TableAdapters.TABLO_SAATTableAdapter()
        Me.TableAdapterManager2 = New ValbeZa.peryodDataSet1TableAdapters.TableAdapterManager()
        Me.RSODTableAdapter1 = New ValbeZa.peryodDataSet1TableAdapters.RSODTableAdapter()
        Me.TABLO_ATAMATableAdapter1 = New ValbeZa.peryodDataSet1TableAdapters.TABLO_ATAMATableAdapter()
        Me.TABLO_DERS_VS_DERS_KISITLAMATableAdapter1 = New ValbeZa.peryodDataSet1TableAdapters.TABLO_DERS_VS_DERS_KISITLAMATableAdapter()
        Me.TABLO_DERSTableAdapter1 = New ValbeZa.peryodDataSet1TableAdapters.TABLO_DERSTableAdapter()
        Me.TABLO_OGRETMENTableAdapter1 = New ValbeZa.peryodDataSet1TableAdapters.TABLO_OGRETMENTableAdapter()
        Me.TABLO_SINIF_GIRIS_CIKISTableAdapter1 = New ValbeZa.peryodDataSet1TableAdapters.TABLO_SINIF_GIRIS_CIKISTableAdapter()
        Me.TABLO_SINIFTableAdapter1 = New ValbeZa.peryodDataSet1TableAdapters.TABLO_SINIFTableAdapter()
        Me.TABLO_SODTableAdapter1 = New ValbeZa.peryodDataSet1TableAdapters.TABLO_SODTableAdapter()
        CType(Me.TABLO_SAATDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERSDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_OGRETMENDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIFDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIF_GIRIS_CIKISDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RSODDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_ATAMADataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SODDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurumBilgiBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KurumBilgiDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SAATDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERSDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_OGRETMENDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIFDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIF_GIRIS_CIKISDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_ATAMADataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RSODDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SODDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SODBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_ATAMABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RSODBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIF_GIRIS_CIKISBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_OGRETMENBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERSBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SAATBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GUN_OGRETMENBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GUN_SINIFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OGRETMEN_CARSAFBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SODBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeryodDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RSODBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_ATAMABindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIF_GIRIS_CIKISBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SINIFBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_OGRETMENBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_DERSBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TABLO_SAATBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        'OpenFD2
        Me.OpenFD2.FileName = "OpenFileDialog1"
        'VeriyoluTextBox
        Me.VeriyoluTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.VeriyoluTextBox.Location = New System.Drawing.Point(26, 47)
        Me.VeriyoluTextBox.MaxLength = 255
        Me.VeriyoluTextBox.Name = "VeriyoluTextBox"
        Me.VeriyoluTextBox.Size = New System.Drawing.Size(227, 20)
        Me.VeriyoluTextBox.TabIndex = 219
        'Button3
        Me.Button3.Image = My.Resources.Resources.gozat
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(259, 44)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 24)
        Me.Button3.TabIndex = 218
        Me.Button3.Text = "       Gozat"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.UseVisualStyleBackColor = True
        'Button2
        Me.Button2.Image = My.Resources.Resources.kaydetkucuk
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(131, 116)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(99, 24)
        Me.Button2.TabIndex = 220
        Me.Button2.Text = "       KAYDET"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.UseVisualStyleBackColor = True
        'ExcelBekle
        Me.ExcelBekle.BackColor = System.Drawing.Color.Transparent
        Me.ExcelBekle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExcelBekle.Image = My.Resources.Resources.ara_sayfa_fon
        Me.ExcelBekle.Location = New System.Drawing.Point(54, 54)
        Me.ExcelBekle.Name = "ExcelBekle"
        Me.ExcelBekle.Size = New System.Drawing.Size(252, 76)
        Me.ExcelBekle.TabIndex = 442
        Me.ExcelBekle.Text = "ISLEM YAPILIYOR" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LUTFEN BEKLEYINIZ..."
        Me.ExcelBekle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'TABLO_SAATDataGridView
        Me.TABLO_SAATDataGridView.AllowUserToAddRows = False
        Me.TABLO_SAATDataGridView.AutoGenerateColumns = False
        Me.TABLO_SAATDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SAATDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewCheckBoxColumn1})
        Me.TABLO_SAATDataGridView.DataSource = Me.TABLO_SAATBindingSource
        Me.TABLO_SAATDataGridView.Location = New System.Drawing.Point(1053, -1)
        Me.TABLO_SAATDataGridView.Name = "TABLO_SAATDataGridView"
        Me.TABLO_SAATDataGridView.Size = New System.Drawing.Size(60, 75)
        Me.TABLO_SAATDataGridView.TabIndex = 444
        'TABLO_DERSDataGridView
        Me.TABLO_DERSDataGridView.AllowUserToAddRows = False
        Me.TABLO_DERSDataGridView.AutoGenerateColumns = False
        Me.TABLO_DERSDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_DERSDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12, Me.DataGridViewTextBoxColumn13, Me.DataGridViewCheckBoxColumn2, Me.DataGridViewCheckBoxColumn3, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15})
        Me.TABLO_DERSDataGridView.DataSource = Me.TABLO_DERSBindingSource
        Me.TABLO_DERSDataGridView.Location = New System.Drawing.Point(965, -1)
        Me.TABLO_DERSDataGridView.Name = "TABLO_DERSDataGridView"
        Me.TABLO_DERSDataGridView.Size = New System.Drawing.Size(91, 49)
        Me.TABLO_DERSDataGridView.TabIndex = 444
        'TABLO_OGRETMENDataGridView
        Me.TABLO_OGRETMENDataGridView.AllowUserToAddRows = False
        Me.TABLO_OGRETMENDataGridView.AutoGenerateColumns = False
        Me.TABLO_OGRETMENDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_OGRETMENDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20, Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25, Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31})
        Me.TABLO_OGRETMENDataGridView.DataSource = Me.TABLO_OGRETMENBindingSource
        Me.TABLO_OGRETMENDataGridView.Location = New System.Drawing.Point(1071, 80)
        Me.TABLO_OGRETMENDataGridView.Name = "TABLO_OGRETMENDataGridView"
        Me.TABLO_OGRETMENDataGridView.Size = New System.Drawing.Size(42, 76)
        Me.TABLO_OGRETMENDataGridView.TabIndex = 444
        'TABLO_SINIFDataGridView
        Me.TABLO_SINIFDataGridView.AllowUserToAddRows = False
        Me.TABLO_SINIFDataGridView.AutoGenerateColumns = False
        Me.TABLO_SINIFDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SINIFDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.DataGridViewTextBoxColumn35, Me.DataGridViewTextBoxColumn36, Me.DataGridViewTextBoxColumn37, Me.DataGridViewCheckBoxColumn4, Me.DataGridViewTextBoxColumn38})
        Me.TABLO_SINIFDataGridView.DataSource = Me.TABLO_SINIFBindingSource
        Me.TABLO_SINIFDataGridView.Location = New System.Drawing.Point(737, 65)
        Me.TABLO_SINIFDataGridView.Name = "TABLO_SINIFDataGridView"
        Me.TABLO_SINIFDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.TABLO_SINIFDataGridView.TabIndex = 444
        'TABLO_SINIF_GIRIS_CIKISDataGridView
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView.AllowUserToAddRows = False
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView.AutoGenerateColumns = False
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn39, Me.DataGridViewTextBoxColumn40, Me.DataGridViewTextBoxColumn41, Me.DataGridViewTextBoxColumn42, Me.DataGridViewTextBoxColumn43, Me.DataGridViewTextBoxColumn44, Me.DataGridViewTextBoxColumn45, Me.DataGridViewTextBoxColumn46, Me.DataGridViewTextBoxColumn47, Me.DataGridViewTextBoxColumn48, Me.DataGridViewTextBoxColumn49, Me.DataGridViewTextBoxColumn50, Me.DataGridViewTextBoxColumn51, Me.DataGridViewTextBoxColumn52, Me.DataGridViewTextBoxColumn53, Me.DataGridViewTextBoxColumn54, Me.DataGridViewTextBoxColumn55})
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView.DataSource = Me.TABLO_SINIF_GIRIS_CIKISBindingSource
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView.Location = New System.Drawing.Point(804, 243)
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView.Name = "TABLO_SINIF_GIRIS_CIKISDataGridView"
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView.Size = New System.Drawing.Size(300, 220)
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView.TabIndex = 444
        'RSODDataGridView
        Me.RSODDataGridView.AllowUserToAddRows = False
        Me.RSODDataGridView.AutoGenerateColumns = False
        Me.RSODDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RSODDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn56, Me.DataGridViewTextBoxColumn57, Me.DataGridViewTextBoxColumn58, Me.DataGridViewTextBoxColumn59})
        Me.RSODDataGridView.DataSource = Me.RSODBindingSource
        Me.RSODDataGridView.Location = New System.Drawing.Point(593, 62)
        Me.RSODDataGridView.Name = "RSODDataGridView"
        Me.RSODDataGridView.Size = New System.Drawing.Size(58, 57)
        Me.RSODDataGridView.TabIndex = 444
        'TABLO_ATAMADataGridView
        Me.TABLO_ATAMADataGridView.AllowUserToAddRows = False
        Me.TABLO_ATAMADataGridView.AutoGenerateColumns = False
        Me.TABLO_ATAMADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_ATAMADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn60, Me.DataGridViewTextBoxColumn61, Me.DataGridViewTextBoxColumn62, Me.DataGridViewTextBoxColumn63, Me.DataGridViewTextBoxColumn64, Me.DataGridViewTextBoxColumn65, Me.DataGridViewCheckBoxColumn5, Me.DataGridViewCheckBoxColumn6})
        Me.TABLO_ATAMADataGridView.DataSource = Me.TABLO_ATAMABindingSource
        Me.TABLO_ATAMADataGridView.Location = New System.Drawing.Point(593, 125)
        Me.TABLO_ATAMADataGridView.Name = "TABLO_ATAMADataGridView"
        Me.TABLO_ATAMADataGridView.Size = New System.Drawing.Size(58, 39)
        Me.TABLO_ATAMADataGridView.TabIndex = 444
        'TABLO_DERS_VS_DERS_KISITLAMADataGridView
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView.AllowUserToAddRows = False
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView.AutoGenerateColumns = False
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn79, Me.DataGridViewTextBoxColumn80, Me.DataGridViewTextBoxColumn81, Me.DataGridViewTextBoxColumn82})
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView.DataSource = Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView.Location = New System.Drawing.Point(593, 170)
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView.Name = "TABLO_DERS_VS_DERS_KISITLAMADataGridView"
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView.Size = New System.Drawing.Size(51, 63)
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView.TabIndex = 444
        'TABLO_SODDataGridView
        Me.TABLO_SODDataGridView.AllowUserToAddRows = False
        Me.TABLO_SODDataGridView.AutoGenerateColumns = False
        Me.TABLO_SODDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SODDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn83, Me.DataGridViewTextBoxColumn84, Me.DataGridViewTextBoxColumn85, Me.DataGridViewTextBoxColumn86, Me.DataGridViewTextBoxColumn87, Me.DataGridViewTextBoxColumn88, Me.DataGridViewTextBoxColumn89, Me.DataGridViewTextBoxColumn90, Me.DataGridViewTextBoxColumn91, Me.DataGridViewTextBoxColumn92, Me.DataGridViewTextBoxColumn93, Me.DataGridViewTextBoxColumn94, Me.DataGridViewTextBoxColumn95, Me.DataGridViewTextBoxColumn96, Me.DataGridViewTextBoxColumn97, Me.DataGridViewTextBoxColumn98, Me.DataGridViewTextBoxColumn99})
        Me.TABLO_SODDataGridView.DataSource = Me.TABLO_SODBindingSource
        Me.TABLO_SODDataGridView.Location = New System.Drawing.Point(593, 239)
        Me.TABLO_SODDataGridView.Name = "TABLO_SODDataGridView"
        Me.TABLO_SODDataGridView.Size = New System.Drawing.Size(77, 91)
        Me.TABLO_SODDataGridView.TabIndex = 444
        'AsistanDataSet
        Me.AsistanDataSet.DataSetName = "AsistanDataSet"
        Me.AsistanDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'KurumBilgiBindingSource
        Me.KurumBilgiBindingSource.DataMember = "KurumBilgi"
        Me.KurumBilgiBindingSource.DataSource = Me.AsistanDataSet
        'KurumBilgiTableAdapter
        Me.KurumBilgiTableAdapter.ClearBeforeFill = True
        'TableAdapterManager1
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
        Me.TableAdapterManager1.Eslestirme_SinifTableAdapter = Nothing
        Me.TableAdapterManager1.kuluplerTableAdapter = Nothing
        Me.TableAdapterManager1.kurulum_bilgiTableAdapter = Nothing
        Me.TableAdapterManager1.KurumBilgiTableAdapter = Me.KurumBilgiTableAdapter
        Me.TableAdapterManager1.nobet_yerleriTableAdapter = Nothing
        Me.TableAdapterManager1.ogretmen_bilgiTableAdapter = Nothing
        Me.TableAdapterManager1.OgretmenMailBilgiTableAdapter = Nothing
        Me.TableAdapterManager1.siniflarTableAdapter = Nothing
        Me.TableAdapterManager1.UpdateOrder = ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        'KurumBilgiDataGridView
        Me.KurumBilgiDataGridView.AllowUserToAddRows = False
        Me.KurumBilgiDataGridView.AutoGenerateColumns = False
        Me.KurumBilgiDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.KurumBilgiDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn66, Me.DataGridViewTextBoxColumn67, Me.DataGridViewTextBoxColumn68, Me.DataGridViewTextBoxColumn69, Me.DataGridViewTextBoxColumn70, Me.DataGridViewTextBoxColumn71, Me.DataGridViewTextBoxColumn72})
        Me.KurumBilgiDataGridView.DataSource = Me.KurumBilgiBindingSource
        Me.KurumBilgiDataGridView.Location = New System.Drawing.Point(512, 269)
        Me.KurumBilgiDataGridView.Name = "KurumBilgiDataGridView"
        Me.KurumBilgiDataGridView.Size = New System.Drawing.Size(85, 100)
        Me.KurumBilgiDataGridView.TabIndex = 444
        'DataGridViewTextBoxColumn66
        Me.DataGridViewTextBoxColumn66.DataPropertyName = "KurumAdi"
        Me.DataGridViewTextBoxColumn66.HeaderText = "KurumAdi"
        Me.DataGridViewTextBoxColumn66.Name = "DataGridViewTextBoxColumn66"
        'DataGridViewTextBoxColumn67
        Me.DataGridViewTextBoxColumn67.DataPropertyName = "MailAdresi"
        Me.DataGridViewTextBoxColumn67.HeaderText = "MailAdresi"
        Me.DataGridViewTextBoxColumn67.Name = "DataGridViewTextBoxColumn67"
        'DataGridViewTextBoxColumn68
        Me.DataGridViewTextBoxColumn68.DataPropertyName = "MailSifre"
        Me.DataGridViewTextBoxColumn68.HeaderText = "MailSifre"
        Me.DataGridViewTextBoxColumn68.Name = "DataGridViewTextBoxColumn68"
        'DataGridViewTextBoxColumn69
        Me.DataGridViewTextBoxColumn69.DataPropertyName = "SMTPAdi"
        Me.DataGridViewTextBoxColumn69.HeaderText = "SMTPAdi"
        Me.DataGridViewTextBoxColumn69.Name = "DataGridViewTextBoxColumn69"
        'DataGridViewTextBoxColumn70
        Me.DataGridViewTextBoxColumn70.DataPropertyName = "vt_yolu"
        Me.DataGridViewTextBoxColumn70.HeaderText = "vt_yolu"
        Me.DataGridViewTextBoxColumn70.Name = "DataGridViewTextBoxColumn70"
        'DataGridViewTextBoxColumn71
        Me.DataGridViewTextBoxColumn71.DataPropertyName = "Ilcesi"
        Me.DataGridViewTextBoxColumn71.HeaderText = "Ilcesi"
        Me.DataGridViewTextBoxColumn71.Name = "DataGridViewTextBoxColumn71"
        'DataGridViewTextBoxColumn72
        Me.DataGridViewTextBoxColumn72.DataPropertyName = "Muduru"
        Me.DataGridViewTextBoxColumn72.HeaderText = "Muduru"
        Me.DataGridViewTextBoxColumn72.Name = "DataGridViewTextBoxColumn72"
        'verbak
        Me.verbak.AutoSize = True
        Me.verbak.Location = New System.Drawing.Point(423, 25)
        Me.verbak.Name = "verbak"
        Me.verbak.Size = New System.Drawing.Size(39, 13)
        Me.verbak.TabIndex = 445
        Me.verbak.Text = "Label1"
        'TABLO_SAATDataGridView1
        Me.TABLO_SAATDataGridView1.AllowUserToAddRows = False
        Me.TABLO_SAATDataGridView1.AutoGenerateColumns = False
        Me.TABLO_SAATDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SAATDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn73, Me.DataGridViewTextBoxColumn74, Me.DataGridViewCheckBoxColumn7})
        Me.TABLO_SAATDataGridView1.DataSource = Me.TABLO_SAATBindingSource1
        Me.TABLO_SAATDataGridView1.Location = New System.Drawing.Point(99, 271)
        Me.TABLO_SAATDataGridView1.Name = "TABLO_SAATDataGridView1"
        Me.TABLO_SAATDataGridView1.Size = New System.Drawing.Size(102, 69)
        Me.TABLO_SAATDataGridView1.TabIndex = 445
        'TABLO_DERSDataGridView1
        Me.TABLO_DERSDataGridView1.AllowUserToAddRows = False
        Me.TABLO_DERSDataGridView1.AutoGenerateColumns = False
        Me.TABLO_DERSDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_DERSDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn75, Me.DataGridViewTextBoxColumn76, Me.DataGridViewTextBoxColumn77, Me.DataGridViewTextBoxColumn78, Me.DataGridViewTextBoxColumn100, Me.DataGridViewTextBoxColumn101, Me.DataGridViewTextBoxColumn102, Me.DataGridViewTextBoxColumn103, Me.DataGridViewTextBoxColumn104, Me.DataGridViewTextBoxColumn105, Me.DataGridViewTextBoxColumn106, Me.DataGridViewCheckBoxColumn8, Me.DataGridViewCheckBoxColumn9, Me.DataGridViewTextBoxColumn107, Me.DataGridViewTextBoxColumn108})
        Me.TABLO_DERSDataGridView1.DataSource = Me.TABLO_DERSBindingSource1
        Me.TABLO_DERSDataGridView1.Location = New System.Drawing.Point(207, 267)
        Me.TABLO_DERSDataGridView1.Name = "TABLO_DERSDataGridView1"
        Me.TABLO_DERSDataGridView1.Size = New System.Drawing.Size(116, 112)
        Me.TABLO_DERSDataGridView1.TabIndex = 445
        'TABLO_OGRETMENDataGridView1
        Me.TABLO_OGRETMENDataGridView1.AllowUserToAddRows = False
        Me.TABLO_OGRETMENDataGridView1.AutoGenerateColumns = False
        Me.TABLO_OGRETMENDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_OGRETMENDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn109, Me.DataGridViewTextBoxColumn110, Me.DataGridViewTextBoxColumn111, Me.DataGridViewTextBoxColumn112, Me.DataGridViewTextBoxColumn113, Me.DataGridViewTextBoxColumn114, Me.DataGridViewTextBoxColumn115, Me.DataGridViewTextBoxColumn116, Me.DataGridViewTextBoxColumn117, Me.DataGridViewTextBoxColumn118, Me.DataGridViewTextBoxColumn119, Me.DataGridViewTextBoxColumn120, Me.DataGridViewTextBoxColumn121, Me.DataGridViewTextBoxColumn122, Me.DataGridViewTextBoxColumn123, Me.DataGridViewTextBoxColumn124})
        Me.TABLO_OGRETMENDataGridView1.DataSource = Me.TABLO_OGRETMENBindingSource1
        Me.TABLO_OGRETMENDataGridView1.Location = New System.Drawing.Point(33, 271)
        Me.TABLO_OGRETMENDataGridView1.Name = "TABLO_OGRETMENDataGridView1"
        Me.TABLO_OGRETMENDataGridView1.Size = New System.Drawing.Size(60, 87)
        Me.TABLO_OGRETMENDataGridView1.TabIndex = 445
        'TABLO_SINIFDataGridView1
        Me.TABLO_SINIFDataGridView1.AllowUserToAddRows = False
        Me.TABLO_SINIFDataGridView1.AutoGenerateColumns = False
        Me.TABLO_SINIFDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SINIFDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn125, Me.DataGridViewTextBoxColumn126, Me.DataGridViewTextBoxColumn127, Me.DataGridViewTextBoxColumn128, Me.DataGridViewTextBoxColumn129, Me.DataGridViewTextBoxColumn130, Me.DataGridViewCheckBoxColumn10, Me.DataGridViewTextBoxColumn131})
        Me.TABLO_SINIFDataGridView1.DataSource = Me.TABLO_SINIFBindingSource1
        Me.TABLO_SINIFDataGridView1.Location = New System.Drawing.Point(433, 188)
        Me.TABLO_SINIFDataGridView1.Name = "TABLO_SINIFDataGridView1"
        Me.TABLO_SINIFDataGridView1.Size = New System.Drawing.Size(59, 54)
        Me.TABLO_SINIFDataGridView1.TabIndex = 445
        'TABLO_SINIF_GIRIS_CIKISDataGridView1
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView1.AllowUserToAddRows = False
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView1.AutoGenerateColumns = False
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn132, Me.DataGridViewTextBoxColumn133, Me.DataGridViewTextBoxColumn134, Me.DataGridViewTextBoxColumn135, Me.DataGridViewTextBoxColumn136, Me.DataGridViewTextBoxColumn137, Me.DataGridViewTextBoxColumn138, Me.DataGridViewTextBoxColumn139, Me.DataGridViewTextBoxColumn140, Me.DataGridViewTextBoxColumn141, Me.DataGridViewTextBoxColumn142, Me.DataGridViewTextBoxColumn143, Me.DataGridViewTextBoxColumn144, Me.DataGridViewTextBoxColumn145, Me.DataGridViewTextBoxColumn146, Me.DataGridViewTextBoxColumn147, Me.DataGridViewTextBoxColumn148})
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView1.DataSource = Me.TABLO_SINIF_GIRIS_CIKISBindingSource1
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView1.Location = New System.Drawing.Point(375, 188)
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView1.Name = "TABLO_SINIF_GIRIS_CIKISDataGridView1"
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView1.Size = New System.Drawing.Size(52, 61)
        Me.TABLO_SINIF_GIRIS_CIKISDataGridView1.TabIndex = 445
        'TABLO_ATAMADataGridView1
        Me.TABLO_ATAMADataGridView1.AllowUserToAddRows = False
        Me.TABLO_ATAMADataGridView1.AutoGenerateColumns = False
        Me.TABLO_ATAMADataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_ATAMADataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn149, Me.DataGridViewTextBoxColumn150, Me.DataGridViewTextBoxColumn151, Me.DataGridViewTextBoxColumn152, Me.DataGridViewTextBoxColumn153, Me.DataGridViewTextBoxColumn154, Me.DataGridViewCheckBoxColumn11, Me.DataGridViewCheckBoxColumn12})
        Me.TABLO_ATAMADataGridView1.DataSource = Me.TABLO_ATAMABindingSource1
        Me.TABLO_ATAMADataGridView1.Location = New System.Drawing.Point(295, 196)
        Me.TABLO_ATAMADataGridView1.Name = "TABLO_ATAMADataGridView1"
        Me.TABLO_ATAMADataGridView1.Size = New System.Drawing.Size(74, 60)
        Me.TABLO_ATAMADataGridView1.TabIndex = 445
        'RSODDataGridView1
        Me.RSODDataGridView1.AllowUserToAddRows = False
        Me.RSODDataGridView1.AutoGenerateColumns = False
        Me.RSODDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RSODDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn155, Me.DataGridViewTextBoxColumn156, Me.DataGridViewTextBoxColumn157, Me.DataGridViewTextBoxColumn158})
        Me.RSODDataGridView1.DataSource = Me.RSODBindingSource1
        Me.RSODDataGridView1.Location = New System.Drawing.Point(224, 196)
        Me.RSODDataGridView1.Name = "RSODDataGridView1"
        Me.RSODDataGridView1.Size = New System.Drawing.Size(61, 65)
        Me.RSODDataGridView1.TabIndex = 445
        'TABLO_DERS_VS_DERS_KISITLAMADataGridView1
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView1.AllowUserToAddRows = False
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView1.AutoGenerateColumns = False
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn159, Me.DataGridViewTextBoxColumn160, Me.DataGridViewTextBoxColumn161, Me.DataGridViewTextBoxColumn162})
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView1.DataSource = Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource1
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView1.Location = New System.Drawing.Point(134, 198)
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView1.Name = "TABLO_DERS_VS_DERS_KISITLAMADataGridView1"
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView1.Size = New System.Drawing.Size(84, 63)
        Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView1.TabIndex = 445
        'TABLO_SODDataGridView1
        Me.TABLO_SODDataGridView1.AllowUserToAddRows = False
        Me.TABLO_SODDataGridView1.AutoGenerateColumns = False
        Me.TABLO_SODDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TABLO_SODDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn163, Me.DataGridViewTextBoxColumn164, Me.DataGridViewTextBoxColumn165, Me.DataGridViewTextBoxColumn166, Me.DataGridViewTextBoxColumn167, Me.DataGridViewTextBoxColumn168, Me.DataGridViewTextBoxColumn169, Me.DataGridViewTextBoxColumn170, Me.DataGridViewTextBoxColumn171, Me.DataGridViewTextBoxColumn172, Me.DataGridViewTextBoxColumn173, Me.DataGridViewTextBoxColumn174, Me.DataGridViewTextBoxColumn175, Me.DataGridViewTextBoxColumn176, Me.DataGridViewTextBoxColumn177, Me.DataGridViewTextBoxColumn178})
        Me.TABLO_SODDataGridView1.DataSource = Me.TABLO_SODBindingSource1
        Me.TABLO_SODDataGridView1.Location = New System.Drawing.Point(33, 198)
        Me.TABLO_SODDataGridView1.Name = "TABLO_SODDataGridView1"
        Me.TABLO_SODDataGridView1.Size = New System.Drawing.Size(95, 67)
        Me.TABLO_SODDataGridView1.TabIndex = 445
        'DataGridViewTextBoxColumn83
        Me.DataGridViewTextBoxColumn83.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn83.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn83.Name = "DataGridViewTextBoxColumn83"
        'DataGridViewTextBoxColumn84
        Me.DataGridViewTextBoxColumn84.DataPropertyName = "OGRETMEN_SAYISI"
        Me.DataGridViewTextBoxColumn84.HeaderText = "OGRETMEN_SAYISI"
        Me.DataGridViewTextBoxColumn84.Name = "DataGridViewTextBoxColumn84"
        'DataGridViewTextBoxColumn85
        Me.DataGridViewTextBoxColumn85.DataPropertyName = "SINIF_ID"
        Me.DataGridViewTextBoxColumn85.HeaderText = "SINIF_ID"
        Me.DataGridViewTextBoxColumn85.Name = "DataGridViewTextBoxColumn85"
        'DataGridViewTextBoxColumn86
        Me.DataGridViewTextBoxColumn86.DataPropertyName = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn86.HeaderText = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn86.Name = "DataGridViewTextBoxColumn86"
        'DataGridViewTextBoxColumn87
        Me.DataGridViewTextBoxColumn87.DataPropertyName = "OGRETMEN_ID_1"
        Me.DataGridViewTextBoxColumn87.HeaderText = "OGRETMEN_ID_1"
        Me.DataGridViewTextBoxColumn87.Name = "DataGridViewTextBoxColumn87"
        'DataGridViewTextBoxColumn88
        Me.DataGridViewTextBoxColumn88.DataPropertyName = "OGRETMEN_ID_2"
        Me.DataGridViewTextBoxColumn88.HeaderText = "OGRETMEN_ID_2"
        Me.DataGridViewTextBoxColumn88.Name = "DataGridViewTextBoxColumn88"
        'DataGridViewTextBoxColumn89
        Me.DataGridViewTextBoxColumn89.DataPropertyName = "OGRETMEN_ID_3"
        Me.DataGridViewTextBoxColumn89.HeaderText = "OGRETMEN_ID_3"
        Me.DataGridViewTextBoxColumn89.Name = "DataGridViewTextBoxColumn89"
        'DataGridViewTextBoxColumn90
        Me.DataGridViewTextBoxColumn90.DataPropertyName = "OGRETMEN_ID_4"
        Me.DataGridViewTextBoxColumn90.HeaderText = "OGRETMEN_ID_4"
        Me.DataGridViewTextBoxColumn90.Name = "DataGridViewTextBoxColumn90"
        'DataGridViewTextBoxColumn91
        Me.DataGridViewTextBoxColumn91.DataPropertyName = "OGRETMEN_ID_5"
        Me.DataGridViewTextBoxColumn91.HeaderText = "OGRETMEN_ID_5"
        Me.DataGridViewTextBoxColumn91.Name = "DataGridViewTextBoxColumn91"
        'DataGridViewTextBoxColumn92
        Me.DataGridViewTextBoxColumn92.DataPropertyName = "DERS_ID"
        Me.DataGridViewTextBoxColumn92.HeaderText = "DERS_ID"
        Me.DataGridViewTextBoxColumn92.Name = "DataGridViewTextBoxColumn92"
        'DataGridViewTextBoxColumn93
        Me.DataGridViewTextBoxColumn93.DataPropertyName = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn93.HeaderText = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn93.Name = "DataGridViewTextBoxColumn93"
        'DataGridViewTextBoxColumn94
        Me.DataGridViewTextBoxColumn94.DataPropertyName = "SINIF_ID_1"
        Me.DataGridViewTextBoxColumn94.HeaderText = "SINIF_ID_1"
        Me.DataGridViewTextBoxColumn94.Name = "DataGridViewTextBoxColumn94"
        'DataGridViewTextBoxColumn95
        Me.DataGridViewTextBoxColumn95.DataPropertyName = "SINIF_ID_2"
        Me.DataGridViewTextBoxColumn95.HeaderText = "SINIF_ID_2"
        Me.DataGridViewTextBoxColumn95.Name = "DataGridViewTextBoxColumn95"
        'DataGridViewTextBoxColumn96
        Me.DataGridViewTextBoxColumn96.DataPropertyName = "SINIF_ID_3"
        Me.DataGridViewTextBoxColumn96.HeaderText = "SINIF_ID_3"
        Me.DataGridViewTextBoxColumn96.Name = "DataGridViewTextBoxColumn96"
        'DataGridViewTextBoxColumn97
        Me.DataGridViewTextBoxColumn97.DataPropertyName = "SINIF_ID_4"
        Me.DataGridViewTextBoxColumn97.HeaderText = "SINIF_ID_4"
        Me.DataGridViewTextBoxColumn97.Name = "DataGridViewTextBoxColumn97"
        'DataGridViewTextBoxColumn98
        Me.DataGridViewTextBoxColumn98.DataPropertyName = "SINIF_ID_5"
        Me.DataGridViewTextBoxColumn98.HeaderText = "SINIF_ID_5"
        Me.DataGridViewTextBoxColumn98.Name = "DataGridViewTextBoxColumn98"
        'DataGridViewTextBoxColumn99
        Me.DataGridViewTextBoxColumn99.DataPropertyName = "SINIF_SAYISI"
        Me.DataGridViewTextBoxColumn99.HeaderText = "SINIF_SAYISI"
        Me.DataGridViewTextBoxColumn99.Name = "DataGridViewTextBoxColumn99"
        'TABLO_SODBindingSource
        Me.TABLO_SODBindingSource.DataMember = "TABLO_SOD"
        Me.TABLO_SODBindingSource.DataSource = Me.PeryodDataSet
        'PeryodDataSet
        Me.PeryodDataSet.DataSetName = "peryodDataSet"
        Me.PeryodDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'DataGridViewTextBoxColumn79
        Me.DataGridViewTextBoxColumn79.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn79.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn79.Name = "DataGridViewTextBoxColumn79"
        'DataGridViewTextBoxColumn80
        Me.DataGridViewTextBoxColumn80.DataPropertyName = "DERS_ID_1"
        Me.DataGridViewTextBoxColumn80.HeaderText = "DERS_ID_1"
        Me.DataGridViewTextBoxColumn80.Name = "DataGridViewTextBoxColumn80"
        'DataGridViewTextBoxColumn81
        Me.DataGridViewTextBoxColumn81.DataPropertyName = "DERS_ID_2"
        Me.DataGridViewTextBoxColumn81.HeaderText = "DERS_ID_2"
        Me.DataGridViewTextBoxColumn81.Name = "DataGridViewTextBoxColumn81"
        'DataGridViewTextBoxColumn82
        Me.DataGridViewTextBoxColumn82.DataPropertyName = "KISITLAMA_TIPI"
        Me.DataGridViewTextBoxColumn82.HeaderText = "KISITLAMA_TIPI"
        Me.DataGridViewTextBoxColumn82.Name = "DataGridViewTextBoxColumn82"
        'TABLO_DERS_VS_DERS_KISITLAMABindingSource
        Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource.DataMember = "TABLO_DERS_VS_DERS_KISITLAMA"
        Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource.DataSource = Me.PeryodDataSet
        'DataGridViewTextBoxColumn60
        Me.DataGridViewTextBoxColumn60.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn60.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn60.Name = "DataGridViewTextBoxColumn60"
        'DataGridViewTextBoxColumn61
        Me.DataGridViewTextBoxColumn61.DataPropertyName = "SOD_ID"
        Me.DataGridViewTextBoxColumn61.HeaderText = "SOD_ID"
        Me.DataGridViewTextBoxColumn61.Name = "DataGridViewTextBoxColumn61"
        'DataGridViewTextBoxColumn62
        Me.DataGridViewTextBoxColumn62.DataPropertyName = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn62.HeaderText = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn62.Name = "DataGridViewTextBoxColumn62"
        'DataGridViewTextBoxColumn63
        Me.DataGridViewTextBoxColumn63.DataPropertyName = "SURE"
        Me.DataGridViewTextBoxColumn63.HeaderText = "SURE"
        Me.DataGridViewTextBoxColumn63.Name = "DataGridViewTextBoxColumn63"
        'DataGridViewTextBoxColumn64
        Me.DataGridViewTextBoxColumn64.DataPropertyName = "GUN_ID"
        Me.DataGridViewTextBoxColumn64.HeaderText = "GUN_ID"
        Me.DataGridViewTextBoxColumn64.Name = "DataGridViewTextBoxColumn64"
        'DataGridViewTextBoxColumn65
        Me.DataGridViewTextBoxColumn65.DataPropertyName = "SAAT_ID"
        Me.DataGridViewTextBoxColumn65.HeaderText = "SAAT_ID"
        Me.DataGridViewTextBoxColumn65.Name = "DataGridViewTextBoxColumn65"
        'DataGridViewCheckBoxColumn5
        Me.DataGridViewCheckBoxColumn5.DataPropertyName = "YERLESTIMI"
        Me.DataGridViewCheckBoxColumn5.HeaderText = "YERLESTIMI"
        Me.DataGridViewCheckBoxColumn5.Name = "DataGridViewCheckBoxColumn5"
        'DataGridViewCheckBoxColumn6
        Me.DataGridViewCheckBoxColumn6.DataPropertyName = "CAKILDIMI"
        Me.DataGridViewCheckBoxColumn6.HeaderText = "CAKILDIMI"
        Me.DataGridViewCheckBoxColumn6.Name = "DataGridViewCheckBoxColumn6"
        'TABLO_ATAMABindingSource
        Me.TABLO_ATAMABindingSource.DataMember = "TABLO_ATAMA"
        Me.TABLO_ATAMABindingSource.DataSource = Me.PeryodDataSet
        'DataGridViewTextBoxColumn56
        Me.DataGridViewTextBoxColumn56.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn56.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn56.Name = "DataGridViewTextBoxColumn56"
        'DataGridViewTextBoxColumn57
        Me.DataGridViewTextBoxColumn57.DataPropertyName = "SINIF_ID"
        Me.DataGridViewTextBoxColumn57.HeaderText = "SINIF_ID"
        Me.DataGridViewTextBoxColumn57.Name = "DataGridViewTextBoxColumn57"
        'DataGridViewTextBoxColumn58
        Me.DataGridViewTextBoxColumn58.DataPropertyName = "DERS_ID"
        Me.DataGridViewTextBoxColumn58.HeaderText = "DERS_ID"
        Me.DataGridViewTextBoxColumn58.Name = "DataGridViewTextBoxColumn58"
        'DataGridViewTextBoxColumn59
        Me.DataGridViewTextBoxColumn59.DataPropertyName = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn59.HeaderText = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn59.Name = "DataGridViewTextBoxColumn59"
        'RSODBindingSource
        Me.RSODBindingSource.DataMember = "RSOD"
        Me.RSODBindingSource.DataSource = Me.PeryodDataSet
        'DataGridViewTextBoxColumn39
        Me.DataGridViewTextBoxColumn39.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn39.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn39.Name = "DataGridViewTextBoxColumn39"
        'DataGridViewTextBoxColumn40
        Me.DataGridViewTextBoxColumn40.DataPropertyName = "SINIF_ID"
        Me.DataGridViewTextBoxColumn40.HeaderText = "SINIF_ID"
        Me.DataGridViewTextBoxColumn40.Name = "DataGridViewTextBoxColumn40"
        'DataGridViewTextBoxColumn41
        Me.DataGridViewTextBoxColumn41.DataPropertyName = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn41.HeaderText = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn41.Name = "DataGridViewTextBoxColumn41"
        'DataGridViewTextBoxColumn42
        Me.DataGridViewTextBoxColumn42.DataPropertyName = "PAZARTESI_GIRIS"
        Me.DataGridViewTextBoxColumn42.HeaderText = "PAZARTESI_GIRIS"
        Me.DataGridViewTextBoxColumn42.Name = "DataGridViewTextBoxColumn42"
        'DataGridViewTextBoxColumn43
        Me.DataGridViewTextBoxColumn43.DataPropertyName = "PAZARTESI_CIKIS"
        Me.DataGridViewTextBoxColumn43.HeaderText = "PAZARTESI_CIKIS"
        Me.DataGridViewTextBoxColumn43.Name = "DataGridViewTextBoxColumn43"
        'DataGridViewTextBoxColumn44
        Me.DataGridViewTextBoxColumn44.DataPropertyName = "SALI_GIRIS"
        Me.DataGridViewTextBoxColumn44.HeaderText = "SALI_GIRIS"
        Me.DataGridViewTextBoxColumn44.Name = "DataGridViewTextBoxColumn44"
        'DataGridViewTextBoxColumn45
        Me.DataGridViewTextBoxColumn45.DataPropertyName = "SALI_CIKIS"
        Me.DataGridViewTextBoxColumn45.HeaderText = "SALI_CIKIS"
        Me.DataGridViewTextBoxColumn45.Name = "DataGridViewTextBoxColumn45"
        'DataGridViewTextBoxColumn46
        Me.DataGridViewTextBoxColumn46.DataPropertyName = "CARSAMBA_GIRIS"
        Me.DataGridViewTextBoxColumn46.HeaderText = "CARSAMBA_GIRIS"
        Me.DataGridViewTextBoxColumn46.Name = "DataGridViewTextBoxColumn46"
        'DataGridViewTextBoxColumn47
        Me.DataGridViewTextBoxColumn47.DataPropertyName = "CARSAMBA_CIKIS"
        Me.DataGridViewTextBoxColumn47.HeaderText = "CARSAMBA_CIKIS"
        Me.DataGridViewTextBoxColumn47.Name = "DataGridViewTextBoxColumn47"
        'DataGridViewTextBoxColumn48
        Me.DataGridViewTextBoxColumn48.DataPropertyName = "PERSEMBE_GIRIS"
        Me.DataGridViewTextBoxColumn48.HeaderText = "PERSEMBE_GIRIS"
        Me.DataGridViewTextBoxColumn48.Name = "DataGridViewTextBoxColumn48"
        'DataGridViewTextBoxColumn49
        Me.DataGridViewTextBoxColumn49.DataPropertyName = "PERSEMBE_CIKIS"
        Me.DataGridViewTextBoxColumn49.HeaderText = "PERSEMBE_CIKIS"
        Me.DataGridViewTextBoxColumn49.Name = "DataGridViewTextBoxColumn49"
        'DataGridViewTextBoxColumn50
        Me.DataGridViewTextBoxColumn50.DataPropertyName = "CUMA_GIRIS"
        Me.DataGridViewTextBoxColumn50.HeaderText = "CUMA_GIRIS"
        Me.DataGridViewTextBoxColumn50.Name = "DataGridViewTextBoxColumn50"
        'DataGridViewTextBoxColumn51
        Me.DataGridViewTextBoxColumn51.DataPropertyName = "CUMA_CIKIS"
        Me.DataGridViewTextBoxColumn51.HeaderText = "CUMA_CIKIS"
        Me.DataGridViewTextBoxColumn51.Name = "DataGridViewTextBoxColumn51"
        'DataGridViewTextBoxColumn52
        Me.DataGridViewTextBoxColumn52.DataPropertyName = "CUMARTESI_GIRIS"
        Me.DataGridViewTextBoxColumn52.HeaderText = "CUMARTESI_GIRIS"
        Me.DataGridViewTextBoxColumn52.Name = "DataGridViewTextBoxColumn52"
        'DataGridViewTextBoxColumn53
        Me.DataGridViewTextBoxColumn53.DataPropertyName = "CUMARTESI_CIKIS"
        Me.DataGridViewTextBoxColumn53.HeaderText = "CUMARTESI_CIKIS"
        Me.DataGridViewTextBoxColumn53.Name = "DataGridViewTextBoxColumn53"
        'DataGridViewTextBoxColumn54
        Me.DataGridViewTextBoxColumn54.DataPropertyName = "PAZAR_GIRIS"
        Me.DataGridViewTextBoxColumn54.HeaderText = "PAZAR_GIRIS"
        Me.DataGridViewTextBoxColumn54.Name = "DataGridViewTextBoxColumn54"
        'DataGridViewTextBoxColumn55
        Me.DataGridViewTextBoxColumn55.DataPropertyName = "PAZAR_CIKIS"
        Me.DataGridViewTextBoxColumn55.HeaderText = "PAZAR_CIKIS"
        Me.DataGridViewTextBoxColumn55.Name = "DataGridViewTextBoxColumn55"
        'TABLO_SINIF_GIRIS_CIKISBindingSource
        Me.TABLO_SINIF_GIRIS_CIKISBindingSource.DataMember = "TABLO_SINIF_GIRIS_CIKIS"
        Me.TABLO_SINIF_GIRIS_CIKISBindingSource.DataSource = Me.PeryodDataSet
        'DataGridViewTextBoxColumn32
        Me.DataGridViewTextBoxColumn32.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn32.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        'DataGridViewTextBoxColumn33
        Me.DataGridViewTextBoxColumn33.DataPropertyName = "SINIF_ADI"
        Me.DataGridViewTextBoxColumn33.HeaderText = "SINIF_ADI"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        'DataGridViewTextBoxColumn34
        Me.DataGridViewTextBoxColumn34.DataPropertyName = "SUBE_ID"
        Me.DataGridViewTextBoxColumn34.HeaderText = "SUBE_ID"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        'DataGridViewTextBoxColumn35
        Me.DataGridViewTextBoxColumn35.DataPropertyName = "ALAN_ID"
        Me.DataGridViewTextBoxColumn35.HeaderText = "ALAN_ID"
        Me.DataGridViewTextBoxColumn35.Name = "DataGridViewTextBoxColumn35"
        'DataGridViewTextBoxColumn36
        Me.DataGridViewTextBoxColumn36.DataPropertyName = "KAPALI_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn36.HeaderText = "KAPALI_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn36.Name = "DataGridViewTextBoxColumn36"
        'DataGridViewTextBoxColumn37
        Me.DataGridViewTextBoxColumn37.DataPropertyName = "SINIF_TIP_ID"
        Me.DataGridViewTextBoxColumn37.HeaderText = "SINIF_TIP_ID"
        Me.DataGridViewTextBoxColumn37.Name = "DataGridViewTextBoxColumn37"
        'DataGridViewCheckBoxColumn4
        Me.DataGridViewCheckBoxColumn4.DataPropertyName = "YEMEK_UYGULANIYOR"
        Me.DataGridViewCheckBoxColumn4.HeaderText = "YEMEK_UYGULANIYOR"
        Me.DataGridViewCheckBoxColumn4.Name = "DataGridViewCheckBoxColumn4"
        'DataGridViewTextBoxColumn38
        Me.DataGridViewTextBoxColumn38.DataPropertyName = "YEMEK_SAATI"
        Me.DataGridViewTextBoxColumn38.HeaderText = "YEMEK_SAATI"
        Me.DataGridViewTextBoxColumn38.Name = "DataGridViewTextBoxColumn38"
        'TABLO_SINIFBindingSource
        Me.TABLO_SINIFBindingSource.DataMember = "TABLO_SINIF"
        Me.TABLO_SINIFBindingSource.DataSource = Me.PeryodDataSet
        'DataGridViewTextBoxColumn16
        Me.DataGridViewTextBoxColumn16.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn16.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        'DataGridViewTextBoxColumn17
        Me.DataGridViewTextBoxColumn17.DataPropertyName = "ADI"
        Me.DataGridViewTextBoxColumn17.HeaderText = "ADI"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        'DataGridViewTextBoxColumn18
        Me.DataGridViewTextBoxColumn18.DataPropertyName = "KODU"
        Me.DataGridViewTextBoxColumn18.HeaderText = "KODU"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        'DataGridViewTextBoxColumn19
        Me.DataGridViewTextBoxColumn19.DataPropertyName = "BRANSI"
        Me.DataGridViewTextBoxColumn19.HeaderText = "BRANSI"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19"
        'DataGridViewTextBoxColumn20
        Me.DataGridViewTextBoxColumn20.DataPropertyName = "UNVAN_ID"
        Me.DataGridViewTextBoxColumn20.HeaderText = "UNVAN_ID"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20"
        'DataGridViewTextBoxColumn21
        Me.DataGridViewTextBoxColumn21.DataPropertyName = "NOBET_GUN_ID"
        Me.DataGridViewTextBoxColumn21.HeaderText = "NOBET_GUN_ID"
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21"
        'DataGridViewTextBoxColumn22
        Me.DataGridViewTextBoxColumn22.DataPropertyName = "MAX_SAAT_ADEDI"
        Me.DataGridViewTextBoxColumn22.HeaderText = "MAX_SAAT_ADEDI"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22"
        'DataGridViewTextBoxColumn23
        Me.DataGridViewTextBoxColumn23.DataPropertyName = "MAX_KARNIYARIK_ADEDI"
        Me.DataGridViewTextBoxColumn23.HeaderText = "MAX_KARNIYARIK_ADEDI"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23"
        'DataGridViewTextBoxColumn24
        Me.DataGridViewTextBoxColumn24.DataPropertyName = "KAPALI_SAAT_TABLOSU_1"
        Me.DataGridViewTextBoxColumn24.HeaderText = "KAPALI_SAAT_TABLOSU_1"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24"
        'DataGridViewTextBoxColumn25
        Me.DataGridViewTextBoxColumn25.DataPropertyName = "KAPALI_SAAT_TABLOSU_2"
        Me.DataGridViewTextBoxColumn25.HeaderText = "KAPALI_SAAT_TABLOSU_2"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25"
        'DataGridViewTextBoxColumn26
        Me.DataGridViewTextBoxColumn26.DataPropertyName = "KAPALI_SAAT_TABLOSU_3"
        Me.DataGridViewTextBoxColumn26.HeaderText = "KAPALI_SAAT_TABLOSU_3"
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26"
        'DataGridViewTextBoxColumn27
        Me.DataGridViewTextBoxColumn27.DataPropertyName = "KAPALI_SAAT_TABLOSU_4"
        Me.DataGridViewTextBoxColumn27.HeaderText = "KAPALI_SAAT_TABLOSU_4"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27"
        'DataGridViewTextBoxColumn28
        Me.DataGridViewTextBoxColumn28.DataPropertyName = "KAPALI_SAAT_TABLOSU_5"
        Me.DataGridViewTextBoxColumn28.HeaderText = "KAPALI_SAAT_TABLOSU_5"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28"
        'DataGridViewTextBoxColumn29
        Me.DataGridViewTextBoxColumn29.DataPropertyName = "KAPALI_SAAT_TABLOSU_6"
        Me.DataGridViewTextBoxColumn29.HeaderText = "KAPALI_SAAT_TABLOSU_6"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        'DataGridViewTextBoxColumn30
        Me.DataGridViewTextBoxColumn30.DataPropertyName = "NOBET_YERI"
        Me.DataGridViewTextBoxColumn30.HeaderText = "NOBET_YERI"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        'DataGridViewTextBoxColumn31
        Me.DataGridViewTextBoxColumn31.DataPropertyName = "SAGP"
        Me.DataGridViewTextBoxColumn31.HeaderText = "SAGP"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        'TABLO_OGRETMENBindingSource
        Me.TABLO_OGRETMENBindingSource.DataMember = "TABLO_OGRETMEN"
        Me.TABLO_OGRETMENBindingSource.DataSource = Me.PeryodDataSet
        'DataGridViewTextBoxColumn3
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn3.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        'DataGridViewTextBoxColumn4
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "DERS_ADI"
        Me.DataGridViewTextBoxColumn4.HeaderText = "DERS_ADI"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        'DataGridViewTextBoxColumn5
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "DERS_KISA_ADI"
        Me.DataGridViewTextBoxColumn5.HeaderText = "DERS_KISA_ADI"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        'DataGridViewTextBoxColumn6
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "HDS"
        Me.DataGridViewTextBoxColumn6.HeaderText = "HDS"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        'DataGridViewTextBoxColumn7
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "DAGILIM_1"
        Me.DataGridViewTextBoxColumn7.HeaderText = "DAGILIM_1"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        'DataGridViewTextBoxColumn8
        Me.DataGridViewTextBoxColumn8.DataPropertyName = "DAGILIM_2"
        Me.DataGridViewTextBoxColumn8.HeaderText = "DAGILIM_2"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8"
        'DataGridViewTextBoxColumn9
        Me.DataGridViewTextBoxColumn9.DataPropertyName = "DAGILIM_3"
        Me.DataGridViewTextBoxColumn9.HeaderText = "DAGILIM_3"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9"
        'DataGridViewTextBoxColumn10
        Me.DataGridViewTextBoxColumn10.DataPropertyName = "DAGILIM_4"
        Me.DataGridViewTextBoxColumn10.HeaderText = "DAGILIM_4"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10"
        'DataGridViewTextBoxColumn11
        Me.DataGridViewTextBoxColumn11.DataPropertyName = "DAGILIM_5"
        Me.DataGridViewTextBoxColumn11.HeaderText = "DAGILIM_5"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11"
        'DataGridViewTextBoxColumn12
        Me.DataGridViewTextBoxColumn12.DataPropertyName = "DAGILIM_6"
        Me.DataGridViewTextBoxColumn12.HeaderText = "DAGILIM_6"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12"
        'DataGridViewTextBoxColumn13
        Me.DataGridViewTextBoxColumn13.DataPropertyName = "DAGILIM_7"
        Me.DataGridViewTextBoxColumn13.HeaderText = "DAGILIM_7"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        'DataGridViewCheckBoxColumn2
        Me.DataGridViewCheckBoxColumn2.DataPropertyName = "BOLUNEBILIR"
        Me.DataGridViewCheckBoxColumn2.HeaderText = "BOLUNEBILIR"
        Me.DataGridViewCheckBoxColumn2.Name = "DataGridViewCheckBoxColumn2"
        'DataGridViewCheckBoxColumn3
        Me.DataGridViewCheckBoxColumn3.DataPropertyName = "BIRLESEBILIR"
        Me.DataGridViewCheckBoxColumn3.HeaderText = "BIRLESEBILIR"
        Me.DataGridViewCheckBoxColumn3.Name = "DataGridViewCheckBoxColumn3"
        'DataGridViewTextBoxColumn14
        Me.DataGridViewTextBoxColumn14.DataPropertyName = "RENK"
        Me.DataGridViewTextBoxColumn14.HeaderText = "RENK"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        'DataGridViewTextBoxColumn15
        Me.DataGridViewTextBoxColumn15.DataPropertyName = "DERS_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn15.HeaderText = "DERS_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        'TABLO_DERSBindingSource
        Me.TABLO_DERSBindingSource.DataMember = "TABLO_DERS"
        Me.TABLO_DERSBindingSource.DataSource = Me.PeryodDataSet
        'DataGridViewTextBoxColumn1
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn1.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        'DataGridViewTextBoxColumn2
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "SAAT_ADI"
        Me.DataGridViewTextBoxColumn2.HeaderText = "SAAT_ADI"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        'DataGridViewCheckBoxColumn1
        Me.DataGridViewCheckBoxColumn1.DataPropertyName = "HAFTA_ICI"
        Me.DataGridViewCheckBoxColumn1.HeaderText = "HAFTA_ICI"
        Me.DataGridViewCheckBoxColumn1.Name = "DataGridViewCheckBoxColumn1"
        'TABLO_SAATBindingSource
        Me.TABLO_SAATBindingSource.DataMember = "TABLO_SAAT"
        Me.TABLO_SAATBindingSource.DataSource = Me.PeryodDataSet
        'TABLO_SAATTableAdapter
        Me.TABLO_SAATTableAdapter.ClearBeforeFill = True
        'TableAdapterManager
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.CARSAF_SAATTableAdapter = Nothing
        Me.TableAdapterManager.Connection = Nothing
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
        Me.TableAdapterManager.TABLO_SINIFTableAdapter = Nothing
        Me.TableAdapterManager.TABLO_SODTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = ValbeZa.peryodDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        'TABLO_DERSTableAdapter
        Me.TABLO_DERSTableAdapter.ClearBeforeFill = True
        'TABLO_OGRETMENTableAdapter
        Me.TABLO_OGRETMENTableAdapter.ClearBeforeFill = True
        'TABLO_SINIFTableAdapter
        Me.TABLO_SINIFTableAdapter.ClearBeforeFill = True
        'TABLO_SINIF_GIRIS_CIKISTableAdapter
        Me.TABLO_SINIF_GIRIS_CIKISTableAdapter.ClearBeforeFill = True
        'GUN_OGRETMENBindingSource
        Me.GUN_OGRETMENBindingSource.DataMember = "GUN_OGRETMEN"
        Me.GUN_OGRETMENBindingSource.DataSource = Me.PeryodDataSet
        'GUN_OGRETMENTableAdapter
        Me.GUN_OGRETMENTableAdapter.ClearBeforeFill = True
        'GUN_SINIFBindingSource
        Me.GUN_SINIFBindingSource.DataMember = "GUN_SINIF"
        Me.GUN_SINIFBindingSource.DataSource = Me.PeryodDataSet
        'GUN_SINIFTableAdapter
        Me.GUN_SINIFTableAdapter.ClearBeforeFill = True
        'OGRETMEN_CARSAFBindingSource
        Me.OGRETMEN_CARSAFBindingSource.DataMember = "OGRETMEN_CARSAF"
        Me.OGRETMEN_CARSAFBindingSource.DataSource = Me.PeryodDataSet
        'OGRETMEN_CARSAFTableAdapter
        Me.OGRETMEN_CARSAFTableAdapter.ClearBeforeFill = True
        'OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource.DataMember = "OGRETMEN_HAFTALIK_DERS_PROGRAMI"
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource.DataSource = Me.PeryodDataSet
        'OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
        Me.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter.ClearBeforeFill = True
        'RSODTableAdapter
        Me.RSODTableAdapter.ClearBeforeFill = True
        'TABLO_ATAMATableAdapter
        Me.TABLO_ATAMATableAdapter.ClearBeforeFill = True
        'TABLO_DERS_VS_DERS_KISITLAMATableAdapter
        Me.TABLO_DERS_VS_DERS_KISITLAMATableAdapter.ClearBeforeFill = True
        'TABLO_SODTableAdapter
        Me.TABLO_SODTableAdapter.ClearBeforeFill = True
        'DataGridViewTextBoxColumn163
        Me.DataGridViewTextBoxColumn163.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn163.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn163.Name = "DataGridViewTextBoxColumn163"
        'DataGridViewTextBoxColumn164
        Me.DataGridViewTextBoxColumn164.DataPropertyName = "OGRETMEN_SAYISI"
        Me.DataGridViewTextBoxColumn164.HeaderText = "OGRETMEN_SAYISI"
        Me.DataGridViewTextBoxColumn164.Name = "DataGridViewTextBoxColumn164"
        'DataGridViewTextBoxColumn165
        Me.DataGridViewTextBoxColumn165.DataPropertyName = "SINIF_SAYISI"
        Me.DataGridViewTextBoxColumn165.HeaderText = "SINIF_SAYISI"
        Me.DataGridViewTextBoxColumn165.Name = "DataGridViewTextBoxColumn165"
        'DataGridViewTextBoxColumn166
        Me.DataGridViewTextBoxColumn166.DataPropertyName = "SINIF_ID_1"
        Me.DataGridViewTextBoxColumn166.HeaderText = "SINIF_ID_1"
        Me.DataGridViewTextBoxColumn166.Name = "DataGridViewTextBoxColumn166"
        'DataGridViewTextBoxColumn167
        Me.DataGridViewTextBoxColumn167.DataPropertyName = "SINIF_ID_2"
        Me.DataGridViewTextBoxColumn167.HeaderText = "SINIF_ID_2"
        Me.DataGridViewTextBoxColumn167.Name = "DataGridViewTextBoxColumn167"
        'DataGridViewTextBoxColumn168
        Me.DataGridViewTextBoxColumn168.DataPropertyName = "SINIF_ID_3"
        Me.DataGridViewTextBoxColumn168.HeaderText = "SINIF_ID_3"
        Me.DataGridViewTextBoxColumn168.Name = "DataGridViewTextBoxColumn168"
        'DataGridViewTextBoxColumn169
        Me.DataGridViewTextBoxColumn169.DataPropertyName = "SINIF_ID_4"
        Me.DataGridViewTextBoxColumn169.HeaderText = "SINIF_ID_4"
        Me.DataGridViewTextBoxColumn169.Name = "DataGridViewTextBoxColumn169"
        'DataGridViewTextBoxColumn170
        Me.DataGridViewTextBoxColumn170.DataPropertyName = "SINIF_ID_5"
        Me.DataGridViewTextBoxColumn170.HeaderText = "SINIF_ID_5"
        Me.DataGridViewTextBoxColumn170.Name = "DataGridViewTextBoxColumn170"
        'DataGridViewTextBoxColumn171
        Me.DataGridViewTextBoxColumn171.DataPropertyName = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn171.HeaderText = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn171.Name = "DataGridViewTextBoxColumn171"
        'DataGridViewTextBoxColumn172
        Me.DataGridViewTextBoxColumn172.DataPropertyName = "OGRETMEN_ID_1"
        Me.DataGridViewTextBoxColumn172.HeaderText = "OGRETMEN_ID_1"
        Me.DataGridViewTextBoxColumn172.Name = "DataGridViewTextBoxColumn172"
        'DataGridViewTextBoxColumn173
        Me.DataGridViewTextBoxColumn173.DataPropertyName = "OGRETMEN_ID_2"
        Me.DataGridViewTextBoxColumn173.HeaderText = "OGRETMEN_ID_2"
        Me.DataGridViewTextBoxColumn173.Name = "DataGridViewTextBoxColumn173"
        'DataGridViewTextBoxColumn174
        Me.DataGridViewTextBoxColumn174.DataPropertyName = "OGRETMEN_ID_3"
        Me.DataGridViewTextBoxColumn174.HeaderText = "OGRETMEN_ID_3"
        Me.DataGridViewTextBoxColumn174.Name = "DataGridViewTextBoxColumn174"
        'DataGridViewTextBoxColumn175
        Me.DataGridViewTextBoxColumn175.DataPropertyName = "OGRETMEN_ID_4"
        Me.DataGridViewTextBoxColumn175.HeaderText = "OGRETMEN_ID_4"
        Me.DataGridViewTextBoxColumn175.Name = "DataGridViewTextBoxColumn175"
        'DataGridViewTextBoxColumn176
        Me.DataGridViewTextBoxColumn176.DataPropertyName = "OGRETMEN_ID_5"
        Me.DataGridViewTextBoxColumn176.HeaderText = "OGRETMEN_ID_5"
        Me.DataGridViewTextBoxColumn176.Name = "DataGridViewTextBoxColumn176"
        'DataGridViewTextBoxColumn177
        Me.DataGridViewTextBoxColumn177.DataPropertyName = "DERS_ID"
        Me.DataGridViewTextBoxColumn177.HeaderText = "DERS_ID"
        Me.DataGridViewTextBoxColumn177.Name = "DataGridViewTextBoxColumn177"
        'DataGridViewTextBoxColumn178
        Me.DataGridViewTextBoxColumn178.DataPropertyName = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn178.HeaderText = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn178.Name = "DataGridViewTextBoxColumn178"
        'TABLO_SODBindingSource1
        Me.TABLO_SODBindingSource1.DataMember = "TABLO_SOD"
        Me.TABLO_SODBindingSource1.DataSource = Me.PeryodDataSet1
        'PeryodDataSet1
        Me.PeryodDataSet1.DataSetName = "peryodDataSet1"
        Me.PeryodDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        'DataGridViewTextBoxColumn159
        Me.DataGridViewTextBoxColumn159.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn159.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn159.Name = "DataGridViewTextBoxColumn159"
        'DataGridViewTextBoxColumn160
        Me.DataGridViewTextBoxColumn160.DataPropertyName = "DERS_ID_1"
        Me.DataGridViewTextBoxColumn160.HeaderText = "DERS_ID_1"
        Me.DataGridViewTextBoxColumn160.Name = "DataGridViewTextBoxColumn160"
        'DataGridViewTextBoxColumn161
        Me.DataGridViewTextBoxColumn161.DataPropertyName = "DERS_ID_2"
        Me.DataGridViewTextBoxColumn161.HeaderText = "DERS_ID_2"
        Me.DataGridViewTextBoxColumn161.Name = "DataGridViewTextBoxColumn161"
        'DataGridViewTextBoxColumn162
        Me.DataGridViewTextBoxColumn162.DataPropertyName = "KISITLAMA_TIPI"
        Me.DataGridViewTextBoxColumn162.HeaderText = "KISITLAMA_TIPI"
        Me.DataGridViewTextBoxColumn162.Name = "DataGridViewTextBoxColumn162"
        'TABLO_DERS_VS_DERS_KISITLAMABindingSource1
        Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource1.DataMember = "TABLO_DERS_VS_DERS_KISITLAMA"
        Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource1.DataSource = Me.PeryodDataSet1
        'DataGridViewTextBoxColumn155
        Me.DataGridViewTextBoxColumn155.DataPropertyName = "ID"
        Me.DataGridViewTextBoxColumn155.HeaderText = "ID"
        Me.DataGridViewTextBoxColumn155.Name = "DataGridViewTextBoxColumn155"
        'DataGridViewTextBoxColumn156
        Me.DataGridViewTextBoxColumn156.DataPropertyName = "SINIF_ID"
        Me.DataGridViewTextBoxColumn156.HeaderText = "SINIF_ID"
        Me.DataGridViewTextBoxColumn156.Name = "DataGridViewTextBoxColumn156"
        'DataGridViewTextBoxColumn157
        Me.DataGridViewTextBoxColumn157.DataPropertyName = "DERS_ID"
        Me.DataGridViewTextBoxColumn157.HeaderText = "DERS_ID"
        Me.DataGridViewTextBoxColumn157.Name = "DataGridViewTextBoxColumn157"
        'DataGridViewTextBoxColumn158
        Me.DataGridViewTextBoxColumn158.DataPropertyName = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn158.HeaderText = "OGRETMEN_ID"
        Me.DataGridViewTextBoxColumn158.Name = "DataGridViewTextBoxColumn158"
        'RSODBindingSource1
        Me.RSODBindingSource1.DataMember = "RSOD"
        Me.RSODBindingSource1.DataSource = Me.PeryodDataSet1
        'DataGridViewTextBoxColumn149
        Me.DataGridViewTextBoxColumn149.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn149.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn149.Name = "DataGridViewTextBoxColumn149"
        'DataGridViewTextBoxColumn150
        Me.DataGridViewTextBoxColumn150.DataPropertyName = "SOD_ID"
        Me.DataGridViewTextBoxColumn150.HeaderText = "SOD_ID"
        Me.DataGridViewTextBoxColumn150.Name = "DataGridViewTextBoxColumn150"
        'DataGridViewTextBoxColumn151
        Me.DataGridViewTextBoxColumn151.DataPropertyName = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn151.HeaderText = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn151.Name = "DataGridViewTextBoxColumn151"
        'DataGridViewTextBoxColumn152
        Me.DataGridViewTextBoxColumn152.DataPropertyName = "SURE"
        Me.DataGridViewTextBoxColumn152.HeaderText = "SURE"
        Me.DataGridViewTextBoxColumn152.Name = "DataGridViewTextBoxColumn152"
        'DataGridViewTextBoxColumn153
        Me.DataGridViewTextBoxColumn153.DataPropertyName = "GUN_ID"
        Me.DataGridViewTextBoxColumn153.HeaderText = "GUN_ID"
        Me.DataGridViewTextBoxColumn153.Name = "DataGridViewTextBoxColumn153"
        'DataGridViewTextBoxColumn154
        Me.DataGridViewTextBoxColumn154.DataPropertyName = "SAAT_ID"
        Me.DataGridViewTextBoxColumn154.HeaderText = "SAAT_ID"
        Me.DataGridViewTextBoxColumn154.Name = "DataGridViewTextBoxColumn154"
        'DataGridViewCheckBoxColumn11
        Me.DataGridViewCheckBoxColumn11.DataPropertyName = "YERLESTIMI"
        Me.DataGridViewCheckBoxColumn11.HeaderText = "YERLESTIMI"
        Me.DataGridViewCheckBoxColumn11.Name = "DataGridViewCheckBoxColumn11"
        'DataGridViewCheckBoxColumn12
        Me.DataGridViewCheckBoxColumn12.DataPropertyName = "CAKILDIMI"
        Me.DataGridViewCheckBoxColumn12.HeaderText = "CAKILDIMI"
        Me.DataGridViewCheckBoxColumn12.Name = "DataGridViewCheckBoxColumn12"
        'TABLO_ATAMABindingSource1
        Me.TABLO_ATAMABindingSource1.DataMember = "TABLO_ATAMA"
        Me.TABLO_ATAMABindingSource1.DataSource = Me.PeryodDataSet1
        'DataGridViewTextBoxColumn132
        Me.DataGridViewTextBoxColumn132.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn132.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn132.Name = "DataGridViewTextBoxColumn132"
        'DataGridViewTextBoxColumn133
        Me.DataGridViewTextBoxColumn133.DataPropertyName = "SINIF_ID"
        Me.DataGridViewTextBoxColumn133.HeaderText = "SINIF_ID"
        Me.DataGridViewTextBoxColumn133.Name = "DataGridViewTextBoxColumn133"
        'DataGridViewTextBoxColumn134
        Me.DataGridViewTextBoxColumn134.DataPropertyName = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn134.HeaderText = "HAFTA_NO"
        Me.DataGridViewTextBoxColumn134.Name = "DataGridViewTextBoxColumn134"
        'DataGridViewTextBoxColumn135
        Me.DataGridViewTextBoxColumn135.DataPropertyName = "PAZARTESI_GIRIS"
        Me.DataGridViewTextBoxColumn135.HeaderText = "PAZARTESI_GIRIS"
        Me.DataGridViewTextBoxColumn135.Name = "DataGridViewTextBoxColumn135"
        'DataGridViewTextBoxColumn136
        Me.DataGridViewTextBoxColumn136.DataPropertyName = "PAZARTESI_CIKIS"
        Me.DataGridViewTextBoxColumn136.HeaderText = "PAZARTESI_CIKIS"
        Me.DataGridViewTextBoxColumn136.Name = "DataGridViewTextBoxColumn136"
        'DataGridViewTextBoxColumn137
        Me.DataGridViewTextBoxColumn137.DataPropertyName = "SALI_GIRIS"
        Me.DataGridViewTextBoxColumn137.HeaderText = "SALI_GIRIS"
        Me.DataGridViewTextBoxColumn137.Name = "DataGridViewTextBoxColumn137"
        'DataGridViewTextBoxColumn138
        Me.DataGridViewTextBoxColumn138.DataPropertyName = "SALI_CIKIS"
        Me.DataGridViewTextBoxColumn138.HeaderText = "SALI_CIKIS"
        Me.DataGridViewTextBoxColumn138.Name = "DataGridViewTextBoxColumn138"
        'DataGridViewTextBoxColumn139
        Me.DataGridViewTextBoxColumn139.DataPropertyName = "CARSAMBA_GIRIS"
        Me.DataGridViewTextBoxColumn139.HeaderText = "CARSAMBA_GIRIS"
        Me.DataGridViewTextBoxColumn139.Name = "DataGridViewTextBoxColumn139"
        'DataGridViewTextBoxColumn140
        Me.DataGridViewTextBoxColumn140.DataPropertyName = "CARSAMBA_CIKIS"
        Me.DataGridViewTextBoxColumn140.HeaderText = "CARSAMBA_CIKIS"
        Me.DataGridViewTextBoxColumn140.Name = "DataGridViewTextBoxColumn140"
        'DataGridViewTextBoxColumn141
        Me.DataGridViewTextBoxColumn141.DataPropertyName = "PERSEMBE_GIRIS"
        Me.DataGridViewTextBoxColumn141.HeaderText = "PERSEMBE_GIRIS"
        Me.DataGridViewTextBoxColumn141.Name = "DataGridViewTextBoxColumn141"
        'DataGridViewTextBoxColumn142
        Me.DataGridViewTextBoxColumn142.DataPropertyName = "PERSEMBE_CIKIS"
        Me.DataGridViewTextBoxColumn142.HeaderText = "PERSEMBE_CIKIS"
        Me.DataGridViewTextBoxColumn142.Name = "DataGridViewTextBoxColumn142"
        'DataGridViewTextBoxColumn143
        Me.DataGridViewTextBoxColumn143.DataPropertyName = "CUMA_GIRIS"
        Me.DataGridViewTextBoxColumn143.HeaderText = "CUMA_GIRIS"
        Me.DataGridViewTextBoxColumn143.Name = "DataGridViewTextBoxColumn143"
        'DataGridViewTextBoxColumn144
        Me.DataGridViewTextBoxColumn144.DataPropertyName = "CUMA_CIKIS"
        Me.DataGridViewTextBoxColumn144.HeaderText = "CUMA_CIKIS"
        Me.DataGridViewTextBoxColumn144.Name = "DataGridViewTextBoxColumn144"
        'DataGridViewTextBoxColumn145
        Me.DataGridViewTextBoxColumn145.DataPropertyName = "CUMARTESI_GIRIS"
        Me.DataGridViewTextBoxColumn145.HeaderText = "CUMARTESI_GIRIS"
        Me.DataGridViewTextBoxColumn145.Name = "DataGridViewTextBoxColumn145"
        'DataGridViewTextBoxColumn146
        Me.DataGridViewTextBoxColumn146.DataPropertyName = "CUMARTESI_CIKIS"
        Me.DataGridViewTextBoxColumn146.HeaderText = "CUMARTESI_CIKIS"
        Me.DataGridViewTextBoxColumn146.Name = "DataGridViewTextBoxColumn146"
        'DataGridViewTextBoxColumn147
        Me.DataGridViewTextBoxColumn147.DataPropertyName = "PAZAR_GIRIS"
        Me.DataGridViewTextBoxColumn147.HeaderText = "PAZAR_GIRIS"
        Me.DataGridViewTextBoxColumn147.Name = "DataGridViewTextBoxColumn147"
        'DataGridViewTextBoxColumn148
        Me.DataGridViewTextBoxColumn148.DataPropertyName = "PAZAR_CIKIS"
        Me.DataGridViewTextBoxColumn148.HeaderText = "PAZAR_CIKIS"
        Me.DataGridViewTextBoxColumn148.Name = "DataGridViewTextBoxColumn148"
        'TABLO_SINIF_GIRIS_CIKISBindingSource1
        Me.TABLO_SINIF_GIRIS_CIKISBindingSource1.DataMember = "TABLO_SINIF_GIRIS_CIKIS"
        Me.TABLO_SINIF_GIRIS_CIKISBindingSource1.DataSource = Me.PeryodDataSet1
        'DataGridViewTextBoxColumn125
        Me.DataGridViewTextBoxColumn125.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn125.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn125.Name = "DataGridViewTextBoxColumn125"
        'DataGridViewTextBoxColumn126
        Me.DataGridViewTextBoxColumn126.DataPropertyName = "SINIF_ADI"
        Me.DataGridViewTextBoxColumn126.HeaderText = "SINIF_ADI"
        Me.DataGridViewTextBoxColumn126.Name = "DataGridViewTextBoxColumn126"
        'DataGridViewTextBoxColumn127
        Me.DataGridViewTextBoxColumn127.DataPropertyName = "SUBE_ID"
        Me.DataGridViewTextBoxColumn127.HeaderText = "SUBE_ID"
        Me.DataGridViewTextBoxColumn127.Name = "DataGridViewTextBoxColumn127"
        'DataGridViewTextBoxColumn128
        Me.DataGridViewTextBoxColumn128.DataPropertyName = "ALAN_ID"
        Me.DataGridViewTextBoxColumn128.HeaderText = "ALAN_ID"
        Me.DataGridViewTextBoxColumn128.Name = "DataGridViewTextBoxColumn128"
        'DataGridViewTextBoxColumn129
        Me.DataGridViewTextBoxColumn129.DataPropertyName = "KAPALI_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn129.HeaderText = "KAPALI_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn129.Name = "DataGridViewTextBoxColumn129"
        'DataGridViewTextBoxColumn130
        Me.DataGridViewTextBoxColumn130.DataPropertyName = "SINIF_TIP_ID"
        Me.DataGridViewTextBoxColumn130.HeaderText = "SINIF_TIP_ID"
        Me.DataGridViewTextBoxColumn130.Name = "DataGridViewTextBoxColumn130"
        'DataGridViewCheckBoxColumn10
        Me.DataGridViewCheckBoxColumn10.DataPropertyName = "YEMEK_UYGULANIYOR"
        Me.DataGridViewCheckBoxColumn10.HeaderText = "YEMEK_UYGULANIYOR"
        Me.DataGridViewCheckBoxColumn10.Name = "DataGridViewCheckBoxColumn10"
        'DataGridViewTextBoxColumn131
        Me.DataGridViewTextBoxColumn131.DataPropertyName = "YEMEK_SAATI"
        Me.DataGridViewTextBoxColumn131.HeaderText = "YEMEK_SAATI"
        Me.DataGridViewTextBoxColumn131.Name = "DataGridViewTextBoxColumn131"
        'TABLO_SINIFBindingSource1
        Me.TABLO_SINIFBindingSource1.DataMember = "TABLO_SINIF"
        Me.TABLO_SINIFBindingSource1.DataSource = Me.PeryodDataSet1
        'DataGridViewTextBoxColumn109
        Me.DataGridViewTextBoxColumn109.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn109.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn109.Name = "DataGridViewTextBoxColumn109"
        'DataGridViewTextBoxColumn110
        Me.DataGridViewTextBoxColumn110.DataPropertyName = "ADI"
        Me.DataGridViewTextBoxColumn110.HeaderText = "ADI"
        Me.DataGridViewTextBoxColumn110.Name = "DataGridViewTextBoxColumn110"
        'DataGridViewTextBoxColumn111
        Me.DataGridViewTextBoxColumn111.DataPropertyName = "KODU"
        Me.DataGridViewTextBoxColumn111.HeaderText = "KODU"
        Me.DataGridViewTextBoxColumn111.Name = "DataGridViewTextBoxColumn111"
        'DataGridViewTextBoxColumn112
        Me.DataGridViewTextBoxColumn112.DataPropertyName = "BRANSI"
        Me.DataGridViewTextBoxColumn112.HeaderText = "BRANSI"
        Me.DataGridViewTextBoxColumn112.Name = "DataGridViewTextBoxColumn112"
        'DataGridViewTextBoxColumn113
        Me.DataGridViewTextBoxColumn113.DataPropertyName = "UNVAN_ID"
        Me.DataGridViewTextBoxColumn113.HeaderText = "UNVAN_ID"
        Me.DataGridViewTextBoxColumn113.Name = "DataGridViewTextBoxColumn113"
        'DataGridViewTextBoxColumn114
        Me.DataGridViewTextBoxColumn114.DataPropertyName = "NOBET_GUN_ID"
        Me.DataGridViewTextBoxColumn114.HeaderText = "NOBET_GUN_ID"
        Me.DataGridViewTextBoxColumn114.Name = "DataGridViewTextBoxColumn114"
        'DataGridViewTextBoxColumn115
        Me.DataGridViewTextBoxColumn115.DataPropertyName = "SAGP"
        Me.DataGridViewTextBoxColumn115.HeaderText = "SAGP"
        Me.DataGridViewTextBoxColumn115.Name = "DataGridViewTextBoxColumn115"
        'DataGridViewTextBoxColumn116
        Me.DataGridViewTextBoxColumn116.DataPropertyName = "MAX_SAAT_ADEDI"
        Me.DataGridViewTextBoxColumn116.HeaderText = "MAX_SAAT_ADEDI"
        Me.DataGridViewTextBoxColumn116.Name = "DataGridViewTextBoxColumn116"
        'DataGridViewTextBoxColumn117
        Me.DataGridViewTextBoxColumn117.DataPropertyName = "MAX_KARNIYARIK_ADEDI"
        Me.DataGridViewTextBoxColumn117.HeaderText = "MAX_KARNIYARIK_ADEDI"
        Me.DataGridViewTextBoxColumn117.Name = "DataGridViewTextBoxColumn117"
        'DataGridViewTextBoxColumn118
        Me.DataGridViewTextBoxColumn118.DataPropertyName = "KAPALI_SAAT_TABLOSU_1"
        Me.DataGridViewTextBoxColumn118.HeaderText = "KAPALI_SAAT_TABLOSU_1"
        Me.DataGridViewTextBoxColumn118.Name = "DataGridViewTextBoxColumn118"
        'DataGridViewTextBoxColumn119
        Me.DataGridViewTextBoxColumn119.DataPropertyName = "KAPALI_SAAT_TABLOSU_2"
        Me.DataGridViewTextBoxColumn119.HeaderText = "KAPALI_SAAT_TABLOSU_2"
        Me.DataGridViewTextBoxColumn119.Name = "DataGridViewTextBoxColumn119"
        'DataGridViewTextBoxColumn120
        Me.DataGridViewTextBoxColumn120.DataPropertyName = "KAPALI_SAAT_TABLOSU_3"
        Me.DataGridViewTextBoxColumn120.HeaderText = "KAPALI_SAAT_TABLOSU_3"
        Me.DataGridViewTextBoxColumn120.Name = "DataGridViewTextBoxColumn120"
        'DataGridViewTextBoxColumn121
        Me.DataGridViewTextBoxColumn121.DataPropertyName = "KAPALI_SAAT_TABLOSU_4"
        Me.DataGridViewTextBoxColumn121.HeaderText = "KAPALI_SAAT_TABLOSU_4"
        Me.DataGridViewTextBoxColumn121.Name = "DataGridViewTextBoxColumn121"
        'DataGridViewTextBoxColumn122
        Me.DataGridViewTextBoxColumn122.DataPropertyName = "KAPALI_SAAT_TABLOSU_5"
        Me.DataGridViewTextBoxColumn122.HeaderText = "KAPALI_SAAT_TABLOSU_5"
        Me.DataGridViewTextBoxColumn122.Name = "DataGridViewTextBoxColumn122"
        'DataGridViewTextBoxColumn123
        Me.DataGridViewTextBoxColumn123.DataPropertyName = "KAPALI_SAAT_TABLOSU_6"
        Me.DataGridViewTextBoxColumn123.HeaderText = "KAPALI_SAAT_TABLOSU_6"
        Me.DataGridViewTextBoxColumn123.Name = "DataGridViewTextBoxColumn123"
        'DataGridViewTextBoxColumn124
        Me.DataGridViewTextBoxColumn124.DataPropertyName = "NOBET_YERI"
        Me.DataGridViewTextBoxColumn124.HeaderText = "NOBET_YERI"
        Me.DataGridViewTextBoxColumn124.Name = "DataGridViewTextBoxColumn124"
        'TABLO_OGRETMENBindingSource1
        Me.TABLO_OGRETMENBindingSource1.DataMember = "TABLO_OGRETMEN"
        Me.TABLO_OGRETMENBindingSource1.DataSource = Me.PeryodDataSet1
        'DataGridViewTextBoxColumn75
        Me.DataGridViewTextBoxColumn75.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn75.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn75.Name = "DataGridViewTextBoxColumn75"
        'DataGridViewTextBoxColumn76
        Me.DataGridViewTextBoxColumn76.DataPropertyName = "DERS_ADI"
        Me.DataGridViewTextBoxColumn76.HeaderText = "DERS_ADI"
        Me.DataGridViewTextBoxColumn76.Name = "DataGridViewTextBoxColumn76"
        'DataGridViewTextBoxColumn77
        Me.DataGridViewTextBoxColumn77.DataPropertyName = "DERS_KISA_ADI"
        Me.DataGridViewTextBoxColumn77.HeaderText = "DERS_KISA_ADI"
        Me.DataGridViewTextBoxColumn77.Name = "DataGridViewTextBoxColumn77"
        'DataGridViewTextBoxColumn78
        Me.DataGridViewTextBoxColumn78.DataPropertyName = "HDS"
        Me.DataGridViewTextBoxColumn78.HeaderText = "HDS"
        Me.DataGridViewTextBoxColumn78.Name = "DataGridViewTextBoxColumn78"
        'DataGridViewTextBoxColumn100
        Me.DataGridViewTextBoxColumn100.DataPropertyName = "DAGILIM_1"
        Me.DataGridViewTextBoxColumn100.HeaderText = "DAGILIM_1"
        Me.DataGridViewTextBoxColumn100.Name = "DataGridViewTextBoxColumn100"
        'DataGridViewTextBoxColumn101
        Me.DataGridViewTextBoxColumn101.DataPropertyName = "DAGILIM_2"
        Me.DataGridViewTextBoxColumn101.HeaderText = "DAGILIM_2"
        Me.DataGridViewTextBoxColumn101.Name = "DataGridViewTextBoxColumn101"
        'DataGridViewTextBoxColumn102
        Me.DataGridViewTextBoxColumn102.DataPropertyName = "DAGILIM_3"
        Me.DataGridViewTextBoxColumn102.HeaderText = "DAGILIM_3"
        Me.DataGridViewTextBoxColumn102.Name = "DataGridViewTextBoxColumn102"
        'DataGridViewTextBoxColumn103
        Me.DataGridViewTextBoxColumn103.DataPropertyName = "DAGILIM_4"
        Me.DataGridViewTextBoxColumn103.HeaderText = "DAGILIM_4"
        Me.DataGridViewTextBoxColumn103.Name = "DataGridViewTextBoxColumn103"
        'DataGridViewTextBoxColumn104
        Me.DataGridViewTextBoxColumn104.DataPropertyName = "DAGILIM_5"
        Me.DataGridViewTextBoxColumn104.HeaderText = "DAGILIM_5"
        Me.DataGridViewTextBoxColumn104.Name = "DataGridViewTextBoxColumn104"
        'DataGridViewTextBoxColumn105
        Me.DataGridViewTextBoxColumn105.DataPropertyName = "DAGILIM_6"
        Me.DataGridViewTextBoxColumn105.HeaderText = "DAGILIM_6"
        Me.DataGridViewTextBoxColumn105.Name = "DataGridViewTextBoxColumn105"
        'DataGridViewTextBoxColumn106
        Me.DataGridViewTextBoxColumn106.DataPropertyName = "DAGILIM_7"
        Me.DataGridViewTextBoxColumn106.HeaderText = "DAGILIM_7"
        Me.DataGridViewTextBoxColumn106.Name = "DataGridViewTextBoxColumn106"
        'DataGridViewCheckBoxColumn8
        Me.DataGridViewCheckBoxColumn8.DataPropertyName = "BOLUNEBILIR"
        Me.DataGridViewCheckBoxColumn8.HeaderText = "BOLUNEBILIR"
        Me.DataGridViewCheckBoxColumn8.Name = "DataGridViewCheckBoxColumn8"
        'DataGridViewCheckBoxColumn9
        Me.DataGridViewCheckBoxColumn9.DataPropertyName = "BIRLESEBILIR"
        Me.DataGridViewCheckBoxColumn9.HeaderText = "BIRLESEBILIR"
        Me.DataGridViewCheckBoxColumn9.Name = "DataGridViewCheckBoxColumn9"
        'DataGridViewTextBoxColumn107
        Me.DataGridViewTextBoxColumn107.DataPropertyName = "DERS_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn107.HeaderText = "DERS_SAAT_TABLOSU"
        Me.DataGridViewTextBoxColumn107.Name = "DataGridViewTextBoxColumn107"
        'DataGridViewTextBoxColumn108
        Me.DataGridViewTextBoxColumn108.DataPropertyName = "RENK"
        Me.DataGridViewTextBoxColumn108.HeaderText = "RENK"
        Me.DataGridViewTextBoxColumn108.Name = "DataGridViewTextBoxColumn108"
        'TABLO_DERSBindingSource1
        Me.TABLO_DERSBindingSource1.DataMember = "TABLO_DERS"
        Me.TABLO_DERSBindingSource1.DataSource = Me.PeryodDataSet1
        'DataGridViewTextBoxColumn73
        Me.DataGridViewTextBoxColumn73.DataPropertyName = "INDEX"
        Me.DataGridViewTextBoxColumn73.HeaderText = "INDEX"
        Me.DataGridViewTextBoxColumn73.Name = "DataGridViewTextBoxColumn73"
        'DataGridViewTextBoxColumn74
        Me.DataGridViewTextBoxColumn74.DataPropertyName = "SAAT_ADI"
        Me.DataGridViewTextBoxColumn74.HeaderText = "SAAT_ADI"
        Me.DataGridViewTextBoxColumn74.Name = "DataGridViewTextBoxColumn74"
        'DataGridViewCheckBoxColumn7
        Me.DataGridViewCheckBoxColumn7.DataPropertyName = "HAFTA_ICI"
        Me.DataGridViewCheckBoxColumn7.HeaderText = "HAFTA_ICI"
        Me.DataGridViewCheckBoxColumn7.Name = "DataGridViewCheckBoxColumn7"
        'TABLO_SAATBindingSource1
        Me.TABLO_SAATBindingSource1.DataMember = "TABLO_SAAT"
        Me.TABLO_SAATBindingSource1.DataSource = Me.PeryodDataSet1
        'TABLO_SAATTableAdapter1
        Me.TABLO_SAATTableAdapter1.ClearBeforeFill = True
        'TableAdapterManager2
        Me.TableAdapterManager2.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager2.CARSAF_SAATTableAdapter = Nothing
        Me.TableAdapterManager2.GUN_OGRETMENTableAdapter = Nothing
        Me.TableAdapterManager2.GUN_SINIFTableAdapter = Nothing
        Me.TableAdapterManager2.MSysCompactErrorTableAdapter = Nothing
        Me.TableAdapterManager2.OGRETMEN_CARSAFTableAdapter = Nothing
        Me.TableAdapterManager2.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter = Nothing
        Me.TableAdapterManager2.RSODTableAdapter = Me.RSODTableAdapter1
        Me.TableAdapterManager2.SINIF_CARSAFTableAdapter = Nothing
        Me.TableAdapterManager2.SINIF_HAFTALIK_DERS_PROGRAMITableAdapter = Nothing
        Me.TableAdapterManager2.TABLO_ATAMATableAdapter = Me.TABLO_ATAMATableAdapter1
        Me.TableAdapterManager2.TABLO_DERS_SAATI_KISITLAMATableAdapter = Nothing
        Me.TableAdapterManager2.TABLO_DERS_VS_DERS_KISITLAMATableAdapter = Me.TABLO_DERS_VS_DERS_KISITLAMATableAdapter1
        Me.TableAdapterManager2.TABLO_DERSTableAdapter = Me.TABLO_DERSTableAdapter1
        Me.TableAdapterManager2.TABLO_GUNTableAdapter = Nothing
        Me.TableAdapterManager2.TABLO_OGRETMEN_UNVANTableAdapter = Nothing
        Me.TableAdapterManager2.TABLO_OGRETMENTableAdapter = Me.TABLO_OGRETMENTableAdapter1
        Me.TableAdapterManager2.TABLO_SAATTableAdapter = Me.TABLO_SAATTableAdapter1
        Me.TableAdapterManager2.TABLO_SINIF_GIRIS_CIKISTableAdapter = Me.TABLO_SINIF_GIRIS_CIKISTableAdapter1
        Me.TableAdapterManager2.TABLO_SINIF_KADROTableAdapter = Nothing
        Me.TableAdapterManager2.TABLO_SINIFTableAdapter = Me.TABLO_SINIFTableAdapter1
        Me.TableAdapterManager2.TABLO_SODTableAdapter = Me.TABLO_SODTableAdapter1
        Me.TableAdapterManager2.UpdateOrder = ValbeZa.peryodDataSet1TableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        'RSODTableAdapter1
        Me.RSODTableAdapter1.ClearBeforeFill = True
        'TABLO_ATAMATableAdapter1
        Me.TABLO_ATAMATableAdapter1.ClearBeforeFill = True
        'TABLO_DERS_VS_DERS_KISITLAMATableAdapter1
        Me.TABLO_DERS_VS_DERS_KISITLAMATableAdapter1.ClearBeforeFill = True
        'TABLO_DERSTableAdapter1
        Me.TABLO_DERSTableAdapter1.ClearBeforeFill = True
        'TABLO_OGRETMENTableAdapter1
        Me.TABLO_OGRETMENTableAdapter1.ClearBeforeFill = True
        'TABLO_SINIF_GIRIS_CIKISTableAdapter1
        Me.TABLO_SINIF_GIRIS_CIKISTableAdapter1.ClearBeforeFill = True
        'TABLO_SINIFTableAdapter1
        Me.TABLO_SINIFTableAdapter1.ClearBeforeFill = True
        'TABLO_SODTableAdapter1
        Me.TABLO_SODTableAdapter1.ClearBeforeFill = True
        'Form38
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(361, 185)
        Me.Controls.Add(Me.TABLO_SODDataGridView1)
        Me.Controls.Add(Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView1)
        Me.Controls.Add(Me.RSODDataGridView1)
        Me.Controls.Add(Me.TABLO_ATAMADataGridView1)
        Me.Controls.Add(Me.TABLO_SINIF_GIRIS_CIKISDataGridView1)
        Me.Controls.Add(Me.TABLO_SINIFDataGridView1)
        Me.Controls.Add(Me.TABLO_OGRETMENDataGridView1)
        Me.Controls.Add(Me.TABLO_DERSDataGridView1)
        Me.Controls.Add(Me.TABLO_SAATDataGridView1)
        Me.Controls.Add(Me.verbak)
        Me.Controls.Add(Me.KurumBilgiDataGridView)
        Me.Controls.Add(Me.TABLO_SODDataGridView)
        Me.Controls.Add(Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView)
        Me.Controls.Add(Me.TABLO_ATAMADataGridView)
        Me.Controls.Add(Me.RSODDataGridView)
        Me.Controls.Add(Me.TABLO_SINIF_GIRIS_CIKISDataGridView)
        Me.Controls.Add(Me.TABLO_SINIFDataGridView)
        Me.Controls.Add(Me.TABLO_OGRETMENDataGridView)
        Me.Controls.Add(Me.TABLO_DERSDataGridView)
        Me.Controls.Add(Me.TABLO_SAATDataGridView)
        Me.Controls.Add(Me.ExcelBekle)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.VeriyoluTextBox)
        Me.Controls.Add(Me.Button3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form38"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ICE AKTAR"
        CType(Me.TABLO_SAATDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERSDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_OGRETMENDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIFDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIF_GIRIS_CIKISDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RSODDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_ATAMADataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SODDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AsistanDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurumBilgiBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KurumBilgiDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SAATDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERSDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_OGRETMENDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIFDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIF_GIRIS_CIKISDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_ATAMADataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RSODDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERS_VS_DERS_KISITLAMADataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SODDataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SODBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeryodDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_ATAMABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RSODBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIF_GIRIS_CIKISBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_OGRETMENBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERSBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SAATBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GUN_OGRETMENBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GUN_SINIFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OGRETMEN_CARSAFBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SODBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeryodDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERS_VS_DERS_KISITLAMABindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RSODBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_ATAMABindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIF_GIRIS_CIKISBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SINIFBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_OGRETMENBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_DERSBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TABLO_SAATBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RSODDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TABLO_ATAMADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TABLO_DERS_VS_DERS_KISITLAMADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents TABLO_SODDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents KurumBilgiBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TableAdapterManager1 As ValbeZa.AsistanDataSetTableAdapters.TableAdapterManager
    Friend WithEvents KurumBilgiDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn66 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn67 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn68 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn69 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn70 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn71 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn72 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents verbak As System.Windows.Forms.Label
    Friend WithEvents TABLO_SAATDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TABLO_DERSDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TABLO_OGRETMENDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TABLO_SINIFDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TABLO_SINIF_GIRIS_CIKISDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TABLO_ATAMADataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents RSODDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TABLO_DERS_VS_DERS_KISITLAMADataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TABLO_SODDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn83 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn84 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn85 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn86 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn87 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn88 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn89 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn90 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn91 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn92 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn93 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn94 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn95 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn96 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn97 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn98 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn99 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLO_SODBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn79 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn80 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn81 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn82 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLO_DERS_VS_DERS_KISITLAMABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn60 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn61 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn62 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn63 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn64 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn65 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn5 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn6 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TABLO_ATAMABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn56 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn57 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn58 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn59 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RSODBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GUN_OGRETMENTableAdapter As ValbeZa.peryodDataSetTableAdapters.GUN_OGRETMENTableAdapter
    Friend WithEvents GUN_SINIFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GUN_SINIFTableAdapter As ValbeZa.peryodDataSetTableAdapters.GUN_SINIFTableAdapter
    Friend WithEvents OGRETMEN_CARSAFBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OGRETMEN_CARSAFTableAdapter As ValbeZa.peryodDataSetTableAdapters.OGRETMEN_CARSAFTableAdapter
    Friend WithEvents OGRETMEN_HAFTALIK_DERS_PROGRAMIBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter As ValbeZa.peryodDataSetTableAdapters.OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
    Friend WithEvents RSODTableAdapter As ValbeZa.peryodDataSetTableAdapters.RSODTableAdapter
    Friend WithEvents TABLO_ATAMATableAdapter As ValbeZa.peryodDataSetTableAdapters.TABLO_ATAMATableAdapter
    Friend WithEvents TABLO_DERS_VS_DERS_KISITLAMATableAdapter As ValbeZa.peryodDataSetTableAdapters.TABLO_DERS_VS_DERS_KISITLAMATableAdapter
    Friend WithEvents TABLO_SODTableAdapter As ValbeZa.peryodDataSetTableAdapters.TABLO_SODTableAdapter
    Friend WithEvents DataGridViewTextBoxColumn163 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn164 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn165 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn166 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn167 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn168 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn169 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn170 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn171 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn172 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn173 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn174 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn175 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn176 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn177 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn178 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLO_SODBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents PeryodDataSet1 As ValbeZa.peryodDataSet1
    Friend WithEvents DataGridViewTextBoxColumn159 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn160 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn161 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn162 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLO_DERS_VS_DERS_KISITLAMABindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn155 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn156 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn157 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn158 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RSODBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn149 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn150 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn151 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn152 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn153 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn154 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn11 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn12 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TABLO_ATAMABindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn132 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn133 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn134 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn135 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn136 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn137 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn138 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn139 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn140 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn141 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn142 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn143 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn144 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn145 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn146 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn147 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn148 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLO_SINIF_GIRIS_CIKISBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn125 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn126 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn127 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn128 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn129 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn130 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn10 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn131 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLO_SINIFBindingSource1 As System.Windows.Forms.BindingSource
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
    Friend WithEvents DataGridViewTextBoxColumn121 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn122 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn123 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn124 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLO_OGRETMENBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn75 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn76 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn77 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn78 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn100 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn101 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn102 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn103 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn104 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn105 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn106 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn8 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn9 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn107 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn108 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TABLO_DERSBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DataGridViewTextBoxColumn73 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn74 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewCheckBoxColumn7 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents TABLO_SAATBindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents TABLO_SAATTableAdapter1 As ValbeZa.peryodDataSet1TableAdapters.TABLO_SAATTableAdapter
    Friend WithEvents TableAdapterManager2 As ValbeZa.peryodDataSet1TableAdapters.TableAdapterManager
    Friend WithEvents RSODTableAdapter1 As ValbeZa.peryodDataSet1TableAdapters.RSODTableAdapter
    Friend WithEvents TABLO_ATAMATableAdapter1 As ValbeZa.peryodDataSet1TableAdapters.TABLO_ATAMATableAdapter
    Friend WithEvents TABLO_DERS_VS_DERS_KISITLAMATableAdapter1 As ValbeZa.peryodDataSet1TableAdapters.TABLO_DERS_VS_DERS_KISITLAMATableAdapter
    Friend WithEvents TABLO_DERSTableAdapter1 As ValbeZa.peryodDataSet1TableAdapters.TABLO_DERSTableAdapter
    Friend WithEvents TABLO_OGRETMENTableAdapter1 As ValbeZa.peryodDataSet1TableAdapters.TABLO_OGRETMENTableAdapter
    Friend WithEvents TABLO_SINIF_GIRIS_CIKISTableAdapter1 As ValbeZa.peryodDataSet1TableAdapters.TABLO_SINIF_GIRIS_CIKISTableAdapter
    Friend WithEvents TABLO_SINIFTableAdapter1 As ValbeZa.peryodDataSet1TableAdapters.TABLO_SINIFTableAdapter
    Friend WithEvents TABLO_SODTableAdapter1 As ValbeZa.peryodDataSet1TableAdapters.TABLO_SODTableAdapter
End Class
