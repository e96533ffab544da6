' Drives the teacher and duty screens through their click handlers, with a new folder for each
' test, and checks their grids, labels, messages, the Excel files they show and the rows left in
' the Asistan database. Hazirla places the teacher export where Form6's import would leave it. The
' four table adapters insert clubs, places, teachers or institution data before a form opens, and
' the form then reads those rows. On Form7 the steps follow the user's order: Button2 fills the
' teacher list, Sec picks a row and Button1 loads that teacher. Only after that do the dialogs
' opened through Ac and the KAYDET button (Button7) act on the chosen teacher.
Imports ValbeZa.AsistanDataSetTableAdapters

''' <summary>
''' Teachers and duties: Form7 ("Nobet, Rehberlik, Kulup Islemleri", menu Label6) with Form8/9/10 and Form33, the duty
''' chart Form13 (behind the licence check, so opened directly) and Form34 (menu Label7), on a Tampon\Asistan.MDB made
''' from the shipped schema, Guncel\guncel.xlsx as Form6's import leaves it and the sample data of stubs/kasif.
''' </summary>
Public Class NobetTestleri

    <Fact>
    Public Sub Ogretmenler_carsaf_listeden_gelir()
        Hazirla()
        Form7Ac(Sub(f)
                    ' Button2 fills DataGridView1 from Guncel\guncel.xlsx, which Hazirla has just
                    ' copied in.
                    Tikla(f, "Button2_Click")
                    ' The names appear in the order in which the export lists them.
                    Assert.Equal({"AYŞE YILMAZ", "MEHMET KARA", "FATMA DEMİR", "HASAN ŞAHİN", "ZEYNEP KOÇ"}, f.DataGridView1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(0).Value))
                    ' Six periods a day, one row a weekday.
                    Assert.Equal(6, f.DataGridView2.Columns.Count)
                    Assert.Equal(7, f.DataGridView2.Rows.Count)
                End Sub)
    End Sub

    <Fact>
    Public Sub Secili_ogretmenin_haftasi_ve_kaydi_gelir()
        Hazirla()
        ' The arguments are kayit_kodu, teacher, class, club, two empty fields and the duty text;
        ' the labels below read this stored record.
        Ogretmenler.Insert("1", "FATMA DEMİR", "10-A", "Satranc", "", "", "Sali (Bahce)")
        Form7Ac(Sub(f)
                    Tikla(f, "Button2_Click")
                    Sec(f, "FATMA DEMİR")
                    Tikla(f, "Button1_Click")
                    ' Each row has six period cells, empty ones read as "". Row 4 is all empty, so
                    ' that day has no lesson for this teacher.
                    Assert.Equal({"", "", "FIZ-10-A", "FIZ-10-A", "FIZ-9-A", "FIZ-9-A"}, Satir(f.DataGridView2, 0))
                    Assert.Equal({"", "", "", "", "FIZ-9-A", "FIZ-9-A"}, Satir(f.DataGridView2, 1))
                    Assert.Equal({"FIZ-9-B", "FIZ-9-B", "", "FIZ-10-A", "FIZ-10-A", ""}, Satir(f.DataGridView2, 3))
                    Assert.Equal({"", "", "", "", "", ""}, Satir(f.DataGridView2, 4))
                    ' The name, class, club and duty text come from the seeded row, matched by
                    ' teacher name.
                    Assert.Equal({"FATMA DEMİR", "10-A", "Satranc", "Sali (Bahce)"}, {f.Label11.Text, f.Label20.Text, f.Label21.Text, f.Label22.Text})
                End Sub)
    End Sub

    <Fact>
    Public Sub Ogretmen_listesi_dosya_yoksa_ya_da_hataliysa_gelmez()
        ' No Hazirla here, so the first Button2 finds no guncel.xlsx.
        Dim klasor As String = YeniKlasor()
        Using mesajlar As New Mesajlar()
            Form7Ac(Sub(f)
                        Tikla(f, "Button2_Click")
                        ' The class-based export has no teacher name in B6.
                        IO.Directory.CreateDirectory(IO.Path.Combine(klasor, "Guncel"))
                        IO.File.Copy(Ornek("sinif_genel.xlsx"), IO.Path.Combine(klasor, "Guncel", "guncel.xlsx"))
                        Tikla(f, "Button2_Click")
                        ' After a wrong file the list stays empty and no partial rows are left.
                        Assert.Equal(0, f.DataGridView1.Rows.Count)
                    End Sub)
            ' The missing-file message comes first, then the wrong-file message, and there are no
            ' others.
            Assert.Equal(2, mesajlar.Metinler.Count)
            Assert.Contains("Ogretmene Gore Carsaf Liste Excel Dosyanizi Bulup Ice Aktarma Islemini Yapiniz", mesajlar.Metinler(0))
            Assert.Contains("Excel Dosyasi Hatali veya Kasif Programi Tarafindan Olusturulmus Bir Dosya Degil", mesajlar.Metinler(1))
        End Using
    End Sub

    <Fact>
    Public Sub Sinif_Kasif_veritabaninin_kopyasindan_secilir_ve_kaydedilir()
        Dim klasor As String = Hazirla()
        Dim peryod As String = PeryodYap(IO.Path.Combine(klasor, "Kasif", "Data", "peryod.mdb"))
        ' The Kasif path is stored through the adapter, which skips Form6's check on the file
        ' name.
        Kurum.YolGuncelle(peryod)
        Using mesajlar As New Mesajlar()
            Form7Ac(Sub(f)
                        Tikla(f, "Button2_Click")
                        Sec(f, "AYŞE YILMAZ")
                        Tikla(f, "Button1_Click")
                        ' Ac runs the first action to open the dialog, then runs the steps on the
                        ' Form8 that opened.
                        Ac(Of ValbeZa.Form8)(Sub() Tikla(f, "Button6_Click"),
                                             Sub(s)
                                                 Tikla(s, "Button1_Click")
                                                 ' The classes come from the copied Kasif database,
                                                 ' in this order.
                                                 Assert.Equal({"9-A", "9-B", "10-A"}, s.ComboBox1.Items.Cast(Of String)())
                                                 ' Index 2 is "10-A".
                                                 s.ComboBox1.SelectedIndex = 2
                                                 Tikla(s, "Button2_Click")
                                             End Sub)
                        Assert.Equal("10-A", f.Label20.Text)
                        ' The closed dialog gives Form7 back to the user, whose KAYDET stores the choice.
                        Assert.True(f.Enabled)
                        Tikla(f, "Button7_Click")
                    End Sub)
            Assert.Contains("Bilgiler Basariyla Guncellendi", mesajlar.Hepsi)
        End Using
        ' Satirlar joins the columns of each row with "|"; the single row links the teacher to the
        ' chosen class.
        Assert.Equal({"AYŞE YILMAZ|10-A"}, Satirlar(Asistan(klasor), "SELECT ogretmen, sinif_ogretmenligi FROM ogretmen_bilgi"))
        ' The Kasif file is copied byte for byte into both Tampon and Kurtarma before it is read.
        Assert.Equal(IO.File.ReadAllBytes(peryod), IO.File.ReadAllBytes(IO.Path.Combine(klasor, "Tampon", "peryod.mdb")))
        Assert.Equal(IO.File.ReadAllBytes(peryod), IO.File.ReadAllBytes(IO.Path.Combine(klasor, "Kurtarma", "peryod.mdb")))
    End Sub

    <Fact>
    Public Sub Kasif_veritabani_yolu_yoksa_ya_da_dosya_kopyalanamazsa_sinif_gelmez()
        Dim klasor As String = Hazirla()
        Using mesajlar As New Mesajlar()
            Form7Ac(Sub(f)
                        Tikla(f, "Button2_Click")
                        ' Button6 is clicked with no Kasif path stored, so it refuses before any
                        ' dialog opens.
                        Tikla(f, "Button1_Click")
                        Tikla(f, "Button6_Click")
                    End Sub)
            Assert.Contains("Kasif Programina Ait Veritabani Yolu, Programa Kaydedilmemis", mesajlar.Hepsi)
            ' This path points to a file that PeryodYap never made, so the copy fails.
            Kurum.YolGuncelle(IO.Path.Combine(klasor, "Kasif", "Data", "peryod.mdb"))
            Form7Ac(Sub(f)
                        Tikla(f, "Button2_Click")
                        Tikla(f, "Button1_Click")
                        Ac(Of ValbeZa.Form8)(Sub() Tikla(f, "Button6_Click"),
                                             Sub(s)
                                                 Tikla(s, "Button1_Click")
                                                 ' When the copy fails the class box stays empty.
                                                 Assert.Equal(0, s.ComboBox1.Items.Count)
                                             End Sub)
                    End Sub)
            ' The first message is the missing-path one from the first opening; the second is the
            ' connection failure.
            Assert.Equal(2, mesajlar.Metinler.Count)
            Assert.Contains("Sectiginiz Kasif Veritabani Dosyasi Ile Baglanti Kurulamadi", mesajlar.Metinler(1))
        End Using
        ' A failed copy leaves no peryod.mdb in Tampon.
        Assert.False(IO.File.Exists(IO.Path.Combine(klasor, "Tampon", "peryod.mdb")))
    End Sub

    <Fact>
    Public Sub Kulup_ve_nobet_secilip_kaydedilir_ikinci_kayit_ayni_satiri_gunceller()
        Dim klasor As String = Hazirla()
        Kulupler.Insert("1", "Satranc")
        Kulupler.Insert("2", "Kizilay")
        Yerler.Insert("1", "Bahce")
        Yerler.Insert("2", "Kantin")
        Using mesajlar As New Mesajlar()
            Form7Ac(Sub(f)
                        Tikla(f, "Button2_Click")
                        Sec(f, "MEHMET KARA")
                        Tikla(f, "Button1_Click")
                        Ac(Of ValbeZa.Form9)(Sub() Tikla(f, "Button5_Click"),
                                             Sub(k)
                                                 ' Index 1 is Kizilay, following the insert order.
                                                 k.KuluplerComboBox.SelectedIndex = 1
                                                 Tikla(k, "Button2_Click")
                                             End Sub)
                        Assert.True(f.Enabled)
                        Tikla(f, "Button7_Click")
                        Ac(Of ValbeZa.Form10)(Sub() Tikla(f, "Button4_Click"),
                                              Sub(n)
                                                  ' ComboBox1 gives Monday's place and ComboBox3 gives
                                                  ' Wednesday's, as the label below shows.
                                                  n.ComboBox1.SelectedItem = "Kantin"
                                                  n.ComboBox3.SelectedItem = "Bahce"
                                                  Tikla(n, "Button2_Click")
                                              End Sub)
                        Assert.Equal("Pazartesi (Kantin) Carsamba (Bahce)", f.Label22.Text)
                        Assert.True(f.Enabled)
                        Tikla(f, "Button7_Click")
                    End Sub)
            ' Each KAYDET shows its own success message, two in all.
            Assert.Equal(2, mesajlar.Metinler.FindAll(Function(m) m.Contains("Bilgiler Basariyla Guncellendi")).Count)
        End Using
        Dim tablo As DataTable = Sorgu(Asistan(klasor), "SELECT ogretmen, sinif_ogretmenligi, kulubu, nobet_gunu, nobet_yeri, nobet_dagilimi FROM ogretmen_bilgi")
        ' One row only: the second save updates the row created by the first.
        Assert.Equal(1, tablo.Rows.Count)
        ' nobet_gunu and nobet_yeri stay empty, and the whole duty text goes into nobet_dagilimi.
        Assert.Equal({"MEHMET KARA", "", "Kizilay", "", "", "Pazartesi (Kantin) Carsamba (Bahce)"}, tablo.Rows(0).ItemArray)
    End Sub

    <Fact>
    Public Sub Ogretmen_secilmeden_sinif_acilmaz_ve_kayit_yapilmaz()
        Dim klasor As String = Hazirla()
        Using mesajlar As New Mesajlar()
            Form7Ac(Sub(f)
                        Tikla(f, "Button2_Click")
                        ' Without a selected teacher, Button6 and KAYDET both refuse with the same
                        ' message.
                        Tikla(f, "Button6_Click")
                        Tikla(f, "Button7_Click")
                    End Sub)
            Assert.Equal(2, mesajlar.Metinler.Count)
            Assert.All(mesajlar.Metinler, Sub(m) Assert.Contains("Hicbir Ogretmen Secmemissiniz", m))
        End Using
        ' Nothing was stored.
        Assert.Equal(0, Sorgu(Asistan(klasor), "SELECT * FROM ogretmen_bilgi").Rows.Count)
    End Sub

    <Fact>
    Public Sub Ayni_gun_ayni_yerde_nobetci_varsa_uyarir_ve_onaysiz_birakir()
        Hazirla()
        Yerler.Insert("1", "Bahce")
        Yerler.Insert("2", "Kantin")
        ' AYŞE YILMAZ already holds Monday at Bahce, so picking Bahce for Monday clashes with her.
        Ogretmenler.Insert("1", "AYŞE YILMAZ", "", "", "", "", "Pazartesi (Bahce) Cuma (Kantin)")
        Form7Ac(Sub(f)
                    Tikla(f, "Button2_Click")
                    Sec(f, "MEHMET KARA")
                    Tikla(f, "Button1_Click")
                    Ac(Of ValbeZa.Form10)(Sub() Tikla(f, "Button4_Click"),
                                          Sub(n)
                                              n.ComboBox1.SelectedItem = "Bahce"
                                              ' This collector answers No to the clash question.
                                              Using mesajlar As New Mesajlar(DialogResult.No)
                                                  Tikla(n, "Button2_Click")
                                                  Assert.Contains("Pazartesi Gunu Bahce Adli Nobet Yerinde AYŞE YILMAZ Adli Ogretmenin de Nobet Gorevi Var", mesajlar.Hepsi)
                                              End Using
                                              ' No: the dialog stays open and nothing is set.
                                              Assert.False(n.IsDisposed)
                                              Assert.Equal("", f.Label22.Text)
                                              ' With Yes, the question is the only message, and
                                              ' the choice is then applied and the dialog closes.
                                              Using mesajlar As New Mesajlar(DialogResult.Yes)
                                                  Tikla(n, "Button2_Click")
                                                  Assert.Equal(1, mesajlar.Metinler.Count)
                                              End Using
                                          End Sub)
                    Assert.Equal("Pazartesi (Bahce)", f.Label22.Text)
                End Sub)
    End Sub

    <Fact>
    Public Sub Nobet_yerleri_gun_icinde_kaydirilip_kaydedilir()
        Dim klasor As String = Hazirla()
        Ogretmenler.Insert("1", "AYŞE YILMAZ", "", "", "", "", "Pazartesi (Bahce) Cuma (Kantin)")
        Ogretmenler.Insert("2", "MEHMET KARA", "", "", "", "", "Pazartesi (Kantin) Sali (Bahce)")
        Ogretmenler.Insert("3", "FATMA DEMİR", "", "", "", "", "Pazartesi (Koridor)")
        Using mesajlar As New Mesajlar()
            Form7Ac(Sub(f)
                        Ac(Of ValbeZa.Form33)(Sub() Tikla(f, "Button8_Click"),
                                              Sub(k)
                                                  Tikla(k, "Button2_Click")
                                                  ' ptsdgv lists each teacher's Monday place in
                                                  ' kayit_kodu order.
                                                  Assert.Equal({"Bahce", "Kantin", "Koridor"}, k.ptsdgv.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(2).Value))
                                                  ' sldgv holds only MEHMET KARA, the one teacher with
                                                  ' a Tuesday duty.
                                                  Assert.Equal({"MEHMET KARA"}, k.sldgv.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value))
                                                  ' Button8 moves each place one row down and the last
                                                  ' one to the top, while the teachers stay in their
                                                  ' rows.
                                                  Tikla(k, "Button8_Click")
                                                  Assert.Equal({"Koridor", "Bahce", "Kantin"}, k.ptsdgv.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(2).Value))
                                                  Tikla(k, "Button3_Click")
                                              End Sub)
                    End Sub)
            Assert.Contains("Tum Nobet Bilgileriniz Basariyla Guncellendi", mesajlar.Hepsi)
        End Using
        ' Only the Monday part changes: Bahce→Koridor, Kantin→Bahce, Koridor→Kantin. Cuma (Kantin)
        ' and Sali (Bahce) are kept.
        Assert.Equal({"Pazartesi (Koridor) Cuma (Kantin)", "Pazartesi (Bahce) Sali (Bahce)", "Pazartesi (Kantin)"},
                     Sorgu(Asistan(klasor), "SELECT nobet_dagilimi FROM ogretmen_bilgi ORDER BY kayit_kodu").Rows.Cast(Of DataRow)().Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub Nobetler_getirilmeden_kaydirilmaz_ve_kaydedilmez()
        Hazirla()
        Using mesajlar As New Mesajlar()
            Form7Ac(Sub(f)
                        Ac(Of ValbeZa.Form33)(Sub() Tikla(f, "Button8_Click"),
                                              Sub(k)
                                                  ' Without Button2, both the shift and the save
                                                  ' refuse with the same reminder.
                                                  Tikla(k, "Button8_Click")
                                                  Tikla(k, "Button3_Click")
                                              End Sub)
                    End Sub)
            Assert.Equal(2, mesajlar.Metinler.Count)
            Assert.All(mesajlar.Metinler, Sub(m) Assert.Contains("Lutfen Once (Ogretmenleri Getir) Butonuna Basarak", m))
        End Using
    End Sub

    <Fact>
    Public Sub Haftalik_nobet_cizelgesi_Excelde_gosterilir()
        Hazirla()
        Kurum.Bilgi_Guncelle("Deneme Lisesi", "Merkez", "Ayse Yilmaz")
        Yerler.Insert("1", "Bahce")
        Yerler.Insert("2", "Kantin")
        Ogretmenler.Insert("1", "AYŞE YILMAZ", "", "", "", "", "Pazartesi (Bahce) Cuma (Kantin)")
        Ogretmenler.Insert("2", "MEHMET KARA", "", "", "", "", "Pazartesi (Bahce) Sali (Kantin)")
        ' A teacher whose duties were never set.
        Ogretmenler.Insert("3", "FATMA DEMİR", "", "", "", "", Nothing)
        ' The count of files shown so far lets the test find the one workbook this chart adds.
        Dim gosterilen As Integer = Excel.Application.ShownFiles.Count
        Ac(Of ValbeZa.Form13)(Sub() Call New ValbeZa.Form13().ShowDialog(),
                              Sub(c)
                                  c.DateTimePicker1.Value = New Date(2024, 9, 16)
                                  Tikla(c, "Button3_Click")
                              End Sub)
        Assert.Equal(gosterilen + 1, Excel.Application.ShownFiles.Count)
        Using kitap As New ClosedXML.Excel.XLWorkbook(Excel.Application.ShownFiles.Last())
            Dim sayfa = kitap.Worksheet(1)
            Dim Hucre = Function(r As Integer, c As Integer) sayfa.Cell(r, c).GetString()
            Assert.Equal("H A F T A L I K   N Ö B E T   Ç İ Z E L G E S İ", Hucre(1, 1))
            ' Row 2 holds the header and then Monday to Friday in columns 2 to 6.
            Assert.Equal({"NÖBET YERLERİ", "Pazartesi", "Salı", "Çarşamba", "Perşembe", "Cuma"}, Enumerable.Range(1, 6).Select(Function(c) Hucre(2, c)))
            ' The names are joined by CR LF; the written workbook keeps the line break as LF.
            Assert.Equal({"Bahce", "AYŞE YILMAZ" & vbLf & "MEHMET KARA", "", "", "", ""}, Enumerable.Range(1, 6).Select(Function(c) Hucre(3, c)))
            ' Kantin has MEHMET on Tuesday and AYŞE on Friday. FATMA, whose duty text is Nothing,
            ' appears in no cell.
            Assert.Equal({"Kantin", "", "MEHMET KARA", "", "", "AYŞE YILMAZ"}, Enumerable.Range(1, 6).Select(Function(c) Hucre(4, c)))
            Assert.Equal("NÖBETÇİ ÖĞRETMENLERİN GÖREVLERİ", Hucre(5, 1))
            ' Below the nine rule rows and a blank one: the date, the principal and the title.
            Assert.Equal(New Date(2024, 9, 16), sayfa.Cell(15, 5).GetDateTime())
            ' The principal's name is taken from the Muduru field stored by Bilgi_Guncelle.
            Assert.Equal("Ayse Yilmaz", Hucre(16, 5))
            Assert.Equal("Okul Müdürü", Hucre(17, 5))
        End Using
    End Sub

    <Fact>
    Public Sub Cizelge_ogretmen_ya_da_nobet_yeri_yoksa_olusmaz()
        Hazirla()
        Dim gosterilen As Integer = Excel.Application.ShownFiles.Count
        Using mesajlar As New Mesajlar()
            ' The first opening has no teacher rows at all.
            Ac(Of ValbeZa.Form13)(Sub() Call New ValbeZa.Form13().ShowDialog(), Sub(c) Tikla(c, "Button3_Click"))
            ' Now a teacher exists but no places do, so the second opening fails on the places.
            Ogretmenler.Insert("1", "AYŞE YILMAZ", "", "", "", "", "Pazartesi (Bahce)")
            Ac(Of ValbeZa.Form13)(Sub() Call New ValbeZa.Form13().ShowDialog(), Sub(c) Tikla(c, "Button3_Click"))
            Assert.Equal(2, mesajlar.Metinler.Count)
            Assert.Contains("Veritabaninizda Hicbir Ogretmen Bulunamadi", mesajlar.Metinler(0))
            Assert.Contains("Programa Hicbir Nobet Yeri Eklememissiniz", mesajlar.Metinler(1))
        End Using
        ' Neither refusal shows a workbook.
        Assert.Equal(gosterilen, Excel.Application.ShownFiles.Count)
    End Sub

    <Fact>
    Public Sub Listede_olup_veritabaninda_olmayan_secili_ogretmenler_eklenir()
        Dim klasor As String = Hazirla()
        Ogretmenler.Insert("1", "AYŞE YILMAZ", "", "", "", "", "")
        Ogretmenler.Insert("2", "ESKİ ÖĞRETMEN", "", "", "", "", "")
        Using mesajlar As New Mesajlar()
            Form34Ac(Sub(s)
                         Tikla(s, "Button2_Click")
                         ' DataGridView2 lists the export's names that are missing from the
                         ' database, in export order.
                         Assert.Equal({"MEHMET KARA", "FATMA DEMİR", "HASAN ŞAHİN", "ZEYNEP KOÇ"}, s.DataGridView2.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(1).Value))
                         ' DataGridView3 lists the database names that are missing from the
                         ' export.
                         Assert.Equal({"ESKİ ÖĞRETMEN"}, s.DataGridView3.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(2).Value))
                         ' Row 3 (ZEYNEP KOÇ) is unticked, so it is skipped.
                         s.DataGridView2.Rows(3).Cells(0).Value = False
                         Tikla(s, "Button1_Click")
                         ' The saved grid is emptied.
                         Assert.Equal(0, s.DataGridView2.Rows.Count)
                     End Sub)
            Assert.Contains("Nobet Atama Programina Basariyla Kaydedilmistir", mesajlar.Hepsi)
        End Using
        ' The seeded rows come first, then the ticked names follow in list order; ZEYNEP KOÇ is
        ' left out.
        Assert.Equal({"AYŞE YILMAZ", "ESKİ ÖĞRETMEN", "MEHMET KARA", "FATMA DEMİR", "HASAN ŞAHİN"},
                     Sorgu(Asistan(klasor), "SELECT ogretmen FROM ogretmen_bilgi ORDER BY rowid").Rows.Cast(Of DataRow)().Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub Veritabaninda_olup_listede_olmayan_secili_ogretmenler_silinir()
        Dim klasor As String = Hazirla()
        Ogretmenler.Insert("1", "AYŞE YILMAZ", "", "", "", "", "")
        Ogretmenler.Insert("2", "ESKİ ÖĞRETMEN", "", "", "", "", "")
        Ogretmenler.Insert("3", "GİDEN ÖĞRETMEN", "", "", "", "", "")
        Using mesajlar As New Mesajlar()
            Form34Ac(Sub(s)
                         Tikla(s, "Button2_Click")
                         Assert.Equal({"ESKİ ÖĞRETMEN", "GİDEN ÖĞRETMEN"}, s.DataGridView3.Rows.Cast(Of DataGridViewRow)().Select(Function(r) r.Cells(2).Value))
                         ' ESKİ ÖĞRETMEN is unticked, so only GİDEN ÖĞRETMEN is deleted.
                         s.DataGridView3.Rows(0).Cells(1).Value = False
                         Tikla(s, "Button3_Click")
                     End Sub)
            Assert.Contains("Nobet Atama Programindan Basariyla Silinmistir", mesajlar.Hepsi)
        End Using
        Assert.Equal({"AYŞE YILMAZ", "ESKİ ÖĞRETMEN"}, Sorgu(Asistan(klasor), "SELECT ogretmen FROM ogretmen_bilgi ORDER BY rowid").Rows.Cast(Of DataRow)().Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub Senkronizasyon_dosya_yoksa_hataliysa_ya_da_secim_yoksa_yapilmaz()
        ' A bare folder, so the first Button2 finds no export.
        Dim klasor As String = YeniKlasor()
        Ogretmenler.Insert("1", "ESKİ ÖĞRETMEN", "", "", "", "", "")
        Using mesajlar As New Mesajlar()
            Form34Ac(Sub(s)
                         Tikla(s, "Button2_Click")
                         IO.Directory.CreateDirectory(IO.Path.Combine(klasor, "Guncel"))
                         IO.File.Copy(Ornek("sinif_genel.xlsx"), IO.Path.Combine(klasor, "Guncel", "guncel.xlsx"))
                         Tikla(s, "Button2_Click")
                         ' The teacher export overwrites the wrong file, so the third Button2
                         ' succeeds and fills both grids.
                         IO.File.Copy(Ornek("ogretmen_genel.xlsx"), IO.Path.Combine(klasor, "Guncel", "guncel.xlsx"), True)
                         Tikla(s, "Button2_Click")
                         For Each satir As DataGridViewRow In s.DataGridView2.Rows
                             satir.Cells(0).Value = False
                         Next
                         ' Everything is unticked in both grids, so both actions have nothing to
                         ' act on.
                         s.DataGridView3.Rows(0).Cells(1).Value = False
                         Tikla(s, "Button1_Click")
                         Tikla(s, "Button3_Click")
                     End Sub)
            ' Missing file, wrong file, nothing to add and nothing to delete, in that order.
            Assert.Equal(4, mesajlar.Metinler.Count)
            Assert.Contains("Ogretmene Gore Carsaf Liste Excel Dosyanizi Bulup Ice Aktarma Islemini Yapiniz", mesajlar.Metinler(0))
            Assert.Contains("Excel Dosyasi Hatali veya Kasif Programi Tarafindan Olusturulmus Bir Dosya Degil", mesajlar.Metinler(1))
            Assert.Contains("Listeden Kaydetmek Uzere Hicbir Ogretmen Secmemissiniz", mesajlar.Metinler(2))
            Assert.Contains("Listeden Silmek Uzere Hicbir Ogretmen Secmemissiniz", mesajlar.Metinler(3))
        End Using
        ' The database row is untouched.
        Assert.Equal({"ESKİ ÖĞRETMEN"}, Sorgu(Asistan(klasor), "SELECT ogretmen FROM ogretmen_bilgi").Rows.Cast(Of DataRow)().Select(Function(r) r(0)))
    End Sub

    ' ---- helpers ----

    Private ReadOnly Property Ogretmenler As New ogretmen_bilgiTableAdapter()
    ''' <summary>
    ''' These adapters write straight into the test's database, bypassing the forms' checks.
    ''' </summary>
    Private ReadOnly Property Kurum As New KurumBilgiTableAdapter()
    Private ReadOnly Property Kulupler As New kuluplerTableAdapter()
    Private ReadOnly Property Yerler As New nobet_yerleriTableAdapter()

    ''' <summary>A fresh folder with Guncel\guncel.xlsx as Form6's import leaves it.</summary>
    Private Function Hazirla() As String
        Dim klasor As String = YeniKlasor()
        ' The Guncel folder has to exist before the copy.
        IO.Directory.CreateDirectory(IO.Path.Combine(klasor, "Guncel"))
        IO.File.Copy(Ornek("ogretmen_genel.xlsx"), IO.Path.Combine(klasor, "Guncel", "guncel.xlsx"))
        Return klasor
    End Function

    ''' <summary>Clicks the teacher's row in Form7's list.</summary>
    Private Sub Sec(ByVal f As ValbeZa.Form7, ByVal ad As String)
        ' First throws if no row holds the name, so a missing teacher fails the test at this
        ' point.
        f.DataGridView1.CurrentCell = f.DataGridView1.Rows.Cast(Of DataGridViewRow)().First(Function(r) r.Cells(0).Value = ad).Cells(0)
    End Sub

    ''' <summary>The texts of one row of a grid, blank cells as "".</summary>
    Private Function Satir(ByVal grid As DataGridView, ByVal i As Integer) As String()
        ' If(c.Value, "") turns Nothing cells into "" before ToString.
        Return grid.Rows(i).Cells.Cast(Of DataGridViewCell)().Select(Function(c) If(c.Value, "").ToString()).ToArray()
    End Function

    ''' <summary>Starts the menu as the program does and clicks its Label6 (Form7.ShowDialog), then runs the steps on Form7.</summary>
    Private Sub Form7Ac(ByVal adimlar As Action(Of ValbeZa.Form7))
        ' Same route as Form6Ac, through the menu's Label6.
        MenudenAc("Label6_Click", adimlar)
    End Sub

    ''' <summary>Starts the menu as the program does and clicks its Label7 (Form34.ShowDialog), then runs the steps on Form34.</summary>
    Private Sub Form34Ac(ByVal adimlar As Action(Of ValbeZa.Form34))
        ' Same route, through Label7 to Form34.
        MenudenAc("Label7_Click", adimlar)
    End Sub
End Class
