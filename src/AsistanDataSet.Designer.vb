Option Strict Off
Option Explicit On

''' <summary>The program's own database (Tampon\Asistan.MDB, made from Asistan.sql when absent); its table adapters use SQLite through VeriTabani.</summary>
<Global.System.Serializable(), Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True)> _
Partial Public Class AsistanDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        MyBase.New()
        Me.DataSetName = "AsistanDataSet"
        Me.Tables.Add(New KurumBilgiDataTable())
        Me.Tables.Add(New Eokul_BilgiDataTable())
        Me.Tables.Add(New OgretmenMailBilgiDataTable())
        Me.Tables.Add(New kuluplerDataTable())
        Me.Tables.Add(New nobet_yerleriDataTable())
        Me.Tables.Add(New siniflarDataTable())
        Me.Tables.Add(New ogretmen_bilgiDataTable())
        Me.Tables.Add(New kurulum_bilgiDataTable())
        Me.Tables.Add(New Eokul_Ders_AdlariDataTable())
        Me.Tables.Add(New Eokul_Ders_Adlari_ILKDataTable())
        Me.Tables.Add(New Eokul_Ders_Adlari_ORTADataTable())
        Me.Tables.Add(New Eslestirme_DersDataTable())
        Me.Tables.Add(New Eslestirme_Ders_ILKDataTable())
        Me.Tables.Add(New Eslestirme_Ders_ORTADataTable())
        Me.Tables.Add(New Eslestirme_SinifDataTable())
        Me.Tables.Add(New Eslestirme_Sinif_ILKDataTable())
        Me.Tables.Add(New Eslestirme_Sinif_ORTADataTable())
    End Sub

    Public ReadOnly Property KurumBilgi() As KurumBilgiDataTable
        Get
            Return CType(Me.Tables("KurumBilgi"), KurumBilgiDataTable)
        End Get
    End Property

    Public ReadOnly Property Eokul_Bilgi() As Eokul_BilgiDataTable
        Get
            Return CType(Me.Tables("Eokul_Bilgi"), Eokul_BilgiDataTable)
        End Get
    End Property

    Public ReadOnly Property OgretmenMailBilgi() As OgretmenMailBilgiDataTable
        Get
            Return CType(Me.Tables("OgretmenMailBilgi"), OgretmenMailBilgiDataTable)
        End Get
    End Property

    Public ReadOnly Property kulupler() As kuluplerDataTable
        Get
            Return CType(Me.Tables("kulupler"), kuluplerDataTable)
        End Get
    End Property

    Public ReadOnly Property nobet_yerleri() As nobet_yerleriDataTable
        Get
            Return CType(Me.Tables("nobet_yerleri"), nobet_yerleriDataTable)
        End Get
    End Property

    Public ReadOnly Property siniflar() As siniflarDataTable
        Get
            Return CType(Me.Tables("siniflar"), siniflarDataTable)
        End Get
    End Property

    Public ReadOnly Property ogretmen_bilgi() As ogretmen_bilgiDataTable
        Get
            Return CType(Me.Tables("ogretmen_bilgi"), ogretmen_bilgiDataTable)
        End Get
    End Property

    Public ReadOnly Property kurulum_bilgi() As kurulum_bilgiDataTable
        Get
            Return CType(Me.Tables("kurulum_bilgi"), kurulum_bilgiDataTable)
        End Get
    End Property

    Public ReadOnly Property Eokul_Ders_Adlari() As Eokul_Ders_AdlariDataTable
        Get
            Return CType(Me.Tables("Eokul_Ders_Adlari"), Eokul_Ders_AdlariDataTable)
        End Get
    End Property

    Public ReadOnly Property Eokul_Ders_Adlari_ILK() As Eokul_Ders_Adlari_ILKDataTable
        Get
            Return CType(Me.Tables("Eokul_Ders_Adlari_ILK"), Eokul_Ders_Adlari_ILKDataTable)
        End Get
    End Property

    Public ReadOnly Property Eokul_Ders_Adlari_ORTA() As Eokul_Ders_Adlari_ORTADataTable
        Get
            Return CType(Me.Tables("Eokul_Ders_Adlari_ORTA"), Eokul_Ders_Adlari_ORTADataTable)
        End Get
    End Property

    Public ReadOnly Property Eslestirme_Ders() As Eslestirme_DersDataTable
        Get
            Return CType(Me.Tables("Eslestirme_Ders"), Eslestirme_DersDataTable)
        End Get
    End Property

    Public ReadOnly Property Eslestirme_Ders_ILK() As Eslestirme_Ders_ILKDataTable
        Get
            Return CType(Me.Tables("Eslestirme_Ders_ILK"), Eslestirme_Ders_ILKDataTable)
        End Get
    End Property

    Public ReadOnly Property Eslestirme_Ders_ORTA() As Eslestirme_Ders_ORTADataTable
        Get
            Return CType(Me.Tables("Eslestirme_Ders_ORTA"), Eslestirme_Ders_ORTADataTable)
        End Get
    End Property

    Public ReadOnly Property Eslestirme_Sinif() As Eslestirme_SinifDataTable
        Get
            Return CType(Me.Tables("Eslestirme_Sinif"), Eslestirme_SinifDataTable)
        End Get
    End Property

    Public ReadOnly Property Eslestirme_Sinif_ILK() As Eslestirme_Sinif_ILKDataTable
        Get
            Return CType(Me.Tables("Eslestirme_Sinif_ILK"), Eslestirme_Sinif_ILKDataTable)
        End Get
    End Property

    Public ReadOnly Property Eslestirme_Sinif_ORTA() As Eslestirme_Sinif_ORTADataTable
        Get
            Return CType(Me.Tables("Eslestirme_Sinif_ORTA"), Eslestirme_Sinif_ORTADataTable)
        End Get
    End Property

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

    Partial Public Class Eokul_BilgiDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Eokul_Bilgi")
            Me.Columns.Add("kullanici_adi", GetType(String))
            Me.Columns.Add("sifre", GetType(String))
        End Sub
    End Class

    Partial Public Class OgretmenMailBilgiDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("OgretmenMailBilgi")
            Me.Columns.Add("Indexi", GetType(Integer))
            Me.Columns.Add("Kodu", GetType(String))
            Me.Columns.Add("Adi", GetType(String))
            Me.Columns.Add("MailAdresi", GetType(String))
        End Sub
    End Class

    Partial Public Class kuluplerDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("kulupler")
            Me.Columns.Add("kulup_kodu", GetType(String))
            Me.Columns.Add("kulup_adi", GetType(String))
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

    Partial Public Class siniflarDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("siniflar")
            Me.Columns.Add("sinif_kodu", GetType(String))
            Me.Columns.Add("sinif_adi", GetType(String))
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

    Partial Public Class kurulum_bilgiDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("kurulum_bilgi")
            Me.Columns.Add("kod", GetType(String))
            Me.Columns.Add("bilgi", GetType(String))
        End Sub
    End Class

    Partial Public Class Eokul_Ders_AdlariDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Eokul_Ders_Adlari")
            Me.Columns.Add("Dersin_Adi", GetType(String))
        End Sub
    End Class

    Partial Public Class Eokul_Ders_Adlari_ILKDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Eokul_Ders_Adlari_ILK")
            Me.Columns.Add("Dersin_Adi", GetType(String))
        End Sub
    End Class

    Partial Public Class Eokul_Ders_Adlari_ORTADataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Eokul_Ders_Adlari_ORTA")
            Me.Columns.Add("Dersin_Adi", GetType(String))
        End Sub
    End Class

    Partial Public Class Eslestirme_DersDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Eslestirme_Ders")
            Me.Columns.Add("EOkul_Ders_Adi", GetType(String))
            Me.Columns.Add("Kasif_Ders_Kisa_Adi", GetType(String))
        End Sub
    End Class

    Partial Public Class Eslestirme_Ders_ILKDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Eslestirme_Ders_ILK")
            Me.Columns.Add("EOkul_Ders_Adi", GetType(String))
            Me.Columns.Add("Kasif_Ders_Kisa_Adi", GetType(String))
        End Sub
    End Class

    Partial Public Class Eslestirme_Ders_ORTADataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Eslestirme_Ders_ORTA")
            Me.Columns.Add("EOkul_Ders_Adi", GetType(String))
            Me.Columns.Add("Kasif_Ders_Kisa_Adi", GetType(String))
        End Sub
    End Class

    Partial Public Class Eslestirme_SinifDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Eslestirme_Sinif")
            Me.Columns.Add("EOkulSinifAdi", GetType(String))
            Me.Columns.Add("KasifSinifAdi", GetType(String))
        End Sub
    End Class

    Partial Public Class Eslestirme_Sinif_ILKDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Eslestirme_Sinif_ILK")
            Me.Columns.Add("EOkulSinifAdi", GetType(String))
            Me.Columns.Add("KasifSinifAdi", GetType(String))
        End Sub
    End Class

    Partial Public Class Eslestirme_Sinif_ORTADataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Eslestirme_Sinif_ORTA")
            Me.Columns.Add("EOkulSinifAdi", GetType(String))
            Me.Columns.Add("KasifSinifAdi", GetType(String))
        End Sub
    End Class
End Class

Namespace AsistanDataSetTableAdapters

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class KurumBilgiTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AsistanDataSet.KurumBilgiDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT KurumAdi, MailAdresi, MailSifre, SMTPAdi, vt_yolu, Ilcesi, Muduru FROM KurumBilgi")
            End Using
        End Function

        Public Overridable Function Insert(ByVal KurumAdi As String, ByVal MailAdresi As String, ByVal MailSifre As String, ByVal SMTPAdi As String, ByVal vt_yolu As String, ByVal Ilcesi As String, ByVal Muduru As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "INSERT INTO KurumBilgi (KurumAdi, MailAdresi, MailSifre, SMTPAdi, vt_yolu, Ilcesi, Muduru) VALUES (?, ?, ?, ?, ?, ?, ?)", KurumAdi, MailAdresi, MailSifre, SMTPAdi, vt_yolu, Ilcesi, Muduru)
            End Using
        End Function

        Public Overridable Function TumunuSil() As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM KurumBilgi")
            End Using
        End Function

        Public Overridable Function YolGuncelle(ByVal vt_yolu As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "UPDATE KurumBilgi SET vt_yolu = ?", vt_yolu)
            End Using
        End Function

        Public Overridable Function Bilgi_Guncelle(ByVal KurumAdi As String, ByVal Ilcesi As String, ByVal Muduru As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "UPDATE KurumBilgi SET KurumAdi = ?, Ilcesi = ?, Muduru = ?", KurumAdi, Ilcesi, Muduru)
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class Eokul_BilgiTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AsistanDataSet.Eokul_BilgiDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT kullanici_adi, sifre FROM Eokul_Bilgi")
            End Using
        End Function

        Public Overridable Function Insert(ByVal kullanici_adi As String, ByVal sifre As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "INSERT INTO Eokul_Bilgi (kullanici_adi, sifre) VALUES (?, ?)", kullanici_adi, sifre)
            End Using
        End Function

        Public Overridable Function TumunuSil() As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM Eokul_Bilgi")
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class OgretmenMailBilgiTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AsistanDataSet.OgretmenMailBilgiDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT Indexi, Kodu, Adi, MailAdresi FROM OgretmenMailBilgi")
            End Using
        End Function

        Public Overridable Function Insert(ByVal Indexi As Integer, ByVal Kodu As String, ByVal Adi As String, ByVal MailAdresi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "INSERT INTO OgretmenMailBilgi (Indexi, Kodu, Adi, MailAdresi) VALUES (?, ?, ?, ?)", Indexi, Kodu, Adi, MailAdresi)
            End Using
        End Function

        Public Overridable Function TumunuSil() As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM OgretmenMailBilgi")
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class kuluplerTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AsistanDataSet.kuluplerDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT kulup_kodu, kulup_adi FROM kulupler")
            End Using
        End Function

        Public Overridable Function Insert(ByVal kulup_kodu As String, ByVal kulup_adi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "INSERT INTO kulupler (kulup_kodu, kulup_adi) VALUES (?, ?)", kulup_kodu, kulup_adi)
            End Using
        End Function

        Public Overridable Function TumunuSil() As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM kulupler")
            End Using
        End Function

        Public Overridable Function Sil(ByVal kulup_kodu As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM kulupler WHERE kulup_kodu = ?", kulup_kodu)
            End Using
        End Function

        ''' <summary>Counts the clubs of this name, ignoring case in every letter, Turkish ones included, as Access's = did.</summary>
        Public Overridable Function KulupSay(ByVal kulup_adi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.AyniAdSay(baglanti, "SELECT kulup_adi FROM kulupler", kulup_adi)
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class nobet_yerleriTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AsistanDataSet.nobet_yerleriDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT nobet_yeri_kodu, nobet_yeri FROM nobet_yerleri")
            End Using
        End Function

        Public Overridable Function Insert(ByVal nobet_yeri_kodu As String, ByVal nobet_yeri As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "INSERT INTO nobet_yerleri (nobet_yeri_kodu, nobet_yeri) VALUES (?, ?)", nobet_yeri_kodu, nobet_yeri)
            End Using
        End Function

        Public Overridable Function TumunuSil() As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM nobet_yerleri")
            End Using
        End Function

        Public Overridable Function Sil(ByVal nobet_yeri_kodu As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM nobet_yerleri WHERE nobet_yeri_kodu = ?", nobet_yeri_kodu)
            End Using
        End Function

        ''' <summary>Counts the duty posts of this name, ignoring case in every letter, Turkish ones included, as Access's = did.</summary>
        Public Overridable Function YerSay(ByVal nobet_yeri As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.AyniAdSay(baglanti, "SELECT nobet_yeri FROM nobet_yerleri", nobet_yeri)
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class siniflarTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AsistanDataSet.siniflarDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT sinif_kodu, sinif_adi FROM siniflar")
            End Using
        End Function

        Public Overridable Function Insert(ByVal sinif_kodu As String, ByVal sinif_adi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "INSERT INTO siniflar (sinif_kodu, sinif_adi) VALUES (?, ?)", sinif_kodu, sinif_adi)
            End Using
        End Function

        Public Overridable Function TumunuSil() As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM siniflar")
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class ogretmen_bilgiTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AsistanDataSet.ogretmen_bilgiDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT kayit_kodu, ogretmen, sinif_ogretmenligi, kulubu, nobet_gunu, nobet_yeri, nobet_dagilimi FROM ogretmen_bilgi")
            End Using
        End Function

        Public Overridable Function Insert(ByVal kayit_kodu As String, ByVal ogretmen As String, ByVal sinif_ogretmenligi As String, ByVal kulubu As String, ByVal nobet_gunu As String, ByVal nobet_yeri As String, ByVal nobet_dagilimi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "INSERT INTO ogretmen_bilgi (kayit_kodu, ogretmen, sinif_ogretmenligi, kulubu, nobet_gunu, nobet_yeri, nobet_dagilimi) VALUES (?, ?, ?, ?, ?, ?, ?)", kayit_kodu, ogretmen, sinif_ogretmenligi, kulubu, nobet_gunu, nobet_yeri, nobet_dagilimi)
            End Using
        End Function

        Public Overridable Function TumunuSil() As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM ogretmen_bilgi")
            End Using
        End Function

        Public Overridable Function Ogretmen_Bul(ByVal dataTable As AsistanDataSet.ogretmen_bilgiDataTable, ByVal ogretmen As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT kayit_kodu, ogretmen, sinif_ogretmenligi, kulubu, nobet_gunu, nobet_yeri, nobet_dagilimi FROM ogretmen_bilgi WHERE ogretmen = ?", ogretmen)
            End Using
        End Function

        Public Overridable Function Sinif_Ogretmeni_Bul(ByVal dataTable As AsistanDataSet.ogretmen_bilgiDataTable, ByVal sinif_ogretmenligi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT kayit_kodu, ogretmen, sinif_ogretmenligi, kulubu, nobet_gunu, nobet_yeri, nobet_dagilimi FROM ogretmen_bilgi WHERE sinif_ogretmenligi = ?", sinif_ogretmenligi)
            End Using
        End Function

        ''' <summary>Fills the other teachers whose nobet_dagilimi holds the entry "Gun (yer)". The caller passes the entry four times: the whole text, its first entry, its last entry, an entry in the middle.</summary>
        Public Overridable Function Bu_Nobetten_Varmi(ByVal dataTable As AsistanDataSet.ogretmen_bilgiDataTable, ByVal nobet As String, ByVal nobet_bas As String, ByVal nobet_son As String, ByVal nobet_ara As String, ByVal ogretmen As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT kayit_kodu, ogretmen, sinif_ogretmenligi, kulubu, nobet_gunu, nobet_yeri, nobet_dagilimi FROM ogretmen_bilgi WHERE (nobet_dagilimi = ? OR nobet_dagilimi LIKE ? || ' %' OR nobet_dagilimi LIKE '% ' || ? OR nobet_dagilimi LIKE '% ' || ? || ' %') AND ogretmen <> ?", nobet, nobet_bas, nobet_son, nobet_ara, ogretmen)
            End Using
        End Function

        Public Overridable Function Guncelle(ByVal sinif_ogretmenligi As String, ByVal kulubu As String, ByVal nobet_dagilimi As String, ByVal ogretmen As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "UPDATE ogretmen_bilgi SET sinif_ogretmenligi = ?, kulubu = ?, nobet_dagilimi = ? WHERE ogretmen = ?", sinif_ogretmenligi, kulubu, nobet_dagilimi, ogretmen)
            End Using
        End Function

        Public Overridable Function Nobet_Guncelle(ByVal nobet_dagilimi As String, ByVal kayit_kodu As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "UPDATE ogretmen_bilgi SET nobet_dagilimi = ? WHERE kayit_kodu = ?", nobet_dagilimi, kayit_kodu)
            End Using
        End Function

        Public Overridable Function KodaGoreSil(ByVal kayit_kodu As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM ogretmen_bilgi WHERE kayit_kodu = ?", kayit_kodu)
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class kurulum_bilgiTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AsistanDataSet.kurulum_bilgiDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT kod, bilgi FROM kurulum_bilgi")
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class Eokul_Ders_AdlariTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AsistanDataSet.Eokul_Ders_AdlariDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT Dersin_Adi FROM Eokul_Ders_Adlari")
            End Using
        End Function

        Public Overridable Function Insert(ByVal Dersin_Adi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "INSERT INTO Eokul_Ders_Adlari (Dersin_Adi) VALUES (?)", Dersin_Adi)
            End Using
        End Function

        Public Overridable Function TumunuSil() As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM Eokul_Ders_Adlari")
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class Eokul_Ders_Adlari_ILKTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AsistanDataSet.Eokul_Ders_Adlari_ILKDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT Dersin_Adi FROM Eokul_Ders_Adlari_ILK")
            End Using
        End Function

        Public Overridable Function Insert(ByVal Dersin_Adi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "INSERT INTO Eokul_Ders_Adlari_ILK (Dersin_Adi) VALUES (?)", Dersin_Adi)
            End Using
        End Function

        Public Overridable Function TumunuSil() As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM Eokul_Ders_Adlari_ILK")
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class Eokul_Ders_Adlari_ORTATableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AsistanDataSet.Eokul_Ders_Adlari_ORTADataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT Dersin_Adi FROM Eokul_Ders_Adlari_ORTA")
            End Using
        End Function

        Public Overridable Function Insert(ByVal Dersin_Adi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "INSERT INTO Eokul_Ders_Adlari_ORTA (Dersin_Adi) VALUES (?)", Dersin_Adi)
            End Using
        End Function

        Public Overridable Function TumunuSil() As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM Eokul_Ders_Adlari_ORTA")
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class Eslestirme_DersTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AsistanDataSet.Eslestirme_DersDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT EOkul_Ders_Adi, Kasif_Ders_Kisa_Adi FROM Eslestirme_Ders")
            End Using
        End Function

        Public Overridable Function Insert(ByVal EOkul_Ders_Adi As String, ByVal Kasif_Ders_Kisa_Adi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "INSERT INTO Eslestirme_Ders (EOkul_Ders_Adi, Kasif_Ders_Kisa_Adi) VALUES (?, ?)", EOkul_Ders_Adi, Kasif_Ders_Kisa_Adi)
            End Using
        End Function

        Public Overridable Function TumunuSil() As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM Eslestirme_Ders")
            End Using
        End Function

        Public Overridable Function KasifeGoreBul(ByVal dataTable As AsistanDataSet.Eslestirme_DersDataTable, ByVal Kasif_Ders_Kisa_Adi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT EOkul_Ders_Adi, Kasif_Ders_Kisa_Adi FROM Eslestirme_Ders WHERE Kasif_Ders_Kisa_Adi = ?", Kasif_Ders_Kisa_Adi)
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class Eslestirme_Ders_ILKTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AsistanDataSet.Eslestirme_Ders_ILKDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT EOkul_Ders_Adi, Kasif_Ders_Kisa_Adi FROM Eslestirme_Ders_ILK")
            End Using
        End Function

        Public Overridable Function Insert(ByVal EOkul_Ders_Adi As String, ByVal Kasif_Ders_Kisa_Adi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "INSERT INTO Eslestirme_Ders_ILK (EOkul_Ders_Adi, Kasif_Ders_Kisa_Adi) VALUES (?, ?)", EOkul_Ders_Adi, Kasif_Ders_Kisa_Adi)
            End Using
        End Function

        Public Overridable Function TumunuSil() As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM Eslestirme_Ders_ILK")
            End Using
        End Function

        Public Overridable Function KasifeGoreBul(ByVal dataTable As AsistanDataSet.Eslestirme_Ders_ILKDataTable, ByVal Kasif_Ders_Kisa_Adi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT EOkul_Ders_Adi, Kasif_Ders_Kisa_Adi FROM Eslestirme_Ders_ILK WHERE Kasif_Ders_Kisa_Adi = ?", Kasif_Ders_Kisa_Adi)
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class Eslestirme_Ders_ORTATableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AsistanDataSet.Eslestirme_Ders_ORTADataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT EOkul_Ders_Adi, Kasif_Ders_Kisa_Adi FROM Eslestirme_Ders_ORTA")
            End Using
        End Function

        Public Overridable Function Insert(ByVal EOkul_Ders_Adi As String, ByVal Kasif_Ders_Kisa_Adi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "INSERT INTO Eslestirme_Ders_ORTA (EOkul_Ders_Adi, Kasif_Ders_Kisa_Adi) VALUES (?, ?)", EOkul_Ders_Adi, Kasif_Ders_Kisa_Adi)
            End Using
        End Function

        Public Overridable Function TumunuSil() As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM Eslestirme_Ders_ORTA")
            End Using
        End Function

        Public Overridable Function KasifeGoreBul(ByVal dataTable As AsistanDataSet.Eslestirme_Ders_ORTADataTable, ByVal Kasif_Ders_Kisa_Adi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT EOkul_Ders_Adi, Kasif_Ders_Kisa_Adi FROM Eslestirme_Ders_ORTA WHERE Kasif_Ders_Kisa_Adi = ?", Kasif_Ders_Kisa_Adi)
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class Eslestirme_SinifTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AsistanDataSet.Eslestirme_SinifDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT EOkulSinifAdi, KasifSinifAdi FROM Eslestirme_Sinif")
            End Using
        End Function

        Public Overridable Function Insert(ByVal EOkulSinifAdi As String, ByVal KasifSinifAdi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "INSERT INTO Eslestirme_Sinif (EOkulSinifAdi, KasifSinifAdi) VALUES (?, ?)", EOkulSinifAdi, KasifSinifAdi)
            End Using
        End Function

        Public Overridable Function TumunuSil() As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM Eslestirme_Sinif")
            End Using
        End Function

        Public Overridable Function EOkulaGoreBul(ByVal dataTable As AsistanDataSet.Eslestirme_SinifDataTable, ByVal EOkulSinifAdi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT EOkulSinifAdi, KasifSinifAdi FROM Eslestirme_Sinif WHERE EOkulSinifAdi = ?", EOkulSinifAdi)
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class Eslestirme_Sinif_ILKTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AsistanDataSet.Eslestirme_Sinif_ILKDataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT EOkulSinifAdi, KasifSinifAdi FROM Eslestirme_Sinif_ILK")
            End Using
        End Function

        Public Overridable Function Insert(ByVal EOkulSinifAdi As String, ByVal KasifSinifAdi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "INSERT INTO Eslestirme_Sinif_ILK (EOkulSinifAdi, KasifSinifAdi) VALUES (?, ?)", EOkulSinifAdi, KasifSinifAdi)
            End Using
        End Function

        Public Overridable Function TumunuSil() As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM Eslestirme_Sinif_ILK")
            End Using
        End Function

        Public Overridable Function EOkulaGoreBul(ByVal dataTable As AsistanDataSet.Eslestirme_Sinif_ILKDataTable, ByVal EOkulSinifAdi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT EOkulSinifAdi, KasifSinifAdi FROM Eslestirme_Sinif_ILK WHERE EOkulSinifAdi = ?", EOkulSinifAdi)
            End Using
        End Function
    End Class

    <Global.System.ComponentModel.DesignerCategoryAttribute("code"), Global.System.ComponentModel.ToolboxItem(True)> _
    Partial Public Class Eslestirme_Sinif_ORTATableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Overridable Function Fill(ByVal dataTable As AsistanDataSet.Eslestirme_Sinif_ORTADataTable) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT EOkulSinifAdi, KasifSinifAdi FROM Eslestirme_Sinif_ORTA")
            End Using
        End Function

        Public Overridable Function Insert(ByVal EOkulSinifAdi As String, ByVal KasifSinifAdi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "INSERT INTO Eslestirme_Sinif_ORTA (EOkulSinifAdi, KasifSinifAdi) VALUES (?, ?)", EOkulSinifAdi, KasifSinifAdi)
            End Using
        End Function

        Public Overridable Function TumunuSil() As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Calistir(baglanti, "DELETE FROM Eslestirme_Sinif_ORTA")
            End Using
        End Function

        Public Overridable Function EOkulaGoreBul(ByVal dataTable As AsistanDataSet.Eslestirme_Sinif_ORTADataTable, ByVal EOkulSinifAdi As String) As Integer
            Using baglanti As Global.Mono.Data.Sqlite.SqliteConnection = VeriTabani.Baglan(Global.ValbeZa.My.MySettings.Default.AsistanConnectionString)
                Return VeriTabani.Doldur(baglanti, dataTable, Me.ClearBeforeFill, "SELECT EOkulSinifAdi, KasifSinifAdi FROM Eslestirme_Sinif_ORTA WHERE EOkulSinifAdi = ?", EOkulSinifAdi)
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
        Public Property Eokul_BilgiTableAdapter() As Global.ValbeZa.AsistanDataSetTableAdapters.Eokul_BilgiTableAdapter
        Public Property Eokul_Ders_Adlari_ILKTableAdapter() As Global.ValbeZa.AsistanDataSetTableAdapters.Eokul_Ders_Adlari_ILKTableAdapter
        Public Property Eokul_Ders_Adlari_ORTATableAdapter() As Global.ValbeZa.AsistanDataSetTableAdapters.Eokul_Ders_Adlari_ORTATableAdapter
        Public Property Eokul_Ders_AdlariTableAdapter() As Global.ValbeZa.AsistanDataSetTableAdapters.Eokul_Ders_AdlariTableAdapter
        Public Property Eslestirme_Ders_ILKTableAdapter() As Global.ValbeZa.AsistanDataSetTableAdapters.Eslestirme_Ders_ILKTableAdapter
        Public Property Eslestirme_Ders_ORTATableAdapter() As Global.ValbeZa.AsistanDataSetTableAdapters.Eslestirme_Ders_ORTATableAdapter
        Public Property Eslestirme_DersTableAdapter() As Global.ValbeZa.AsistanDataSetTableAdapters.Eslestirme_DersTableAdapter
        Public Property Eslestirme_Sinif_ILKTableAdapter() As Global.ValbeZa.AsistanDataSetTableAdapters.Eslestirme_Sinif_ILKTableAdapter
        Public Property Eslestirme_Sinif_ORTATableAdapter() As Global.ValbeZa.AsistanDataSetTableAdapters.Eslestirme_Sinif_ORTATableAdapter
        Public Property Eslestirme_SinifTableAdapter() As Global.ValbeZa.AsistanDataSetTableAdapters.Eslestirme_SinifTableAdapter
        Public Property kuluplerTableAdapter() As Global.ValbeZa.AsistanDataSetTableAdapters.kuluplerTableAdapter
        Public Property kurulum_bilgiTableAdapter() As Global.ValbeZa.AsistanDataSetTableAdapters.kurulum_bilgiTableAdapter
        Public Property KurumBilgiTableAdapter() As Global.ValbeZa.AsistanDataSetTableAdapters.KurumBilgiTableAdapter
        Public Property nobet_yerleriTableAdapter() As Global.ValbeZa.AsistanDataSetTableAdapters.nobet_yerleriTableAdapter
        Public Property ogretmen_bilgiTableAdapter() As Global.ValbeZa.AsistanDataSetTableAdapters.ogretmen_bilgiTableAdapter
        Public Property OgretmenMailBilgiTableAdapter() As Global.ValbeZa.AsistanDataSetTableAdapters.OgretmenMailBilgiTableAdapter
        Public Property siniflarTableAdapter() As Global.ValbeZa.AsistanDataSetTableAdapters.siniflarTableAdapter
    End Class
End Namespace
