Imports ValbeZa.AsistanDataSetTableAdapters

''' <summary>
''' Form29 ("Eski Versiyonlardan Veri Cekme", menu Label15): an older version's Asistan.mdb, made by the program from
''' the shipped schema in another folder, is read through EskiVTDataSet and its rows are carried into the new
''' Tampon\Asistan.MDB.
''' </summary>
Public Class EskiVersiyonTestleri

    Private ReadOnly Tablolar As String() = {
        "SELECT kulup_kodu, kulup_adi FROM kulupler",
        "SELECT KurumAdi, MailAdresi, MailSifre, SMTPAdi, vt_yolu, Ilcesi, Muduru FROM KurumBilgi",
        "SELECT nobet_yeri_kodu, nobet_yeri FROM nobet_yerleri",
        "SELECT sinif_kodu, sinif_adi FROM siniflar",
        "SELECT kayit_kodu, ogretmen, sinif_ogretmenligi, kulubu, nobet_gunu, nobet_yeri, nobet_dagilimi FROM ogretmen_bilgi"}

    <Fact>
    Public Sub Eski_veritabaninin_ogretmenleri_listelenir_ve_tum_kayitlari_yeni_versiyona_aktarilir()
        Dim eski As String = EskiVeritabaniYap()
        Dim klasor As String = YeniKlasor()
        ' The new version already holds rows of its own; they give way to the old ones.
        Call New kuluplerTableAdapter().Insert("K9", "Silinecek Kulup")
        Call New ogretmen_bilgiTableAdapter().Insert("9", "YENİ ÖĞRETMEN", "", "", "", "", "")
        Using mesajlar As New Mesajlar()
            Form29Ac(Sub(f)
                         f.VeriyoluTextBox.Text = eski
                         Tikla(f, "Button9_Click")
                         Assert.Equal({"AYŞE YILMAZ|9-A|Satranc|Pazartesi|Bahce", "MEHMET KARA|10-A|Kizilay|Sali Cuma|Kantin", "FATMA DEMİR||||"},
                                      f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) String.Join("|", r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) c.Value))))
                         Tikla(f, "Button1_Click")
                     End Sub)
            Assert.Contains("Eski Veritabaninizdaki Veriler, Basariyla Alindi", mesajlar.Hepsi)
        End Using
        Assert.True(IO.File.Exists(IO.Path.Combine(klasor, "Tampon", "EskiVT.MDB")))
        For Each sql As String In Tablolar
            Assert.Equal(Satirlar(eski, sql), Satirlar(Asistan(klasor), sql))
        Next
    End Sub

    <Fact>
    Public Sub Yeni_kurulumda_henuz_veritabani_yokken_de_aktarilir()
        Dim eski As String = EskiVeritabaniYap()
        Dim klasor As String = YeniKlasor()
        Using mesajlar As New Mesajlar()
            Form29Ac(Sub(f)
                         f.VeriyoluTextBox.Text = eski
                         Tikla(f, "Button9_Click")
                         Assert.False(IO.File.Exists(Asistan(klasor)))
                         Tikla(f, "Button1_Click")
                     End Sub)
            Assert.Contains("Eski Veritabaninizdaki Veriler, Basariyla Alindi", mesajlar.Hepsi)
        End Using
        For Each sql As String In Tablolar
            Assert.Equal(Satirlar(eski, sql), Satirlar(Asistan(klasor), sql))
        Next
    End Sub

    <Fact>
    Public Sub Aktarma_yarida_kalirsa_yeni_versiyonun_kayitlari_yerinde_kalir()
        Dim eski As String = EskiVeritabaniYap()
        Dim klasor As String = YeniKlasor()
        Call New kuluplerTableAdapter().Insert("K9", "Kalacak Kulup")
        Call New ogretmen_bilgiTableAdapter().Insert("9", "YENİ ÖĞRETMEN", "", "", "", "", "")
        Dim once As String()() = Tablolar.Select(Function(sql) Satirlar(Asistan(klasor), sql)).ToArray()
        Dim hata As Exception = Nothing
        Using mesajlar As New Mesajlar()
            Form29Ac(Sub(f)
                         f.VeriyoluTextBox.Text = eski
                         Tikla(f, "Button9_Click")
                         ' The last table's writes fail, after every other table has been replaced.
                         f.Ogretmen_bilgiTableAdapter = New YazamayanOgretmenAdaptoru()
                         hata = Record.Exception(Sub() Tikla(f, "Button1_Click"))
                     End Sub)
            Assert.DoesNotContain("Basariyla Alindi", mesajlar.Hepsi)
        End Using
        Assert.NotNull(hata)
        Assert.Equal(once, Tablolar.Select(Function(sql) Satirlar(Asistan(klasor), sql)).ToArray())
    End Sub

    ' ---- helpers ----

    ''' <summary>
    ''' An older version's database: the program makes a fresh Tampon\Asistan.MDB from its schema in a folder of its own,
    ''' a few rows go in through its adapters, and the file is copied out as Asistan.mdb.
    ''' </summary>
    Private Function EskiVeritabaniYap() As String
        Dim klasor As String = YeniKlasor()
        Dim kurum As New KurumBilgiTableAdapter()
        kurum.TumunuSil()
        kurum.Insert("Eski Lise", "okul@gmail.com", Nothing, "smtp.gmail.com", "C:\Kasif\Data\peryod.mdb", "Merkez", "Ali Veli")
        Dim kulupler As New kuluplerTableAdapter()
        kulupler.Insert("K1", "Satranc")
        kulupler.Insert("K2", "Kizilay")
        ' Empty (NULL) cells in every table, as the older version left them.
        kulupler.Insert("K3", Nothing)
        Dim yerler As New nobet_yerleriTableAdapter()
        yerler.Insert("N1", "Bahce")
        yerler.Insert("N2", "Kantin")
        yerler.Insert("N3", Nothing)
        Dim siniflar As New siniflarTableAdapter()
        siniflar.Insert("S1", "9-A")
        siniflar.Insert("S2", "10-A")
        siniflar.Insert("S3", Nothing)
        Dim ogretmenler As New ogretmen_bilgiTableAdapter()
        ogretmenler.Insert("1", "AYŞE YILMAZ", "9-A", "Satranc", "Pazartesi", "Bahce", "Pazartesi (Bahce)")
        ogretmenler.Insert("2", "MEHMET KARA", "10-A", "Kizilay", "Sali Cuma", "Kantin", "Sali (Kantin) Cuma (Kantin)")
        ' No class, club or duty: the older version left such fields empty (NULL).
        ogretmenler.Insert("3", "FATMA DEMİR", Nothing, Nothing, Nothing, Nothing, Nothing)
        Dim yol As String = IO.Path.Combine(klasor, "Eski", "Asistan.mdb")
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(yol))
        IO.File.Copy(Asistan(klasor), yol)
        Return yol
    End Function

    ''' <summary>
    ''' Starts the menu as the program does and clicks its Label15 (Form29.ShowDialog), then runs the steps on Form29 and
    ''' closes it unless the steps did (its transfer closes it); the menu must then take input again.
    ''' </summary>
    Private Sub Form29Ac(ByVal adimlar As Action(Of ValbeZa.Form29))
        MenudenAc("Label15_Click", adimlar)
    End Sub

    ''' <summary>A teachers' table whose writes fail, as a full disk or a locked file makes them.</summary>
    Private Class YazamayanOgretmenAdaptoru
        Inherits ogretmen_bilgiTableAdapter

        Public Overrides Function Insert(ByVal kayit_kodu As String, ByVal ogretmen As String, ByVal sinif_ogretmenligi As String, ByVal kulubu As String, ByVal nobet_gunu As String, ByVal nobet_yeri As String, ByVal nobet_dagilimi As String) As Integer
            Throw New IO.IOException("Disk dolu")
        End Function
    End Class
End Class
