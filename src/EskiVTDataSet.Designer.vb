Option Strict Off
Option Explicit On

''' <summary>An older version's database as Form29 copies it to Tampon\EskiVT.MDB (same tables as Asistan.sql), read only; its table adapters use SQLite through VeriTabani.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class EskiVTDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "EskiVTDataSet"
        Me.Tables.Add(New kuluplerDataTable())
        Me.Tables.Add(New KurumBilgiDataTable())
        Me.Tables.Add(New nobet_yerleriDataTable())
        Me.Tables.Add(New ogretmen_bilgiDataTable())
        Me.Tables.Add(New siniflarDataTable())
    End Sub

    Public ReadOnly Property kulupler() As kuluplerDataTable
        Get
            Return CType(Me.Tables("kulupler"), kuluplerDataTable)
        End Get
    End Property

    Public ReadOnly Property KurumBilgi() As KurumBilgiDataTable
        Get
            Return CType(Me.Tables("KurumBilgi"), KurumBilgiDataTable)
        End Get
    End Property

    Public ReadOnly Property nobet_yerleri() As nobet_yerleriDataTable
        Get
            Return CType(Me.Tables("nobet_yerleri"), nobet_yerleriDataTable)
        End Get
    End Property

    Public ReadOnly Property ogretmen_bilgi() As ogretmen_bilgiDataTable
        Get
            Return CType(Me.Tables("ogretmen_bilgi"), ogretmen_bilgiDataTable)
        End Get
    End Property

    Public ReadOnly Property siniflar() As siniflarDataTable
        Get
            Return CType(Me.Tables("siniflar"), siniflarDataTable)
        End Get
    End Property

    Partial Public Class kuluplerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("kulupler")
            Me.Columns.Add("kulup_kodu", GetType(String))
            Me.Columns.Add("kulup_adi", GetType(String))
        End Sub
    End Class

    Partial Public Class KurumBilgiDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("KurumBilgi")
            Me.Columns.Add("KurumAdi", GetType(String))
            Me.Columns.Add("MailAdresi", GetType(String))
            Me.Columns.Add("MailSifre", GetType(String))
            Me.Columns.Add("SMTPAdi", GetType(String))
            Me.Columns.Add("vt_yolu", GetType(String))
            Me.Columns.Add("Ilcesi", GetType(String))
            Me.Columns.Add("Muduru", GetType(String))
        End Sub
    End Class

    Partial Public Class nobet_yerleriDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("nobet_yerleri")
            Me.Columns.Add("nobet_yeri_kodu", GetType(String))
            Me.Columns.Add("nobet_yeri", GetType(String))
        End Sub
    End Class

    Partial Public Class ogretmen_bilgiDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("ogretmen_bilgi")
            Me.Columns.Add("kayit_kodu", GetType(String))
            Me.Columns.Add("ogretmen", GetType(String))
            Me.Columns.Add("sinif_ogretmenligi", GetType(String))
            Me.Columns.Add("kulubu", GetType(String))
            Me.Columns.Add("nobet_gunu", GetType(String))
            Me.Columns.Add("nobet_yeri", GetType(String))
            Me.Columns.Add("nobet_dagilimi", GetType(String))
        End Sub
    End Class

    Partial Public Class siniflarDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("siniflar")
            Me.Columns.Add("sinif_kodu", GetType(String))
            Me.Columns.Add("sinif_adi", GetType(String))
        End Sub
    End Class
End Class

Namespace EskiVTDataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class kuluplerTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As EskiVTDataSet.kuluplerDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.EskiVTConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT kulup_kodu, kulup_adi FROM kulupler")
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class KurumBilgiTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As EskiVTDataSet.KurumBilgiDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.EskiVTConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT KurumAdi, MailAdresi, MailSifre, SMTPAdi, vt_yolu, Ilcesi, Muduru FROM KurumBilgi")
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class nobet_yerleriTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As EskiVTDataSet.nobet_yerleriDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.EskiVTConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT nobet_yeri_kodu, nobet_yeri FROM nobet_yerleri")
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class ogretmen_bilgiTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As EskiVTDataSet.ogretmen_bilgiDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.EskiVTConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT kayit_kodu, ogretmen, sinif_ogretmenligi, kulubu, nobet_gunu, nobet_yeri, nobet_dagilimi FROM ogretmen_bilgi")
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class siniflarTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As EskiVTDataSet.siniflarDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.EskiVTConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT sinif_kodu, sinif_adi FROM siniflar")
            End Using
        End Function
    End Class

    ''' <summary>Holds the adapters as the designers set them; nothing calls UpdateAll, so it is not written.</summary>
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
        Public Property kuluplerTableAdapter() As Global.ValbeZa.EskiVTDataSetTableAdapters.kuluplerTableAdapter
        Public Property KurumBilgiTableAdapter() As Global.ValbeZa.EskiVTDataSetTableAdapters.KurumBilgiTableAdapter
        Public Property nobet_yerleriTableAdapter() As Global.ValbeZa.EskiVTDataSetTableAdapters.nobet_yerleriTableAdapter
        Public Property ogretmen_bilgiTableAdapter() As Global.ValbeZa.EskiVTDataSetTableAdapters.ogretmen_bilgiTableAdapter
        ' Form29 sets this one to Nothing: the old database's OgretmenMailBilgi is not read, so it has no adapter here.
        Public Property OgretmenMailBilgiTableAdapter() As Global.System.ComponentModel.Component
        Public Property siniflarTableAdapter() As Global.ValbeZa.EskiVTDataSetTableAdapters.siniflarTableAdapter
    End Class
End Namespace
