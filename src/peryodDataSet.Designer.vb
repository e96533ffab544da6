Option Strict Off
Option Explicit On

''' <summary>The timetable program's database (Tampon\peryod.mdb, copied from the path in KurumBilgi.vt_yolu); its adapters
''' read it as SQLite through VeriTabani.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class peryodDataSet
    Inherits Global.System.Data.DataSet
    
    Public Sub New()
        MyBase.New()
        Me.DataSetName = "peryodDataSet"
        Me.Tables.Add(New TABLO_DERSDataTable())
        Me.Tables.Add(New TABLO_SAATDataTable())
        Me.Tables.Add(New TABLO_OGRETMENDataTable())
        Me.Tables.Add(New TABLO_SINIFDataTable())
        Me.Tables.Add(New TABLO_SODDataTable())
        Me.Tables.Add(New TABLO_ATAMADataTable())
        Me.Tables.Add(New RSODDataTable())
        Me.Tables.Add(New CARSAF_SAATDataTable())
        Me.Tables.Add(New TABLO_SINIF_GIRIS_CIKISDataTable())
        Me.Tables.Add(New TABLO_DERS_VS_DERS_KISITLAMADataTable())
        Me.Tables.Add(New SINIF_HAFTALIK_DERS_PROGRAMIDataTable())
        Me.Tables.Add(New GUN_OGRETMENDataTable())
        Me.Tables.Add(New GUN_SINIFDataTable())
        Me.Tables.Add(New OGRETMEN_CARSAFDataTable())
        Me.Tables.Add(New OGRETMEN_HAFTALIK_DERS_PROGRAMIDataTable())
        Me.Tables.Add(New SINIF_CARSAFDataTable())
        Me.Tables.Add(New TABLO_DERS_SAATI_KISITLAMADataTable())
        Me.Tables.Add(New TABLO_GUNDataTable())
        Me.Tables.Add(New TABLO_OGRETMEN_UNVANDataTable())
        Me.Tables.Add(New TABLO_SINIF_KADRODataTable())
    End Sub
    
    Public ReadOnly Property TABLO_DERS() As TABLO_DERSDataTable
        Get
            Return CType(Me.Tables("TABLO_DERS"), TABLO_DERSDataTable)
        End Get
    End Property
    
    Public ReadOnly Property TABLO_SAAT() As TABLO_SAATDataTable
        Get
            Return CType(Me.Tables("TABLO_SAAT"), TABLO_SAATDataTable)
        End Get
    End Property
    
    Public ReadOnly Property TABLO_OGRETMEN() As TABLO_OGRETMENDataTable
        Get
            Return CType(Me.Tables("TABLO_OGRETMEN"), TABLO_OGRETMENDataTable)
        End Get
    End Property
    
    Public ReadOnly Property TABLO_SINIF() As TABLO_SINIFDataTable
        Get
            Return CType(Me.Tables("TABLO_SINIF"), TABLO_SINIFDataTable)
        End Get
    End Property
    
    Public ReadOnly Property TABLO_SOD() As TABLO_SODDataTable
        Get
            Return CType(Me.Tables("TABLO_SOD"), TABLO_SODDataTable)
        End Get
    End Property
    
    Public ReadOnly Property TABLO_ATAMA() As TABLO_ATAMADataTable
        Get
            Return CType(Me.Tables("TABLO_ATAMA"), TABLO_ATAMADataTable)
        End Get
    End Property
    
    Public ReadOnly Property RSOD() As RSODDataTable
        Get
            Return CType(Me.Tables("RSOD"), RSODDataTable)
        End Get
    End Property
    
    Public ReadOnly Property CARSAF_SAAT() As CARSAF_SAATDataTable
        Get
            Return CType(Me.Tables("CARSAF_SAAT"), CARSAF_SAATDataTable)
        End Get
    End Property
    
    Public ReadOnly Property TABLO_SINIF_GIRIS_CIKIS() As TABLO_SINIF_GIRIS_CIKISDataTable
        Get
            Return CType(Me.Tables("TABLO_SINIF_GIRIS_CIKIS"), TABLO_SINIF_GIRIS_CIKISDataTable)
        End Get
    End Property
    
    Public ReadOnly Property TABLO_DERS_VS_DERS_KISITLAMA() As TABLO_DERS_VS_DERS_KISITLAMADataTable
        Get
            Return CType(Me.Tables("TABLO_DERS_VS_DERS_KISITLAMA"), TABLO_DERS_VS_DERS_KISITLAMADataTable)
        End Get
    End Property
    
    Public ReadOnly Property SINIF_HAFTALIK_DERS_PROGRAMI() As SINIF_HAFTALIK_DERS_PROGRAMIDataTable
        Get
            Return CType(Me.Tables("SINIF_HAFTALIK_DERS_PROGRAMI"), SINIF_HAFTALIK_DERS_PROGRAMIDataTable)
        End Get
    End Property
    
    Public ReadOnly Property GUN_OGRETMEN() As GUN_OGRETMENDataTable
        Get
            Return CType(Me.Tables("GUN_OGRETMEN"), GUN_OGRETMENDataTable)
        End Get
    End Property
    
    Public ReadOnly Property GUN_SINIF() As GUN_SINIFDataTable
        Get
            Return CType(Me.Tables("GUN_SINIF"), GUN_SINIFDataTable)
        End Get
    End Property
    
    Public ReadOnly Property OGRETMEN_CARSAF() As OGRETMEN_CARSAFDataTable
        Get
            Return CType(Me.Tables("OGRETMEN_CARSAF"), OGRETMEN_CARSAFDataTable)
        End Get
    End Property
    
    Public ReadOnly Property OGRETMEN_HAFTALIK_DERS_PROGRAMI() As OGRETMEN_HAFTALIK_DERS_PROGRAMIDataTable
        Get
            Return CType(Me.Tables("OGRETMEN_HAFTALIK_DERS_PROGRAMI"), OGRETMEN_HAFTALIK_DERS_PROGRAMIDataTable)
        End Get
    End Property
    
    Public ReadOnly Property SINIF_CARSAF() As SINIF_CARSAFDataTable
        Get
            Return CType(Me.Tables("SINIF_CARSAF"), SINIF_CARSAFDataTable)
        End Get
    End Property
    
    Public ReadOnly Property TABLO_DERS_SAATI_KISITLAMA() As TABLO_DERS_SAATI_KISITLAMADataTable
        Get
            Return CType(Me.Tables("TABLO_DERS_SAATI_KISITLAMA"), TABLO_DERS_SAATI_KISITLAMADataTable)
        End Get
    End Property
    
    Public ReadOnly Property TABLO_GUN() As TABLO_GUNDataTable
        Get
            Return CType(Me.Tables("TABLO_GUN"), TABLO_GUNDataTable)
        End Get
    End Property
    
    Public ReadOnly Property TABLO_OGRETMEN_UNVAN() As TABLO_OGRETMEN_UNVANDataTable
        Get
            Return CType(Me.Tables("TABLO_OGRETMEN_UNVAN"), TABLO_OGRETMEN_UNVANDataTable)
        End Get
    End Property
    
    Public ReadOnly Property TABLO_SINIF_KADRO() As TABLO_SINIF_KADRODataTable
        Get
            Return CType(Me.Tables("TABLO_SINIF_KADRO"), TABLO_SINIF_KADRODataTable)
        End Get
    End Property
    
    Partial Public Class TABLO_DERSDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TABLO_DERS")
            Me.Columns.Add("INDEX", GetType(String))
            Me.Columns.Add("DERS_ADI", GetType(String))
            Me.Columns.Add("DERS_KISA_ADI", GetType(String))
            Me.Columns.Add("HDS", GetType(String))
            Me.Columns.Add("DAGILIM_1", GetType(String))
            Me.Columns.Add("DAGILIM_2", GetType(String))
            Me.Columns.Add("DAGILIM_3", GetType(String))
            Me.Columns.Add("DAGILIM_4", GetType(String))
            Me.Columns.Add("DAGILIM_5", GetType(String))
            Me.Columns.Add("DAGILIM_6", GetType(String))
            Me.Columns.Add("DAGILIM_7", GetType(String))
            Me.Columns.Add("BOLUNEBILIR", GetType(Boolean))
            Me.Columns.Add("BIRLESEBILIR", GetType(Boolean))
            Me.Columns.Add("RENK", GetType(String))
            Me.Columns.Add("DERS_SAAT_TABLOSU", GetType(String))
        End Sub
    End Class
    
    Partial Public Class TABLO_SAATDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TABLO_SAAT")
            Me.Columns.Add("INDEX", GetType(Integer))
            Me.Columns.Add("SAAT_ADI", GetType(String))
            Me.Columns.Add("HAFTA_ICI", GetType(Boolean))
        End Sub
    End Class
    
    Partial Public Class TABLO_OGRETMENDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TABLO_OGRETMEN")
            Me.Columns.Add("INDEX", GetType(String))
            Me.Columns.Add("ADI", GetType(String))
            Me.Columns.Add("KODU", GetType(String))
            Me.Columns.Add("BRANSI", GetType(String))
            Me.Columns.Add("UNVAN_ID", GetType(String))
            Me.Columns.Add("NOBET_GUN_ID", GetType(String))
            Me.Columns.Add("MAX_SAAT_ADEDI", GetType(String))
            Me.Columns.Add("MAX_KARNIYARIK_ADEDI", GetType(String))
            Me.Columns.Add("KAPALI_SAAT_TABLOSU_1", GetType(String))
            Me.Columns.Add("KAPALI_SAAT_TABLOSU_2", GetType(String))
            Me.Columns.Add("KAPALI_SAAT_TABLOSU_3", GetType(String))
            Me.Columns.Add("KAPALI_SAAT_TABLOSU_4", GetType(String))
            Me.Columns.Add("KAPALI_SAAT_TABLOSU_5", GetType(String))
            Me.Columns.Add("KAPALI_SAAT_TABLOSU_6", GetType(String))
            Me.Columns.Add("NOBET_YERI", GetType(String))
            Me.Columns.Add("SAGP", GetType(String))
        End Sub
    End Class
    
    Partial Public Class TABLO_SINIFDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TABLO_SINIF")
            Me.Columns.Add("INDEX", GetType(String))
            Me.Columns.Add("SINIF_ADI", GetType(String))
            Me.Columns.Add("SUBE_ID", GetType(String))
            Me.Columns.Add("ALAN_ID", GetType(String))
            Me.Columns.Add("KAPALI_SAAT_TABLOSU", GetType(String))
            Me.Columns.Add("SINIF_TIP_ID", GetType(String))
            Me.Columns.Add("YEMEK_UYGULANIYOR", GetType(Boolean))
            Me.Columns.Add("YEMEK_SAATI", GetType(String))
        End Sub
    End Class
    
    Partial Public Class TABLO_SODDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TABLO_SOD")
            Me.Columns.Add("INDEX", GetType(String))
            Me.Columns.Add("OGRETMEN_SAYISI", GetType(String))
            Me.Columns.Add("SINIF_ID", GetType(String))
            Me.Columns.Add("OGRETMEN_ID", GetType(String))
            Me.Columns.Add("OGRETMEN_ID_1", GetType(String))
            Me.Columns.Add("OGRETMEN_ID_2", GetType(String))
            Me.Columns.Add("OGRETMEN_ID_3", GetType(String))
            Me.Columns.Add("OGRETMEN_ID_4", GetType(String))
            Me.Columns.Add("OGRETMEN_ID_5", GetType(String))
            Me.Columns.Add("DERS_ID", GetType(String))
            Me.Columns.Add("HAFTA_NO", GetType(String))
            Me.Columns.Add("SINIF_ID_1", GetType(String))
            Me.Columns.Add("SINIF_ID_2", GetType(String))
            Me.Columns.Add("SINIF_ID_3", GetType(String))
            Me.Columns.Add("SINIF_ID_4", GetType(String))
            Me.Columns.Add("SINIF_ID_5", GetType(String))
            Me.Columns.Add("SINIF_SAYISI", GetType(String))
        End Sub
    End Class
    
    Partial Public Class TABLO_ATAMADataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TABLO_ATAMA")
            Me.Columns.Add("INDEX", GetType(String))
            Me.Columns.Add("SOD_ID", GetType(String))
            Me.Columns.Add("HAFTA_NO", GetType(String))
            Me.Columns.Add("SURE", GetType(Integer))
            Me.Columns.Add("GUN_ID", GetType(Integer))
            Me.Columns.Add("SAAT_ID", GetType(Integer))
            Me.Columns.Add("YERLESTIMI", GetType(Boolean))
            Me.Columns.Add("CAKILDIMI", GetType(Boolean))
        End Sub
    End Class
    
    Partial Public Class RSODDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("RSOD")
            Me.Columns.Add("ID", GetType(String))
            Me.Columns.Add("SINIF_ID", GetType(String))
            Me.Columns.Add("DERS_ID", GetType(String))
            Me.Columns.Add("OGRETMEN_ID", GetType(String))
        End Sub
    End Class
    
    Partial Public Class CARSAF_SAATDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("CARSAF_SAAT")
            Me.Columns.Add("SAAT_ADI", GetType(String))
        End Sub
    End Class
    
    Partial Public Class TABLO_SINIF_GIRIS_CIKISDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TABLO_SINIF_GIRIS_CIKIS")
            Me.Columns.Add("INDEX", GetType(String))
            Me.Columns.Add("SINIF_ID", GetType(String))
            Me.Columns.Add("HAFTA_NO", GetType(String))
            Me.Columns.Add("PAZARTESI_GIRIS", GetType(String))
            Me.Columns.Add("PAZARTESI_CIKIS", GetType(String))
            Me.Columns.Add("SALI_GIRIS", GetType(String))
            Me.Columns.Add("SALI_CIKIS", GetType(String))
            Me.Columns.Add("CARSAMBA_GIRIS", GetType(String))
            Me.Columns.Add("CARSAMBA_CIKIS", GetType(String))
            Me.Columns.Add("PERSEMBE_GIRIS", GetType(String))
            Me.Columns.Add("PERSEMBE_CIKIS", GetType(String))
            Me.Columns.Add("CUMA_GIRIS", GetType(String))
            Me.Columns.Add("CUMA_CIKIS", GetType(String))
            Me.Columns.Add("CUMARTESI_GIRIS", GetType(String))
            Me.Columns.Add("CUMARTESI_CIKIS", GetType(String))
            Me.Columns.Add("PAZAR_GIRIS", GetType(String))
            Me.Columns.Add("PAZAR_CIKIS", GetType(String))
        End Sub
    End Class
    
    Partial Public Class TABLO_DERS_VS_DERS_KISITLAMADataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TABLO_DERS_VS_DERS_KISITLAMA")
            Me.Columns.Add("INDEX", GetType(String))
            Me.Columns.Add("DERS_ID_1", GetType(String))
            Me.Columns.Add("DERS_ID_2", GetType(String))
            Me.Columns.Add("KISITLAMA_TIPI", GetType(String))
        End Sub
    End Class
    
    Partial Public Class SINIF_HAFTALIK_DERS_PROGRAMIDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("SINIF_HAFTALIK_DERS_PROGRAMI")
            Me.Columns.Add("SINIF_ID", GetType(Integer))
            Me.Columns.Add("GUN_ID", GetType(Integer))
            Me.Columns.Add("DERS_1", GetType(String))
            Me.Columns.Add("OGRETMEN_1", GetType(String))
            Me.Columns.Add("DERS_2", GetType(String))
            Me.Columns.Add("OGRETMEN_2", GetType(String))
            Me.Columns.Add("DERS_3", GetType(String))
            Me.Columns.Add("OGRETMEN_3", GetType(String))
            Me.Columns.Add("DERS_4", GetType(String))
            Me.Columns.Add("OGRETMEN_4", GetType(String))
            Me.Columns.Add("DERS_5", GetType(String))
            Me.Columns.Add("OGRETMEN_5", GetType(String))
            Me.Columns.Add("DERS_6", GetType(String))
            Me.Columns.Add("OGRETMEN_6", GetType(String))
            Me.Columns.Add("DERS_7", GetType(String))
            Me.Columns.Add("OGRETMEN_7", GetType(String))
            Me.Columns.Add("DERS_8", GetType(String))
            Me.Columns.Add("OGRETMEN_8", GetType(String))
            Me.Columns.Add("DERS_9", GetType(String))
            Me.Columns.Add("OGRETMEN_9", GetType(String))
            Me.Columns.Add("DERS_10", GetType(String))
            Me.Columns.Add("OGRETMEN_10", GetType(String))
            Me.Columns.Add("DERS_11", GetType(String))
            Me.Columns.Add("OGRETMEN_11", GetType(String))
            Me.Columns.Add("DERS_12", GetType(String))
            Me.Columns.Add("OGRETMEN_12", GetType(String))
            Me.Columns.Add("DERS_13", GetType(String))
            Me.Columns.Add("OGRETMEN_13", GetType(String))
            Me.Columns.Add("DERS_14", GetType(String))
            Me.Columns.Add("OGRETMEN_14", GetType(String))
            Me.Columns.Add("DERS_15", GetType(String))
            Me.Columns.Add("OGRETMEN_15", GetType(String))
            Me.Columns.Add("DERS_16", GetType(String))
            Me.Columns.Add("OGRETMEN_16", GetType(String))
            Me.Columns.Add("TOPLAM_DERS_SAATI", GetType(Integer))
        End Sub
        
        Friend ReadOnly Property SINIF_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("SINIF_ID")
            End Get
        End Property
        
        Friend ReadOnly Property GUN_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("GUN_ID")
            End Get
        End Property
        
        Friend ReadOnly Property DERS_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DERS_1")
            End Get
        End Property
        
        Friend ReadOnly Property OGRETMEN_1Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("OGRETMEN_1")
            End Get
        End Property
        
        Friend ReadOnly Property DERS_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DERS_2")
            End Get
        End Property
        
        Friend ReadOnly Property OGRETMEN_2Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("OGRETMEN_2")
            End Get
        End Property
        
        Friend ReadOnly Property DERS_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DERS_3")
            End Get
        End Property
        
        Friend ReadOnly Property OGRETMEN_3Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("OGRETMEN_3")
            End Get
        End Property
        
        Friend ReadOnly Property DERS_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DERS_4")
            End Get
        End Property
        
        Friend ReadOnly Property OGRETMEN_4Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("OGRETMEN_4")
            End Get
        End Property
        
        Friend ReadOnly Property DERS_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DERS_5")
            End Get
        End Property
        
        Friend ReadOnly Property OGRETMEN_5Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("OGRETMEN_5")
            End Get
        End Property
        
        Friend ReadOnly Property DERS_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DERS_6")
            End Get
        End Property
        
        Friend ReadOnly Property OGRETMEN_6Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("OGRETMEN_6")
            End Get
        End Property
        
        Friend ReadOnly Property DERS_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DERS_7")
            End Get
        End Property
        
        Friend ReadOnly Property OGRETMEN_7Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("OGRETMEN_7")
            End Get
        End Property
        
        Friend ReadOnly Property DERS_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DERS_8")
            End Get
        End Property
        
        Friend ReadOnly Property OGRETMEN_8Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("OGRETMEN_8")
            End Get
        End Property
        
        Friend ReadOnly Property DERS_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DERS_9")
            End Get
        End Property
        
        Friend ReadOnly Property OGRETMEN_9Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("OGRETMEN_9")
            End Get
        End Property
        
        Friend ReadOnly Property DERS_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DERS_10")
            End Get
        End Property
        
        Friend ReadOnly Property OGRETMEN_10Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("OGRETMEN_10")
            End Get
        End Property
        
        Friend ReadOnly Property DERS_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DERS_11")
            End Get
        End Property
        
        Friend ReadOnly Property OGRETMEN_11Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("OGRETMEN_11")
            End Get
        End Property
        
        Friend ReadOnly Property DERS_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DERS_12")
            End Get
        End Property
        
        Friend ReadOnly Property OGRETMEN_12Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("OGRETMEN_12")
            End Get
        End Property
        
        Friend ReadOnly Property DERS_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DERS_13")
            End Get
        End Property
        
        Friend ReadOnly Property OGRETMEN_13Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("OGRETMEN_13")
            End Get
        End Property
        
        Friend ReadOnly Property DERS_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DERS_14")
            End Get
        End Property
        
        Friend ReadOnly Property OGRETMEN_14Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("OGRETMEN_14")
            End Get
        End Property
        
        Friend ReadOnly Property DERS_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DERS_15")
            End Get
        End Property
        
        Friend ReadOnly Property OGRETMEN_15Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("OGRETMEN_15")
            End Get
        End Property
        
        Friend ReadOnly Property DERS_16Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("DERS_16")
            End Get
        End Property
        
        Friend ReadOnly Property OGRETMEN_16Column() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("OGRETMEN_16")
            End Get
        End Property
        
        Friend ReadOnly Property TOPLAM_DERS_SAATIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.Columns("TOPLAM_DERS_SAATI")
            End Get
        End Property
        
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SINIF_HAFTALIK_DERS_PROGRAMIRow(builder)
        End Function
        
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SINIF_HAFTALIK_DERS_PROGRAMIRow)
        End Function
    End Class
    
    Partial Public Class GUN_OGRETMENDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("GUN_OGRETMEN")
            Me.Columns.Add("OGRETMEN_ID", GetType(String))
            Me.Columns.Add("GUN_ID", GetType(String))
        End Sub
    End Class
    
    Partial Public Class GUN_SINIFDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("GUN_SINIF")
            Me.Columns.Add("SINIF_ID", GetType(String))
            Me.Columns.Add("GUN_ID", GetType(String))
        End Sub
    End Class
    
    Partial Public Class OGRETMEN_CARSAFDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("OGRETMEN_CARSAF")
            Me.Columns.Add("OGRETMEN_ID", GetType(String))
            Me.Columns.Add("GUN_ID", GetType(String))
        End Sub
    End Class
    
    Partial Public Class OGRETMEN_HAFTALIK_DERS_PROGRAMIDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("OGRETMEN_HAFTALIK_DERS_PROGRAMI")
            Me.Columns.Add("OGRETMEN_ID", GetType(String))
            Me.Columns.Add("GUN_ID", GetType(String))
        End Sub
    End Class
    
    Partial Public Class SINIF_CARSAFDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("SINIF_CARSAF")
            Me.Columns.Add("SINIF_ID", GetType(String))
            Me.Columns.Add("GUN_ID", GetType(String))
        End Sub
    End Class
    
    Partial Public Class TABLO_DERS_SAATI_KISITLAMADataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TABLO_DERS_SAATI_KISITLAMA")
            Me.Columns.Add("INDEX", GetType(String))
            Me.Columns.Add("DERS_ID", GetType(String))
        End Sub
    End Class
    
    Partial Public Class TABLO_GUNDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TABLO_GUN")
            Me.Columns.Add("INDEX", GetType(String))
            Me.Columns.Add("GUN_ADI", GetType(String))
        End Sub
    End Class
    
    Partial Public Class TABLO_OGRETMEN_UNVANDataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TABLO_OGRETMEN_UNVAN")
            Me.Columns.Add("INDEX", GetType(String))
            Me.Columns.Add("UNVAN_ADI", GetType(String))
        End Sub
    End Class
    
    Partial Public Class TABLO_SINIF_KADRODataTable
        Inherits Global.System.Data.DataTable
        
        Public Sub New()
            MyBase.New("TABLO_SINIF_KADRO")
            Me.Columns.Add("INDEX", GetType(String))
            Me.Columns.Add("SINIF_ID", GetType(String))
        End Sub
    End Class
    
    Partial Public Class SINIF_HAFTALIK_DERS_PROGRAMIRow
        Inherits Global.System.Data.DataRow
        
        Private tableSINIF_HAFTALIK_DERS_PROGRAMI As SINIF_HAFTALIK_DERS_PROGRAMIDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSINIF_HAFTALIK_DERS_PROGRAMI = CType(Me.Table,SINIF_HAFTALIK_DERS_PROGRAMIDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SINIF_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.SINIF_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SINIF_ID' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.SINIF_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GUN_ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.GUN_IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GUN_ID' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.GUN_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_1' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_1' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_2' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_2' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_3' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_3' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_4' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_4() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_4' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_5' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_5() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_5' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_6' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_6() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_6' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_7' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_7() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_7' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_8' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_8() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_8' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_9' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_9() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_9' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_10' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_10() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_10' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_11() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_11' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_11() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_11' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_12() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_12' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_12() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_12Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_12' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_12Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_13() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_13' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_13() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_13Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_13' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_13Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_14() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_14' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_14() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_14Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_14' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_14Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_15() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_15' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_15() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_15Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_15' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_15Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DERS_16() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DERS_16' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property OGRETMEN_16() As String
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_16Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OGRETMEN_16' in table 'SINIF_HAFTALIK_DERS_PROGRAMI' is DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_16Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TOPLAM_DERS_SAATI() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.TOPLAM_DERS_SAATIColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOPLAM_DERS_SAATI' in table 'SINIF_HAFTALIK_DERS_PROGRAMI"& _ 
                            "' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.TOPLAM_DERS_SAATIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSINIF_IDNull() As Boolean
            Return Me.IsNull(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.SINIF_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSINIF_IDNull()
            Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.SINIF_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGUN_IDNull() As Boolean
            Return Me.IsNull(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.GUN_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGUN_IDNull()
            Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.GUN_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDERS_1Null() As Boolean
            Return Me.IsNull(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDERS_1Null()
            Me(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.DERS_1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsOGRETMEN_1Null() As Boolean
            Return Me.IsNull(Me.tableSINIF_HAFTALIK_DERS_PROGRAMI.OGRETMEN_1Column)
        End Function
        
    End Class
    
End Class

Namespace peryodDataSetTableAdapters
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TABLO_DERSTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.TABLO_DERSDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT [INDEX], DERS_ADI, DERS_KISA_ADI, HDS, DAGILIM_1, DAGILIM_2, DAGILIM_3, DAGILIM_4, DAGILIM_5, DAGILIM_6, DAGILIM_7, BOLUNEBILIR, BIRLESEBILIR, RENK, DERS_SAAT_TABLOSU FROM TABLO_DERS")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TABLO_SAATTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.TABLO_SAATDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT [INDEX], SAAT_ADI, HAFTA_ICI FROM TABLO_SAAT ORDER BY [INDEX]")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TABLO_OGRETMENTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.TABLO_OGRETMENDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT [INDEX], ADI, KODU, BRANSI, UNVAN_ID, NOBET_GUN_ID, MAX_SAAT_ADEDI, MAX_KARNIYARIK_ADEDI, KAPALI_SAAT_TABLOSU_1, KAPALI_SAAT_TABLOSU_2, KAPALI_SAAT_TABLOSU_3, KAPALI_SAAT_TABLOSU_4, KAPALI_SAAT_TABLOSU_5, KAPALI_SAAT_TABLOSU_6, NOBET_YERI, SAGP FROM TABLO_OGRETMEN")
            End Using
        End Function
        
        Public Overridable Function Koda_Gore_Bul(ByVal dataTable As peryodDataSet.TABLO_OGRETMENDataTable, ByVal KODU As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT [INDEX], ADI, KODU, BRANSI, UNVAN_ID, NOBET_GUN_ID, MAX_SAAT_ADEDI, MAX_KARNIYARIK_ADEDI, KAPALI_SAAT_TABLOSU_1, KAPALI_SAAT_TABLOSU_2, KAPALI_SAAT_TABLOSU_3, KAPALI_SAAT_TABLOSU_4, KAPALI_SAAT_TABLOSU_5, KAPALI_SAAT_TABLOSU_6, NOBET_YERI, SAGP FROM TABLO_OGRETMEN WHERE KODU = ?", KODU)
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TABLO_SINIFTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.TABLO_SINIFDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT [INDEX], SINIF_ADI, SUBE_ID, ALAN_ID, KAPALI_SAAT_TABLOSU, SINIF_TIP_ID, YEMEK_UYGULANIYOR, YEMEK_SAATI FROM TABLO_SINIF")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TABLO_SODTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.TABLO_SODDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT [INDEX], OGRETMEN_SAYISI, SINIF_ID, OGRETMEN_ID, OGRETMEN_ID_1, OGRETMEN_ID_2, OGRETMEN_ID_3, OGRETMEN_ID_4, OGRETMEN_ID_5, DERS_ID, HAFTA_NO, SINIF_ID_1, SINIF_ID_2, SINIF_ID_3, SINIF_ID_4, SINIF_ID_5, SINIF_SAYISI FROM TABLO_SOD")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TABLO_ATAMATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.TABLO_ATAMADataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT [INDEX], SOD_ID, HAFTA_NO, SURE, GUN_ID, SAAT_ID, YERLESTIMI, CAKILDIMI FROM TABLO_ATAMA")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class RSODTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.RSODDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT ID, SINIF_ID, DERS_ID, OGRETMEN_ID FROM RSOD")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class CARSAF_SAATTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.CARSAF_SAATDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT SAAT_ADI FROM CARSAF_SAAT")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TABLO_SINIF_GIRIS_CIKISTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.TABLO_SINIF_GIRIS_CIKISDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT [INDEX], SINIF_ID, HAFTA_NO, PAZARTESI_GIRIS, PAZARTESI_CIKIS, SALI_GIRIS, SALI_CIKIS, CARSAMBA_GIRIS, CARSAMBA_CIKIS, PERSEMBE_GIRIS, PERSEMBE_CIKIS, CUMA_GIRIS, CUMA_CIKIS, CUMARTESI_GIRIS, CUMARTESI_CIKIS, PAZAR_GIRIS, PAZAR_CIKIS FROM TABLO_SINIF_GIRIS_CIKIS")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TABLO_DERS_VS_DERS_KISITLAMATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.TABLO_DERS_VS_DERS_KISITLAMADataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT [INDEX], DERS_ID_1, DERS_ID_2, KISITLAMA_TIPI FROM TABLO_DERS_VS_DERS_KISITLAMA")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class SINIF_HAFTALIK_DERS_PROGRAMITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.SINIF_HAFTALIK_DERS_PROGRAMIDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT SINIF_ID, GUN_ID, DERS_1, OGRETMEN_1, DERS_2, OGRETMEN_2, DERS_3, OGRETMEN_3, DERS_4, OGRETMEN_4, DERS_5, OGRETMEN_5, DERS_6, OGRETMEN_6, DERS_7, OGRETMEN_7, DERS_8, OGRETMEN_8, DERS_9, OGRETMEN_9, DERS_10, OGRETMEN_10, DERS_11, OGRETMEN_11, DERS_12, OGRETMEN_12, DERS_13, OGRETMEN_13, DERS_14, OGRETMEN_14, DERS_15, OGRETMEN_15, DERS_16, OGRETMEN_16, TOPLAM_DERS_SAATI FROM SINIF_HAFTALIK_DERS_PROGRAMI")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class GUN_OGRETMENTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.GUN_OGRETMENDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT OGRETMEN_ID, GUN_ID FROM GUN_OGRETMEN")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class GUN_SINIFTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.GUN_SINIFDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT SINIF_ID, GUN_ID FROM GUN_SINIF")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class OGRETMEN_CARSAFTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.OGRETMEN_CARSAFDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT OGRETMEN_ID, GUN_ID FROM OGRETMEN_CARSAF")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.OGRETMEN_HAFTALIK_DERS_PROGRAMIDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT OGRETMEN_ID, GUN_ID FROM OGRETMEN_HAFTALIK_DERS_PROGRAMI")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class SINIF_CARSAFTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.SINIF_CARSAFDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT SINIF_ID, GUN_ID FROM SINIF_CARSAF")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TABLO_DERS_SAATI_KISITLAMATableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.TABLO_DERS_SAATI_KISITLAMADataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT [INDEX], DERS_ID FROM TABLO_DERS_SAATI_KISITLAMA")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TABLO_GUNTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.TABLO_GUNDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT [INDEX], GUN_ADI FROM TABLO_GUN")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TABLO_OGRETMEN_UNVANTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.TABLO_OGRETMEN_UNVANDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT [INDEX], UNVAN_ADI FROM TABLO_OGRETMEN_UNVAN")
            End Using
        End Function
    End Class
    
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TABLO_SINIF_KADROTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Public Property ClearBeforeFill() As Boolean = True
        
        Public Overridable Function Fill(ByVal dataTable As peryodDataSet.TABLO_SINIF_KADRODataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.peryodConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT [INDEX], SINIF_ID FROM TABLO_SINIF_KADRO")
            End Using
        End Function
    End Class
    
    ''' <summary>Holds the adapters that the designers set; nothing calls UpdateAll.</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
            UpdateInsertDelete = 1
        End Enum
        
        Public Property UpdateOrder() As UpdateOrderOption
        
        Public Property BackupDataSetBeforeUpdate() As Boolean
        
        Public Property Connection() As Global.System.Data.IDbConnection
        
        Public Property CARSAF_SAATTableAdapter() As CARSAF_SAATTableAdapter
        Public Property GUN_OGRETMENTableAdapter() As GUN_OGRETMENTableAdapter
        Public Property GUN_SINIFTableAdapter() As GUN_SINIFTableAdapter
        Public Property OGRETMEN_CARSAFTableAdapter() As OGRETMEN_CARSAFTableAdapter
        Public Property OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter() As OGRETMEN_HAFTALIK_DERS_PROGRAMITableAdapter
        Public Property RSODTableAdapter() As RSODTableAdapter
        Public Property SINIF_CARSAFTableAdapter() As SINIF_CARSAFTableAdapter
        Public Property SINIF_HAFTALIK_DERS_PROGRAMITableAdapter() As SINIF_HAFTALIK_DERS_PROGRAMITableAdapter
        Public Property TABLO_ATAMATableAdapter() As TABLO_ATAMATableAdapter
        Public Property TABLO_DERSTableAdapter() As TABLO_DERSTableAdapter
        Public Property TABLO_DERS_SAATI_KISITLAMATableAdapter() As TABLO_DERS_SAATI_KISITLAMATableAdapter
        Public Property TABLO_DERS_VS_DERS_KISITLAMATableAdapter() As TABLO_DERS_VS_DERS_KISITLAMATableAdapter
        Public Property TABLO_GUNTableAdapter() As TABLO_GUNTableAdapter
        Public Property TABLO_OGRETMENTableAdapter() As TABLO_OGRETMENTableAdapter
        Public Property TABLO_OGRETMEN_UNVANTableAdapter() As TABLO_OGRETMEN_UNVANTableAdapter
        Public Property TABLO_SAATTableAdapter() As TABLO_SAATTableAdapter
        Public Property TABLO_SINIFTableAdapter() As TABLO_SINIFTableAdapter
        Public Property TABLO_SINIF_GIRIS_CIKISTableAdapter() As TABLO_SINIF_GIRIS_CIKISTableAdapter
        Public Property TABLO_SINIF_KADROTableAdapter() As TABLO_SINIF_KADROTableAdapter
        Public Property TABLO_SODTableAdapter() As TABLO_SODTableAdapter
    End Class
End Namespace
