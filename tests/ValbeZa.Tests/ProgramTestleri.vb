Imports System.Reflection
Imports ClosedXML.Excel

''' <summary>
''' The weekly programme letters and lists: Form11 (a letter per teacher), Form12 (a page per class), Form14 and
''' Form15 (the imported lists with their page setup), opened directly as the menu opens them behind the licence check,
''' on the sample of stubs/kasif imported into Guncel\, and the menu's own checks before them (Label9, 10, 12, 13).
''' </summary>
Public Class ProgramTestleri

    <Fact>
    Public Sub Form11_her_ogretmene_tek_nusha_mektup_yazar()
        Dim sayfa As IXLWorksheet = Gosterilen(Sub()
                                                   Dim mektup As New ValbeZa.Form11()
                                                   mektup.Show()
                                                   mektup.TextBox1.Text = "12"
                                                   mektup.DateTimePicker1.Value = New Date(2026, 9, 14)
                                                   Tikla(mektup, "Button1_Click")
                                                   mektup.Close()
                                               End Sub)
        ' The letter's header: district, school, the teacher's class, club and duty from ogretmen_bilgi.
        Assert.Equal({"T.C.", "MERKEZ KAYMAKAMLIĞI", "ÖRNEK ANADOLU LİSESİ", "Sayı : 12", "Sayın AYŞE YILMAZ"}, Degerler(sayfa, "A1", "A2", "A3", "A4", "A6"))
        Assert.Equal({"Sınıf Öğretmenliği : 9-A", "Eğitici Kolu (Kulüp) : SATRANÇ", "Nöbeti : PAZARTESİ BAHÇE"}, Degerler(sayfa, "F4", "F5", "F6"))
        Assert.Equal(CStr(New Date(2026, 9, 14)) & " Tarihinde Başlayan Ders Programınız Aşağıdaki Gibidir.", sayfa.Cell("A7").GetString())
        ' The week grid: period times of TABLO_SAAT, then Monday's and Friday's lessons of the teacher's row.
        Assert.Equal({"08:30 09:10", "13:20 14:00", "MAT 9-A", "MAT 10-A", "MAT 9-A"}, Degerler(sayfa, "B9", "G9", "B11", "G11", "D15"))
        ' The footer: the weekly hours and the principal; periods 14-16 and the template are gone.
        Assert.Equal({"Ogretmenin Verdiği Haftalık Ders Saati Sayısı : 18", "ALİ VELİ", "Okul Müdürü"}, Degerler(sayfa, "A18", "K20", "K21"))
        Assert.Equal(14, sayfa.CellsUsed().Max(Function(h) h.Address.ColumnNumber))
        ' The next teacher's letter follows on row 22.
        Assert.Equal({"Sayın MEHMET KARA", "Sınıf Öğretmenliği : 9-B", "TDE 9-B"}, Degerler(sayfa, "A27", "F25", "B32"))
    End Sub

    <Fact>
    Public Sub Form11_cift_nusha_her_mektubu_iki_kez_yazar()
        Dim sayfa As IXLWorksheet = Gosterilen(Sub()
                                                   Dim mektup As New ValbeZa.Form11()
                                                   mektup.Show()
                                                   Tikla(mektup, "Button2_Click")
                                                   mektup.Close()
                                               End Sub)
        Assert.Equal({"Sayın AYŞE YILMAZ", "MAT 9-A", "ALİ VELİ"}, Degerler(sayfa, "A6", "B11", "K20"))
        Assert.Equal({"Sayın AYŞE YILMAZ", "MAT 9-A", "ALİ VELİ"}, Degerler(sayfa, "A27", "B32", "K41"))
        Assert.Equal({"Sayın MEHMET KARA", "TDE 9-B"}, Degerler(sayfa, "A48", "B53"))
    End Sub

    <Fact>
    Public Sub Form11_detayli_rapor_sinif_ve_derse_gore_saatleri_ekler()
        Dim sayfa As IXLWorksheet = Gosterilen(Sub()
                                                   Dim mektup As New ValbeZa.Form11()
                                                   mektup.Show()
                                                   Tikla(mektup, "Button3_Click")
                                                   mektup.Close()
                                               End Sub)
        Assert.Equal({"Sayın AYŞE YILMAZ", "MAT 9-A", "ALİ VELİ"}, Degerler(sayfa, "A6", "B11", "K20"))
        ' Hours per class and lesson, the lesson's name from TABLO_DERS, by weekday (PZT..PZR) and in all.
        Assert.Equal({"SINIF", "DERS", "DERS ADI", "PZT", "HS"}, Degerler(sayfa, "A24", "B24", "D24", "G24", "N24"))
        Assert.Equal({"9-A", "MAT", "MATEMATİK", "2", "", "2", "", "2", "6"}, Degerler(sayfa, "A25", "B25", "D25", "G25", "H25", "I25", "J25", "K25", "N25"))
        Assert.Equal({"10-A", "MAT", "2", "2", "2", "6"}, Degerler(sayfa, "A27", "B27", "G27", "H27", "I27", "N27"))
        Assert.Equal({"TOPLAM", "6", "2", "4", "2", "4", "18"}, Degerler(sayfa, "A28", "G28", "H28", "I28", "J28", "K28", "N28"))
    End Sub

    <Fact>
    Public Sub Form12_her_sinifa_program_sayfasi_yazar()
        Dim sayfa As IXLWorksheet = Gosterilen(Sub()
                                                   Dim program As New ValbeZa.Form12()
                                                   program.Show()
                                                   Tikla(program, "Button3_Click")
                                                   program.Close()
                                               End Sub)
        Assert.Equal({"T.C.", "MERKEZ KAYMAKAMLIĞI", "ÖRNEK ANADOLU LİSESİ"}, Degerler(sayfa, "A1", "A2", "A3"))
        ' The class, its hours and its class teacher (ogretmen_bilgi.sinif_ogretmenligi).
        Assert.Equal({"Sınıf : 9-A", "Toplam Ders Saati : 26", "Sınıf Öğretmeni : AYŞE YILMAZ"}, Degerler(sayfa, "A4", "D4", "H4"))
        Assert.Equal({"08:30 09:10", "AYIL MAT", "MKAR TDE", "AYIL MAT"}, Degerler(sayfa, "B6", "B8", "D8", "E12"))
        Assert.Equal({"ALİ VELİ", "Okul Müdürü"}, Degerler(sayfa, "K17", "K18"))
        ' The course list: lesson names from TABLO_DERS, teachers' names from TABLO_OGRETMEN by their codes.
        Assert.Equal({"DERS", "DERSİN ADI", "HS", "DERSİN ÖĞRETMENİ"}, Degerler(sayfa, "A21", "C21", "H21", "I21"))
        Assert.Equal({"MAT", "MATEMATİK", "6", "AYŞE YILMAZ"}, Degerler(sayfa, "A22", "C22", "H22", "I22"))
        Assert.Equal({"BED", "BEDEN EĞİTİMİ", "2", "ZEYNEP KOÇ"}, Degerler(sayfa, "A27", "C27", "H27", "I27"))
        Assert.Equal({"TOPLAM", "26"}, Degerler(sayfa, "A28", "H28"))
        ' The next class's page.
        Assert.Equal({"Sınıf : 9-B", "Sınıf Öğretmeni : MEHMET KARA", "MKAR TDE"}, Degerler(sayfa, "A33", "H33", "B37"))
    End Sub

    <Fact>
    Public Sub Form11_ve_Form12_14_saatte_ders_varken_sablonu_birakmaz()
        ' Only periods 15 and 16 go, so the template block (AY:BO at first) lies one column further right than
        ' with all three gone.
        For Each dugme As String In {"Button1_Click", "Button2_Click", "Button3_Click"}
            Dim mektup As IXLWorksheet = Gosterilen(Sub()
                                                        OndorduncuSaatEkle()
                                                        Dim f As New ValbeZa.Form11()
                                                        f.Show()
                                                        Tikla(f, dugme)
                                                        f.Close()
                                                    End Sub)
            Assert.Equal("MAT 9-A", mektup.Cell("O11").GetString())
            Assert.Equal(15, mektup.CellsUsed().Max(Function(h) h.Address.ColumnNumber))
        Next
        Dim sayfa As IXLWorksheet = Gosterilen(Sub()
                                                   OndorduncuSaatEkle()
                                                   Dim program As New ValbeZa.Form12()
                                                   program.Show()
                                                   Tikla(program, "Button3_Click")
                                                   program.Close()
                                               End Sub)
        Assert.Equal("X ING", sayfa.Cell("O8").GetString())
        Assert.Equal(15, sayfa.CellsUsed().Max(Function(h) h.Address.ColumnNumber))
        ' A one-letter teacher code with no name in TABLO_OGRETMEN stands alone in the course list.
        Assert.Contains("X", sayfa.Column(9).CellsUsed().Select(Function(h) h.GetString()))
    End Sub

    <Fact>
    Public Sub Form11_ve_Form12_bos_veya_gunsuz_listeyi_reddeder()
        Dim klasor As String = Hazirla()
        Dim gosterilen As Integer = Excel.Application.ShownFiles.Count
        Using mesajlar As New Mesajlar()
            ' An empty sheet: no teacher in B6, no class in C6.
            ListeYaz(klasor, Nothing)
            Dim mektup As New ValbeZa.Form11()
            mektup.Show()
            Tikla(mektup, "Button1_Click")
            Tikla(mektup, "Button2_Click")
            Tikla(mektup, "Button3_Click")
            Dim program As New ValbeZa.Form12()
            program.Show()
            Tikla(program, "Button3_Click")
            Assert.Equal(3, mesajlar.Metinler.Where(Function(m) m.Contains("Ogretmene Gore Carsaf Liste Excel Dosyasi Hatali")).Count())
            Assert.Equal(1, mesajlar.Metinler.Where(Function(m) m.Contains("Sinifa Gore Carsaf Liste Excel Dosyasi Hatali")).Count())
            ' Names but no day names or periods in rows 4 and 5.
            ListeYaz(klasor, "AYŞE YILMAZ")
            Tikla(mektup, "Button1_Click")
            Tikla(mektup, "Button2_Click")
            Tikla(mektup, "Button3_Click")
            Tikla(program, "Button3_Click")
            Assert.Equal(4, mesajlar.Metinler.Where(Function(m) m.Contains("Haftanin Gunlerine Ait Ders Bulunamadi")).Count())
            mektup.Close()
            program.Close()
        End Using
        Assert.Equal(gosterilen, Excel.Application.ShownFiles.Count)
    End Sub

    <Fact>
    Public Sub Form14_ogretmen_listesini_yatay_ve_tek_sayfa_genisliginde_acar()
        Dim sayfa As IXLWorksheet = Gosterilen(Sub()
                                                   Dim liste As New ValbeZa.Form14()
                                                   liste.Show()
                                                   liste.CheckBox1.Checked = True
                                                   Tikla(liste, "Button1_Click")
                                                   liste.Close()
                                               End Sub)
        Assert.True(IO.File.Exists(IO.Path.Combine(IO.Directory.GetCurrentDirectory(), "Tampon", "guncel.xlsx")))
        Assert.Equal({"ÖĞRETMEN GENEL DERS PROGRAMI", "AYŞE YILMAZ", "MAT                9-A"}, Degerler(sayfa, "A1", "B6", "D6"))
        Assert.Equal(XLPageOrientation.Landscape, sayfa.PageSetup.PageOrientation)
        Assert.Equal({5 / 72, 5 / 72, 4 / 72, 4 / 72}, {sayfa.PageSetup.Margins.Top, sayfa.PageSetup.Margins.Bottom, sayfa.PageSetup.Margins.Left, sayfa.PageSetup.Margins.Right})
        Assert.Equal({1, 0}, {sayfa.PageSetup.PagesWide, sayfa.PageSetup.PagesTall})
    End Sub

    <Fact>
    Public Sub Form15_sinif_listesini_dikey_acar()
        Dim sayfa As IXLWorksheet = Gosterilen(Sub()
                                                   Dim liste As New ValbeZa.Form15()
                                                   liste.Show()
                                                   Tikla(liste, "Button1_Click")
                                                   liste.Close()
                                               End Sub)
        Assert.True(IO.File.Exists(IO.Path.Combine(IO.Directory.GetCurrentDirectory(), "Tampon", "guncels.xlsx")))
        Assert.Equal({"SINIFLAR ICIN GENEL DERS PROGRAMI", "9-A", "AYIL         MAT"}, Degerler(sayfa, "A1", "C6", "E6"))
        Assert.Equal(XLPageOrientation.Portrait, sayfa.PageSetup.PageOrientation)
        Assert.Equal({5 / 72, 5 / 72, 4 / 72, 4 / 72}, {sayfa.PageSetup.Margins.Top, sayfa.PageSetup.Margins.Bottom, sayfa.PageSetup.Margins.Left, sayfa.PageSetup.Margins.Right})
        Assert.Equal({0, 0}, {sayfa.PageSetup.PagesWide, sayfa.PageSetup.PagesTall})
    End Sub

    <Fact>
    Public Sub Form14_ve_Form15_Guncelde_liste_yoksa_acmaz()
        YeniKlasor()
        Dim gosterilen As Integer = Excel.Application.ShownFiles.Count
        Using mesajlar As New Mesajlar()
            Dim ogretmenler As New ValbeZa.Form14()
            ogretmenler.Show()
            Tikla(ogretmenler, "Button1_Click")
            ogretmenler.Close()
            Dim siniflar As New ValbeZa.Form15()
            siniflar.Show()
            Tikla(siniflar, "Button1_Click")
            siniflar.Close()
            Assert.Equal(2, mesajlar.Metinler.Where(Function(m) m.Contains("Excel Dosyalarinizi Kapatip Tekrar Deneyin")).Count())
        End Using
        Assert.Equal(gosterilen, Excel.Application.ShownFiles.Count)
    End Sub

    <Fact>
    Public Sub Menu_Guncel_listesi_veya_veritabani_yoksa_durur()
        Dim klasor As String = YeniKlasor()
        Dim menu As ValbeZa.Form2 = MenuAc()
        Using mesajlar As New Mesajlar()
            For Each etiket As String In {"Label9_Click", "Label10_Click", "Label12_Click", "Label13_Click"}
                Tikla(menu, etiket)
            Next
            Assert.Equal(2, mesajlar.Metinler.Where(Function(m) m.Contains("Ogretmene Gore Carsaf Liste Excel Dosyanizi Bulup Ice Aktarma")).Count())
            Assert.Equal(2, mesajlar.Metinler.Where(Function(m) m.Contains("Sinifa Gore Carsaf Liste Excel Dosyanizi Bulup Ice Aktarma")).Count())
            ' With the lists imported but no timetable database chosen, the copy fails.
            ListeleriAktar(klasor)
            Tikla(menu, "Label9_Click")
            Tikla(menu, "Label10_Click")
            Assert.Equal(2, mesajlar.Metinler.Where(Function(m) m.Contains("Sectiginiz Kasif Veritabani Dosyasi Ile Baglanti Kurulamadi")).Count())
        End Using
        Assert.False(IO.File.Exists(IO.Path.Combine(klasor, "Tampon", "peryod.mdb")))
        menu.Close()
    End Sub

    <Fact>
    Public Sub Menu_veritabanini_kopyalar_ve_lisans_kontrolunde_durur()
        Dim klasor As String = YeniKlasor()
        ListeleriAktar(klasor)
        Dim kaynak As String = PeryodYap(IO.Path.Combine(klasor, "Kasif", "peryod.mdb"))
        Call New ValbeZa.AsistanDataSetTableAdapters.KurumBilgiTableAdapter().YolGuncelle(kaynak)
        Dim menu As ValbeZa.Form2 = MenuAc()
        For Each etiket As String In {"Label9_Click", "Label10_Click", "Label12_Click", "Label13_Click"}
            LisanstaDurur(menu, etiket)
        Next
        For Each kopya As String In {"Tampon", "Kurtarma"}
            Assert.Equal(64L, Sorgu(IO.Path.Combine(klasor, kopya, "peryod.mdb"), "SELECT COUNT(*) FROM TABLO_SAAT").Rows(0)(0))
        Next
        Assert.Empty(Application.OpenForms.Cast(Of Form)().Where(Function(f) TypeOf f Is ValbeZa.Form11 OrElse TypeOf f Is ValbeZa.Form12 OrElse TypeOf f Is ValbeZa.Form14 OrElse TypeOf f Is ValbeZa.Form15))
        menu.Close()
    End Sub

    ''' <summary>A fresh folder as the program finds it after Form6's imports and settings, with the timetable
    ''' database already copied to Tampon\ (the menu's gate does that before the licence check).</summary>
    Private Function Hazirla() As String
        Dim klasor As String = YeniKlasor()
        PeryodYap(IO.Path.Combine(klasor, "Tampon", "peryod.mdb"))
        ListeleriAktar(klasor)
        Call New ValbeZa.AsistanDataSetTableAdapters.KurumBilgiTableAdapter().Bilgi_Guncelle("ÖRNEK ANADOLU LİSESİ", "MERKEZ", "ALİ VELİ")
        Dim bilgi As New ValbeZa.AsistanDataSetTableAdapters.ogretmen_bilgiTableAdapter()
        bilgi.Insert("1", "AYŞE YILMAZ", "9-A", "SATRANÇ", "1", "BAHÇE", "PAZARTESİ BAHÇE")
        bilgi.Insert("2", "MEHMET KARA", "9-B", "KIZILAY", "2", "KANTİN", "SALI KANTİN")
        Return klasor
    End Function

    ''' <summary>What Form6's two imports write: the sample's exports as Guncel\guncel.xlsx and guncels.xlsx.</summary>
    Private Sub ListeleriAktar(ByVal klasor As String)
        IO.Directory.CreateDirectory(IO.Path.Combine(klasor, "Guncel"))
        IO.File.Copy(Ornek("ogretmen_genel.xlsx"), IO.Path.Combine(klasor, "Guncel", "guncel.xlsx"), True)
        IO.File.Copy(Ornek("sinif_genel.xlsx"), IO.Path.Combine(klasor, "Guncel", "guncels.xlsx"), True)
    End Sub

    ''' <summary>Overwrites both imported lists with one sheet holding only a name in B6 and C6, or nothing.</summary>
    Private Sub ListeYaz(ByVal klasor As String, ByVal ad As String)
        For Each dosya As String In {"guncel.xlsx", "guncels.xlsx"}
            Using kitap As New XLWorkbook()
                Dim sayfa As IXLWorksheet = kitap.AddWorksheet("Sayfa1")
                If ad IsNot Nothing Then
                    sayfa.Cell("B6").Value = ad
                    sayfa.Cell("C6").Value = ad
                End If
                kitap.SaveAs(IO.Path.Combine(klasor, "Guncel", dosya))
            End Using
        Next
    End Sub

    ''' <summary>Adds a period 14 after Monday's periods to both imported lists: MAT 9-A for AYŞE YILMAZ, and ING for 9-A
    ''' by a teacher coded X.</summary>
    Private Sub OndorduncuSaatEkle()
        SaatEkle("guncel.xlsx", 9, "MAT" & Space(16) & "9-A")
        SaatEkle("guncels.xlsx", 10, "X" & Space(9) & "ING")
    End Sub

    ''' <summary>Inserts period 14 after Monday's last column (sonSutun) of a list, with the first row's lesson.</summary>
    Private Sub SaatEkle(ByVal dosya As String, ByVal sonSutun As Integer, ByVal ders As String)
        Using kitap As New XLWorkbook(IO.Path.Combine(IO.Directory.GetCurrentDirectory(), "Guncel", dosya))
            Dim sayfa As IXLWorksheet = kitap.Worksheet(1)
            sayfa.Column(sonSutun).InsertColumnsAfter(1)
            sayfa.Cell(5, sonSutun + 1).Value = "14 15:00"
            sayfa.Cell(6, sonSutun + 1).Value = ders
            kitap.Save()
        End Using
    End Sub

    ''' <summary>Runs a job on a freshly prepared folder and returns the first sheet of the workbook it showed.</summary>
    Private Function Gosterilen(ByVal calistir As Action) As IXLWorksheet
        Hazirla()
        Dim onceki As Integer = Excel.Application.ShownFiles.Count
        Using mesajlar As New Mesajlar()
            calistir()
            Assert.Empty(mesajlar.Metinler)
        End Using
        Assert.Equal(onceki + 1, Excel.Application.ShownFiles.Count)
        Return New XLWorkbook(Excel.Application.ShownFiles.Last()).Worksheet(1)
    End Function

    Private Function Degerler(ByVal sayfa As IXLWorksheet, ByVal ParamArray adresler() As String) As String()
        Return adresler.Select(Function(a) sayfa.Cell(a).GetString()).ToArray()
    End Function

    ''' <summary>Clicks a menu label; the licence page never loads under Mono, so a timer marks it loaded, and the
    ''' licence check then fails on the missing document before the screen behind it opens.</summary>
    Private Sub LisanstaDurur(ByVal menu As ValbeZa.Form2, ByVal etiket As String)
        Using zamanlayici As New Timer With {.Interval = 50}
            AddHandler zamanlayici.Tick, Sub() menu.WebBrowser1.Tag = "Loaded"
            zamanlayici.Start()
            Dim hata As TargetInvocationException = Assert.Throws(Of TargetInvocationException)(Sub() Tikla(menu, etiket))
            Assert.IsType(Of NullReferenceException)(hata.InnerException)
        End Using
    End Sub
End Class
