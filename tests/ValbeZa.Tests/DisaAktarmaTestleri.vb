Imports System.Xml.Linq

''' <summary>
''' The export screen (Form37, "DISA AKTARMA ISLEMI") and the import screen (Form38, "ICE AKTAR"), opened from the
''' menu's Label24 and Label25 as the user opens them, on a peryod.mdb made from the sample of stubs/kasif.
''' </summary>
Public Class DisaAktarmaTestleri

    <Fact>
    Public Sub Disa_aktarma_ornegin_satirlarini_secilen_klasordeki_XML_dosyasina_yazar()
        Dim klasor As String = YeniKlasor()
        ' Form37 reads the working copy that the menu's gates keep in Tampon\.
        Dim peryod As String = PeryodYap(IO.Path.Combine(klasor, "Tampon", "peryod.mdb"))
        Dim cikti As String = IO.Directory.CreateDirectory(IO.Path.Combine(klasor, "Cikti")).FullName
        Using mesajlar As New Mesajlar()
            MenudenAc(Of ValbeZa.Form37)("Label24_Click", Sub(ekran)
                                                               ekran.TextBox2.Text = cikti
                                                               ekran.TextBox1.Text = " Program "
                                                               Tikla(ekran, "Button1_Click")
                                                           End Sub)
            Dim sinir As DataRow = Sorgu(peryod, "SELECT MAX(SAAT_ID + SURE - 1), MAX(GUN_ID) FROM TABLO_ATAMA").Rows(0)
            Assert.Contains("Gunluk Ders Saatiniz: " & sinir(0) & vbCr & "Gun Sayısınız: " & If(sinir(1) > 5, 7, 5), mesajlar.Hepsi)
        End Using
        Dim xml As XElement = XDocument.Load(IO.Path.Combine(cikti, "Program.xml")).Root

        ' Periods: start times from TABLO_SAAT 1-16, end times from 17-32, "00:00" being an unused period.
        Dim baslar As String() = Satirlar(peryod, "SELECT SAAT_ADI FROM TABLO_SAAT WHERE [INDEX] <= 16 AND SAAT_ADI <> '00:00' ORDER BY [INDEX]")
        Dim bitisler As String() = Satirlar(peryod, "SELECT SAAT_ADI FROM TABLO_SAAT WHERE [INDEX] BETWEEN 17 AND 32 AND SAAT_ADI <> '00:00' ORDER BY [INDEX]")
        Assert.Equal(baslar.Select(Function(bas, i) i + 1 & "|" & bas & "|" & bitisler(i)), Ogeler(xml, "periods", "period", "starttime", "endtime"))

        Assert.Equal(Satirlar(peryod, "SELECT [INDEX], DERS_ADI || ':' || [INDEX], DERS_KISA_ADI FROM TABLO_DERS"), Ogeler(xml, "subjects", "id", "name", "short"))
        Assert.Equal(Satirlar(peryod, "SELECT [INDEX], TRIM(ADI) || ':' || [INDEX], KODU FROM TABLO_OGRETMEN"), Ogeler(xml, "teachers", "id", "name", "short"))
        ' The last word of the name is the surname.
        Assert.Equal(Satirlar(peryod, "SELECT TRIM(ADI) FROM TABLO_OGRETMEN").Select(Function(ad) ad.Substring(0, ad.LastIndexOf(" ")) & "|" & ad.Substring(ad.LastIndexOf(" ") + 1)),
                     Ogeler(xml, "teachers", "firstname", "lastname"))

        ' Each class gets five groups, the first of them (ids 0, 5, 10...) the whole class.
        Dim siniflar As String() = Satirlar(peryod, "SELECT [INDEX] FROM TABLO_SINIF")
        Assert.Equal(Satirlar(peryod, "SELECT [INDEX], SINIF_ADI || ':' || [INDEX] FROM TABLO_SINIF"), Ogeler(xml, "classes", "id", "name"))
        Assert.Equal(siniflar.SelectMany(Function(sinif, i) Enumerable.Range(0, 5).Select(Function(g) 5 * i + g & "|" & sinif & "|" & If(g = 0, 1, 0))),
                     Ogeler(xml, "groups", "id", "classid", "entireclass"))

        ' One lesson a placed block (TABLO_SOD joined to TABLO_ATAMA), for the class's whole-class group; SURE cards
        ' from period SAAT_ID on, on day GUN_ID.
        Dim bloklar As DataRow() = Sorgu(peryod, "SELECT s.SINIF_ID_1, s.DERS_ID, s.OGRETMEN_ID_1, a.SURE, a.SAAT_ID, a.GUN_ID, " &
                                                 "(SELECT COUNT(*) FROM TABLO_SINIF c WHERE c.[INDEX] < s.SINIF_ID_1) * 5 " &
                                                 "FROM TABLO_SOD s JOIN TABLO_ATAMA a ON a.SOD_ID = s.[INDEX] ORDER BY s.[INDEX], a.[INDEX]").Rows.Cast(Of DataRow)().ToArray()
        Assert.Equal(bloklar.Select(Function(b, i) String.Join("|", i, b(0), b(1), b(2), b(6), b(3), b(3) & ".0")),
                     Ogeler(xml, "lessons", "id", "classids", "subjectid", "teacherids", "groupids", "periodspercard", "periodsperweek"))
        Assert.Equal(bloklar.SelectMany(Function(b, i) Enumerable.Range(0, CInt(b(3))).Select(Function(k) i & "|" & b(4) + k & "|" & StrDup(CInt(b(5)) - 1, "0") & "1" & StrDup(5 - CInt(b(5)), "0"))),
                     Ogeler(xml, "cards", "lessonid", "period", "days"))
    End Sub

    <Fact>
    Public Sub Disa_aktarma_isimsiz_ya_da_klasor_yoksa_dosya_yazmaz()
        Dim klasor As String = YeniKlasor()
        PeryodYap(IO.Path.Combine(klasor, "Tampon", "peryod.mdb"))
        Dim cikti As String = IO.Directory.CreateDirectory(IO.Path.Combine(klasor, "Cikti")).FullName
        Using mesajlar As New Mesajlar()
            MenudenAc(Of ValbeZa.Form37)("Label24_Click", Sub(ekran)
                                                               ekran.TextBox2.Text = cikti
                                                               ekran.TextBox1.Text = "  "
                                                               Tikla(ekran, "Button1_Click")
                                                               ' A folder that is not there: the user is told and the screen stays.
                                                               ekran.TextBox2.Text = IO.Path.Combine(cikti, "Yok")
                                                               ekran.TextBox1.Text = "Program"
                                                               Tikla(ekran, "Button1_Click")
                                                               Assert.False(ekran.ExcelBekle.Visible)
                                                           End Sub)
            Assert.Equal(2, mesajlar.Metinler.Count)
            Assert.Contains("Olusturulacak Dosya Icin Lutfen Bir Isim Belirleyiniz", mesajlar.Metinler(0))
            Assert.Contains("Program.xml", mesajlar.Metinler(1))
        End Using
        Assert.Empty(IO.Directory.GetFiles(cikti))
    End Sub

    <Fact>
    Public Sub Disa_aktarma_baslangic_ve_bitis_saatleri_uymazsa_ekran_kapanir()
        Dim klasor As String = YeniKlasor()
        Dim peryod As String = PeryodYap(IO.Path.Combine(klasor, "Tampon", "peryod.mdb"))
        ' Period 1 keeps its start time but has no end time.
        Sorgu(peryod, "UPDATE TABLO_SAAT SET SAAT_ADI = '00:00' WHERE [INDEX] = 17")
        Using mesajlar As New Mesajlar()
            ' The screen closes itself from its Load, so the menu's click returns with no one closing it.
            Dim menu As ValbeZa.Form2 = MenuAc()
            Tikla(menu, "Label24_Click")
            menu.Close()
            Assert.Equal(1, mesajlar.Metinler.Count)
            Assert.Contains("Ders Bitis Saatlerinin Miktari Birbirine Uymuyor", mesajlar.Metinler(0))
        End Using
        Assert.Empty(Application.OpenForms.OfType(Of ValbeZa.Form37)())
    End Sub

    <Fact>
    Public Sub Ice_aktarma_ekrani_veritabani_yolunu_kaydeder()
        Dim klasor As String = YeniKlasor()
        Dim peryod As String = PeryodYap(IO.Path.Combine(klasor, "Kasif", "Data", "peryod.mdb"))
        Using mesajlar As New Mesajlar()
            MenudenAc(Of ValbeZa.Form38)("Label25_Click", Sub(ekran)
                                                               ekran.VeriyoluTextBox.Text = peryod
                                                               Tikla(ekran, "Button2_Click")
                                                           End Sub)
            Assert.Contains("Veritabani Yolunuz Basariyla Kaydedildi", mesajlar.Hepsi)
        End Using
        Assert.Equal(peryod, Sorgu(Asistan(klasor), "SELECT vt_yolu FROM KurumBilgi").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Ice_aktarma_ekrani_baska_dosya_adini_kaydetmez()
        Dim klasor As String = YeniKlasor()
        Using mesajlar As New Mesajlar()
            MenudenAc(Of ValbeZa.Form38)("Label25_Click", Sub(ekran)
                                                               ekran.VeriyoluTextBox.Text = IO.Path.Combine(klasor, "Kasif", "Data", "ders.mdb")
                                                               Tikla(ekran, "Button2_Click")
                                                           End Sub)
            Assert.Contains("Kasif Programinin Veritabani Degil", mesajlar.Hepsi)
        End Using
        Assert.Equal("", Sorgu(Asistan(klasor), "SELECT vt_yolu FROM KurumBilgi").Rows(0)(0))
    End Sub

    ''' <summary>The elements of one section of the written XML, each as the given attributes joined by "|".</summary>
    Private Function Ogeler(ByVal xml As XElement, ByVal bolum As String, ByVal ParamArray nitelikler() As String) As String()
        Return xml.Element(bolum).Elements().Select(Function(o) String.Join("|", nitelikler.Select(Function(n) o.Attribute(n).Value))).ToArray()
    End Function
End Class
