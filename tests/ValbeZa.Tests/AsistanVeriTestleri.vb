''' <summary>
''' The custom queries of AsistanDataSet's table adapters, called as the forms call them, on a Tampon\Asistan.MDB that
''' the first call makes from the shipped schema.
''' </summary>
Public Class AsistanVeriTestleri

    <Fact>
    Public Sub Ayarlar_satiri_silinip_yeniden_eklenir()
        YeniKlasor()
        Dim veri As New ValbeZa.AsistanDataSet()
        Dim kurum As New ValbeZa.AsistanDataSetTableAdapters.KurumBilgiTableAdapter()
        kurum.YolGuncelle("C:\Kasif\Data\peryod.mdb")
        ' Form5's "Bilgileri KAYDET": keep the stored values, empty the table, write the one row again.
        kurum.Fill(veri.KurumBilgi)
        Dim satir As DataRow = veri.KurumBilgi.Rows(0)
        kurum.TumunuSil()
        kurum.Insert("Deneme Lisesi", "okul@example.org", "gizli", "smtp.example.org", satir("vt_yolu").ToString(), satir("Ilcesi").ToString(), satir("Muduru").ToString())
        Assert.Equal(1, kurum.Fill(veri.KurumBilgi))
        Assert.Equal({"Deneme Lisesi", "okul@example.org", "gizli", "smtp.example.org", "C:\Kasif\Data\peryod.mdb", "", ""}, veri.KurumBilgi.Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub Nobet_cakismasi_ayni_gun_ve_yerdeki_diger_ogretmenleri_bulur()
        YeniKlasor()
        Dim veri As New ValbeZa.AsistanDataSet()
        Dim ogretmenler As ValbeZa.AsistanDataSetTableAdapters.ogretmen_bilgiTableAdapter = OgretmenleriKaydet()
        ' Form10 passes the "Gun (yer)" entry four times and the teacher being edited.
        Dim nobet As String = "Sali (Bahce)"
        ogretmenler.Bu_Nobetten_Varmi(veri.ogretmen_bilgi, nobet, nobet, nobet, nobet, "AYŞE YILMAZ")
        Assert.Equal({"MEHMET KARA", "FATMA DEMİR", "HASAN ŞAHİN", "ALİ VURAL"}, veri.ogretmen_bilgi.Rows.Cast(Of DataRow)().Select(Function(r) r("ogretmen")))
    End Sub

    <Fact>
    Public Sub Ogretmen_adiyla_kendi_kaydi_bulunur()
        YeniKlasor()
        Dim veri As New ValbeZa.AsistanDataSet()
        OgretmenleriKaydet().Ogretmen_Bul(veri.ogretmen_bilgi, "HASAN ŞAHİN")
        Assert.Equal(1, veri.ogretmen_bilgi.Rows.Count)
        Assert.Equal({"4", "HASAN ŞAHİN", "10-A", "Kizilay", "", "", "Pazartesi (Kantin) Sali (Bahce)"}, veri.ogretmen_bilgi.Rows(0).ItemArray)
    End Sub

    ''' <summary>Saves the teachers' duty lists as Form7 saves a new teacher (the two nobet fields in the middle empty).</summary>
    Private Function OgretmenleriKaydet() As ValbeZa.AsistanDataSetTableAdapters.ogretmen_bilgiTableAdapter
        Dim ogretmenler As New ValbeZa.AsistanDataSetTableAdapters.ogretmen_bilgiTableAdapter()
        ogretmenler.Insert("1", "AYŞE YILMAZ", "9-A", "Satranc", "", "", "Sali (Bahce)")
        ogretmenler.Insert("2", "MEHMET KARA", "9-B", "", "", "", "Sali (Bahce)")
        ogretmenler.Insert("3", "FATMA DEMİR", "", "Satranc", "", "", "Sali (Bahce) Cuma (Kantin)")
        ogretmenler.Insert("4", "HASAN ŞAHİN", "10-A", "Kizilay", "", "", "Pazartesi (Kantin) Sali (Bahce)")
        ogretmenler.Insert("5", "ZEYNEP KOÇ", "", "", "", "", "Sali (Bahce Kapisi) Carsamba (Bahce)")
        ogretmenler.Insert("6", "ALİ VURAL", "", "", "", "", "Pazartesi (Kantin) Sali (Bahce) Cuma (Koridor)")
        Return ogretmenler
    End Function
End Class
