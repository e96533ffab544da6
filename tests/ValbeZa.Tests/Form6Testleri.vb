''' <summary>
''' The settings screen (Form6, "Kurum Bilgileri ve Carsaf Listeler"), opened from the menu's Label5 as the user opens
''' it, on a Tampon\Asistan.MDB made from the shipped schema and the sample data of stubs/kasif.
''' </summary>
Public Class Form6Testleri

    <Fact>
    Public Sub Veritabani_yolu_PERYOD_MDB_ile_bitince_kaydedilir()
        ' Each test gets a new folder from YeniKlasor and later reads the database under it
        ' through Asistan(klasor), so the query after the form closes sees what this test's clicks
        ' stored.
        Dim klasor As String = YeniKlasor()
        ' PeryodYap is given a path ending in peryod.mdb and returns the path that is typed in;
        ' the next test uses another file name in the same Data folder and is refused.
        Dim peryod As String = PeryodYap(IO.Path.Combine(klasor, "Kasif", "Data", "peryod.mdb"))
        ' Messages shown while the block runs are collected here; Hepsi is searched with Contains,
        ' and Metinler keeps them in order so that counts and positions can be checked.
        Using mesajlar As New Mesajlar()
            ' The lambda runs while Form6 is open as a dialog from the menu, so every step acts on
            ' the live form.
            Form6Ac(Sub(ayarlar)
                                  ayarlar.VeriyoluTextBox.Text = peryod
                                  ' Tikla calls the form's handler by its name, just as a click on
                                  ' that button would.
                                  Tikla(ayarlar, "Button2_Click")
                              End Sub)
            Assert.Contains("Veritabani Yolunuz Basariyla Kaydedildi", mesajlar.Hepsi)
        End Using
        ' The stored value is read from the database rather than from the form, and row 0 must
        ' hold exactly the typed path.
        Assert.Equal(peryod, Sorgu(Asistan(klasor), "SELECT vt_yolu FROM KurumBilgi").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Veritabani_yolu_baska_dosya_adiyla_kaydedilmez()
        Dim klasor As String = YeniKlasor()
        Using mesajlar As New Mesajlar()
            Form6Ac(Sub(ayarlar)
                                  ' Only the file name differs from the accepted case, so this
                                  ' shows that the check is on the file name and not on the
                                  ' folder.
                                  ayarlar.VeriyoluTextBox.Text = IO.Path.Combine(klasor, "Kasif", "Data", "ders.mdb")
                                  Tikla(ayarlar, "Button2_Click")
                              End Sub)
            Assert.Contains("Kasif Programinin Veritabani Degil", mesajlar.Hepsi)
        End Using
        ' vt_yolu keeps the empty value of the new database, so the refusal wrote nothing.
        Assert.Equal("", Sorgu(Asistan(klasor), "SELECT vt_yolu FROM KurumBilgi").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Nobet_yeri_eklenir_ve_secilen_silinir()
        Dim klasor As String = YeniKlasor()
        Using mesajlar As New Mesajlar()
            Form6Ac(Sub(ayarlar)
                                  Ekle(ayarlar, ayarlar.TextBox2, "Button1_Click", "Bahce")
                                  Ekle(ayarlar, ayarlar.TextBox2, "Button1_Click", "Kantin")
                                  ' Each Ekle adds one grid row, so two additions give two rows.
                                  Assert.Equal(2, ayarlar.Nobet_yerleriDataGridView.Rows.Count)
                                  ' Setting CurrentCell on row 0 selects Bahce, and Button4
                                  ' deletes the selected row; the warning names that row's value.
                                  ayarlar.Nobet_yerleriDataGridView.CurrentCell = ayarlar.Nobet_yerleriDataGridView.Rows(0).Cells(1)
                                  Tikla(ayarlar, "Button4_Click")
                              End Sub)
            Assert.Contains("Bahce Adli Nobet Yerini Silmek Uzeresiniz", mesajlar.Hepsi)
        End Using
        ' Kantin is the only row left, which proves that only the selected row was deleted.
        Assert.Equal({"Kantin"}, Sorgu(Asistan(klasor), "SELECT nobet_yeri FROM nobet_yerleri").Rows.Cast(Of DataRow)().Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub Kulup_eklenir_ve_secilen_silinir()
        Dim klasor As String = YeniKlasor()
        Using mesajlar As New Mesajlar()
            Form6Ac(Sub(ayarlar)
                                  Ekle(ayarlar, ayarlar.TextBox3, "Button5_Click", "Satranc")
                                  Ekle(ayarlar, ayarlar.TextBox3, "Button5_Click", "Kizilay")
                                  Assert.Equal(2, ayarlar.KuluplerDataGridView.Rows.Count)
                                  ' Row 1 is chosen this time, so the deletion follows the
                                  ' selection and not the first row.
                                  ayarlar.KuluplerDataGridView.CurrentCell = ayarlar.KuluplerDataGridView.Rows(1).Cells(1)
                                  Tikla(ayarlar, "Button6_Click")
                              End Sub)
            Assert.Contains("Kizilay Adli Kulubu Silmek Uzeresiniz", mesajlar.Hepsi)
        End Using
        Assert.Equal({"Satranc"}, Sorgu(Asistan(klasor), "SELECT kulup_adi FROM kulupler").Rows.Cast(Of DataRow)().Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub Kayitli_nobet_yeri_ve_kulup_baska_harf_buyuklugunde_de_ikinci_kez_eklenmez()
        Dim klasor As String = YeniKlasor()
        Using mesajlar As New Mesajlar()
            Form6Ac(Sub(ayarlar)
                                  Ekle(ayarlar, ayarlar.TextBox2, "Button1_Click", "Bahce")
                                  ' "BAHCE" differs from "Bahce" only in letter case and must be
                                  ' refused.
                                  Ekle(ayarlar, ayarlar.TextBox2, "Button1_Click", "BAHCE")
                                  ' Turkish letters in other case too: I/ı and İ/i are the case pairs.
                                  Ekle(ayarlar, ayarlar.TextBox2, "Button1_Click", "Bahçe Önü")
                                  ' The Ç, Ö and Ü letters change case here as well.
                                  Ekle(ayarlar, ayarlar.TextBox2, "Button1_Click", "BAHÇE ÖNÜ")
                                  Ekle(ayarlar, ayarlar.TextBox3, "Button5_Click", "Satranc")
                                  Ekle(ayarlar, ayarlar.TextBox3, "Button5_Click", "satranc")
                                  ' Işık and IŞIK pair the dotless ı with I, and İzcilik and
                                  ' izcilik below pair İ with i.
                                  Ekle(ayarlar, ayarlar.TextBox3, "Button5_Click", "Işık Kulübü")
                                  Ekle(ayarlar, ayarlar.TextBox3, "Button5_Click", "IŞIK KULÜBÜ")
                                  Ekle(ayarlar, ayarlar.TextBox3, "Button5_Click", "İzcilik")
                                  Ekle(ayarlar, ayarlar.TextBox3, "Button5_Click", "izcilik")
                              End Sub)
            ' Each refusal message repeats the name as it was typed the second time, not as it was
            ' stored.
            Assert.Contains("BAHCE Adli Nobet Yerini Daha Once Kaydetmissiniz", mesajlar.Hepsi)
            Assert.Contains("BAHÇE ÖNÜ Adli Nobet Yerini Daha Once Kaydetmissiniz", mesajlar.Hepsi)
            Assert.Contains("satranc Adli Kulubu Daha Once Kaydetmissiniz", mesajlar.Hepsi)
            Assert.Contains("IŞIK KULÜBÜ Adli Kulubu Daha Once Kaydetmissiniz", mesajlar.Hepsi)
            Assert.Contains("izcilik Adli Kulubu Daha Once Kaydetmissiniz", mesajlar.Hepsi)
        End Using
        ' Two places remain: Bahce and Bahçe Önü.
        Assert.Equal(2, Sorgu(Asistan(klasor), "SELECT * FROM nobet_yerleri").Rows.Count)
        ' Three clubs remain: Satranc, Işık Kulübü and İzcilik.
        Assert.Equal(3, Sorgu(Asistan(klasor), "SELECT * FROM kulupler").Rows.Count)
    End Sub

    <Fact>
    Public Sub Kurum_bilgileri_kaydedilir_ve_sonraki_acilista_gelir()
        Dim klasor As String = YeniKlasor()
        Using mesajlar As New Mesajlar()
            Form6Ac(Sub(ayarlar)
                              ayarlar.KurumAdiTextBox.Text = "Deneme Anadolu Lisesi"
                              ayarlar.IlcesiTextBox.Text = "Merkez"
                              ayarlar.MuduruTextBox.Text = "Ayse Yilmaz"
                              Tikla(ayarlar, "Button9_Click")
                          End Sub)
            Assert.Contains("Kurum Bilgileriniz Basariyla Kaydedildi", mesajlar.Hepsi)
        End Using
        Dim satir As DataRow = Sorgu(Asistan(klasor), "SELECT KurumAdi, Ilcesi, Muduru FROM KurumBilgi").Rows(0)
        ' ItemArray follows the column order of the SELECT, so each field must land in its own
        ' column.
        Assert.Equal({"Deneme Anadolu Lisesi", "Merkez", "Ayse Yilmaz"}, satir.ItemArray)
        ' A second, separate opening of the menu and form; the boxes are filled on load from the
        ' stored row, not kept from the first opening.
        Form6Ac(Sub(ayarlar)
                          Assert.Equal("Deneme Anadolu Lisesi", ayarlar.KurumAdiTextBox.Text)
                          Assert.Equal("Merkez", ayarlar.IlcesiTextBox.Text)
                          Assert.Equal("Ayse Yilmaz", ayarlar.MuduruTextBox.Text)
                      End Sub)
    End Sub

    <Fact>
    Public Sub EOkul_bilgileri_saklanan_ciftin_yerine_kaydedilir()
        Dim klasor As String = YeniKlasor()
        Using mesajlar As New Mesajlar()
            Form6Ac(Sub(ayarlar)
                              ' The new database holds the pair "yok", shown as empty boxes.
                              Assert.Equal("", ayarlar.TextBox5.Text)
                              Assert.Equal("", ayarlar.TextBox6.Text)
                              ayarlar.TextBox5.Text = "12345678901"
                              ayarlar.TextBox6.Text = "gizli"
                              Tikla(ayarlar, "Button12_Click")
                          End Sub)
            Assert.Contains("Bilgileriniz Programa Basariyla Kaydedildi", mesajlar.Hepsi)
        End Using
        Dim tablo As DataTable = Sorgu(Asistan(klasor), "SELECT kullanici_adi, sifre FROM Eokul_Bilgi")
        ' Still one row: the save overwrites the stored "yok" pair instead of adding a new row.
        Assert.Equal(1, tablo.Rows.Count)
        ' The password is kept encrypted, not in plain text.
        Assert.Equal("12345678901", tablo.Rows(0)(0))
        Assert.DoesNotContain("gizli", CStr(tablo.Rows(0)(1)))
        ' On reopening the box shows "gizli" again, so the form turns the stored value back into
        ' the plain password when it loads.
        Form6Ac(Sub(ayarlar)
                          Assert.Equal("12345678901", ayarlar.TextBox5.Text)
                          Assert.Equal("gizli", ayarlar.TextBox6.Text)
                      End Sub)
    End Sub

    <Fact>
    Public Sub EOkul_bilgileri_bos_alanla_kaydedilmez()
        Dim klasor As String = YeniKlasor()
        Using mesajlar As New Mesajlar()
            Form6Ac(Sub(ayarlar)
                                  ayarlar.TextBox6.Text = "gizli"
                                  ' First click: the user name is empty while the password is
                                  ' filled.
                                  Tikla(ayarlar, "Button12_Click")
                                  ayarlar.TextBox5.Text = "12345678901"
                                  ' Second click: a single space counts as empty, so blank text is
                                  ' refused the same way as "".
                                  ayarlar.TextBox6.Text = " "
                                  Tikla(ayarlar, "Button12_Click")
                              End Sub)
            ' Exactly two messages are shown, both refusals and no success message.
            Assert.Equal(2, mesajlar.Metinler.Count)
            Assert.Contains("Kullanici Adi Bilgisi Bos Birakilamaz", mesajlar.Metinler(0))
            Assert.Contains("Sifre Bilgisi Bos Birakilamaz", mesajlar.Metinler(1))
        End Using
        ' The stored pair is still "yok", "yok", so neither click wrote anything.
        Assert.Equal({"yok", "yok"}, Sorgu(Asistan(klasor), "SELECT kullanici_adi, sifre FROM Eokul_Bilgi").Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub Ogretmen_ve_sinif_listeleri_Guncel_klasorune_aktarilir()
        Dim klasor As String = YeniKlasor()
        Using mesajlar As New Mesajlar()
            Form6Ac(Sub(ayarlar)
                                  ' Ornek returns the path of a sample file, and the import copies
                                  ' that file.
                                  ayarlar.TextBox1.Text = Ornek("ogretmen_genel.xlsx")
                                  Tikla(ayarlar, "Button7_Click")
                                  ayarlar.TextBox4.Text = Ornek("sinif_genel.xlsx")
                                  Tikla(ayarlar, "Button10_Click")
                              End Sub)
            ' Both imports show this exact text, leading spaces included, and no other message.
            Assert.Equal({"          Program Basariyla Ice Aktarildi.!", "          Program Basariyla Ice Aktarildi.!"}, mesajlar.Metinler)
        End Using
        ' The teacher export is copied byte for byte as Guncel\guncel.xlsx and the class export as
        ' guncels.xlsx.
        Assert.Equal(IO.File.ReadAllBytes(Ornek("ogretmen_genel.xlsx")), IO.File.ReadAllBytes(IO.Path.Combine(klasor, "Guncel", "guncel.xlsx")))
        Assert.Equal(IO.File.ReadAllBytes(Ornek("sinif_genel.xlsx")), IO.File.ReadAllBytes(IO.Path.Combine(klasor, "Guncel", "guncels.xlsx")))
    End Sub

    <Fact>
    Public Sub Basligi_tutmayan_liste_aktarilmaz()
        Dim klasor As String = YeniKlasor()
        Using mesajlar As New Mesajlar()
            ' Each button is given the other kind of export.
            Form6Ac(Sub(ayarlar)
                                  ayarlar.TextBox1.Text = Ornek("sinif_genel.xlsx")
                                  Tikla(ayarlar, "Button7_Click")
                                  ayarlar.TextBox4.Text = Ornek("ogretmen_genel.xlsx")
                                  Tikla(ayarlar, "Button10_Click")
                              End Sub)
            ' One refusal per button, and no success message.
            Assert.Equal(2, mesajlar.Metinler.Count)
            Assert.Contains("Excel Dosyasi Hatali. Lutfen Kasif Programindan Almis Oldugunuz (Ogretmene Gore Carsaf Liste)", mesajlar.Metinler(0))
            Assert.Contains("Excel Dosyasi Hatali. Lutfen Kasif Programindan Almis Oldugunuz (Sinifa Gore Carsaf Liste)", mesajlar.Metinler(1))
        End Using
        ' With both files refused the Guncel folder is never created, so the header check runs
        ' before any copying.
        Assert.False(IO.Directory.Exists(IO.Path.Combine(klasor, "Guncel")))
    End Sub

    ''' <summary>Types a name into the box and clicks its "Listeye Ekle".</summary>
    Private Sub Ekle(ByVal ayarlar As ValbeZa.Form6, ByVal kutu As TextBox, ByVal isleyici As String, ByVal ad As String)
        kutu.Text = ad
        Tikla(ayarlar, isleyici)
        ' The new row's code comes from the clock to the millisecond; a user's next click comes later than that.
        Threading.Thread.Sleep(20)
    End Sub

    ''' <summary>Starts the menu as the program does and clicks its Label5 (Form6.ShowDialog), then runs the steps on Form6.</summary>
    Private Sub Form6Ac(ByVal adimlar As Action(Of ValbeZa.Form6))
        ' MenudenAc finds the menu handler by its name and passes the steps on, typed for Form6.
        MenudenAc("Label5_Click", adimlar)
    End Sub
End Class
