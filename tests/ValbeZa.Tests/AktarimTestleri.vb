' Each test opens a form, either through the menu or directly, and runs its click handlers by name
' with Tikla. It collects the message boxes those clicks raise with Mesajlar, so each check can
' see the order of the messages as well as their text. It then reads back what was kept: grid
' columns, an exported workbook, or rows of the SQLite files. Ac(Of T) takes two steps: one that
' opens a form of type T, and one that runs on that form while it is open. The table adapters
' below seed the program's database before a form reads it.
Imports ValbeZa.AsistanDataSetTableAdapters

''' <summary>
''' Form1 (menu Button1: the class programme export to a flat list), Form5 (menu Button4: the teachers' mail list and the
''' sender's mail settings), Form26 ("E-Okula Veri Yukleme", behind the licence check, so opened directly) with Form16
''' ("Ders Programi Ayarlari") and the course pairing screens Form20 / Form24, on a Tampon\Asistan.MDB made from the
''' shipped schema and the sample data of stubs/kasif.
''' </summary>
Public Class AktarimTestleri

    ''' <summary>
    ''' Runs the export twice to the same target folder, to check that the second run does not
    ''' overwrite the first file.
    ''' </summary>
    <Fact>
    Public Sub Sinif_programi_duz_listeye_donusur_var_olan_dosyanin_yanina_yeni_adla()
        Dim klasor As String = YeniKlasor()
        Dim hedef As String = IO.Directory.CreateDirectory(IO.Path.Combine(klasor, "Hedef")).FullName
        Using mesajlar As New Mesajlar()
            Form1Ac(Sub(f)
                        f.TextBox1.Text = Ornek("sinif_genel.xlsx")
                        f.TextBox2.Text = hedef
                        ' This first click writes DersProgrami.dat.
                        Tikla(f, "Button2_Click")
                        ' The second click finds DersProgrami.dat already present and writes
                        ' DersProgrami1.dat instead; the two messages checked below show this.
                        Tikla(f, "Button2_Click")
                    End Sub)
            ' One message per click, so a successful export shows only its success message and no
            ' prompt.
            Assert.Equal(2, mesajlar.Metinler.Count)
            Assert.Contains("'\DersProgrami.dat' Adiyla Basarili", mesajlar.Metinler(0))
            Assert.Contains("'\DersProgrami1.dat' Adiyla Basarili", mesajlar.Metinler(1))
        End Using
        ' The .dat file holds workbook content (Excel's default format under the given name).
        Using dosya As IO.Stream = IO.File.OpenRead(IO.Path.Combine(hedef, "DersProgrami.dat")), kitap As New ClosedXML.Excel.XLWorkbook(dosya)
            Dim sayfa = kitap.Worksheet(1)
            ' Satir turns columns 1 to 5 of row r into text, so an empty cell compares as "".
            Dim Satir = Function(r As Integer) Enumerable.Range(1, 5).Select(Function(c) sayfa.Cell(r, c).GetString()).ToArray()
            ' Row 1 holds the header names of the flat list.
            Assert.Equal({"SINIF_ADI", "TARIH", "DERS_KODU", "OGRETMEN_KODU", "DERS_SAATI"}, Satir(1))
            ' One row a lesson, class by class and day by day (day 1 = Monday); the hours without a lesson are left out, so
            ' three classes of 26 lessons fill rows 2 to 79.
            Assert.Equal({"9-A", "1", "MAT", "AYIL", "1"}, Satir(2))
            ' Row 18 is the last lesson of day 3 for 9-A (hour 5), and row 19 is hour 1 of day 4,
            ' so rows follow the days in order within a class.
            Assert.Equal({"9-A", "3", "ING", "HSAH", "5"}, Satir(18))
            Assert.Equal({"9-A", "4", "ING", "HSAH", "1"}, Satir(19))
            ' One header row plus 3 × 26 = 78 lessons ends at row 79, which is 10-A's day 5, hour
            ' 4.
            Assert.Equal({"10-A", "5", "BED", "ZKOC", "4"}, Satir(79))
            ' Row 80 is empty, so nothing was written past the last lesson.
            Assert.Equal("", sayfa.Cell(80, 1).GetString())
            ' The exported cells are centred; this is checked on the TARIH cell of the last data
            ' row.
            Assert.Equal(ClosedXML.Excel.XLAlignmentHorizontalValues.Center, sayfa.Cell(79, 2).Style.Alignment.Horizontal)
            ' The marker in white.
            Assert.Equal({"KS600", "KS600"}, {sayfa.Cell("BX1267").GetString(), sayfa.Cell("BX1667").GetString()})
            ' The colours are compared as ARGB integers, because the check is on the colour value
            ' itself.
            Assert.Equal(ClosedXML.Excel.XLColor.White.Color.ToArgb(), sayfa.Cell("BX1667").Style.Font.FontColor.Color.ToArgb())
        End Using
        Assert.True(IO.File.Exists(IO.Path.Combine(hedef, "DersProgrami1.dat")))
    End Sub

    ''' <summary>
    ''' Each click meets a different check, and the order of the four messages shows the order in
    ''' which the form checks its inputs.
    ''' </summary>
    <Fact>
    Public Sub Sinif_programi_dosya_ya_da_hedef_secilmeden_ya_da_sinif_ve_ders_yoksa_donusmez()
        Dim klasor As String = YeniKlasor()
        Dim hedef As String = IO.Directory.CreateDirectory(IO.Path.Combine(klasor, "Hedef")).FullName
        ' A sheet with no class in rows 6-7, and one with a class but no day heading from column 5.
        Dim sinifsiz As String = KitapYap(IO.Path.Combine(klasor, "sinifsiz.xlsx"), Sub(sayfa) sayfa.Cell(1, 1).Value = "SINIFLAR ICIN GENEL DERS PROGRAMI")
        ' This sheet has a class name at C6 but nothing under a day heading.
        Dim derssiz As String = KitapYap(IO.Path.Combine(klasor, "derssiz.xlsx"), Sub(sayfa) sayfa.Cell(6, 3).Value = "9-A")
        Using mesajlar As New Mesajlar()
            Form1Ac(Sub(f)
                        ' Both fields are empty, and only the missing-file message appears, so the
                        ' source is checked before the target.
                        Tikla(f, "Button2_Click")
                        f.TextBox1.Text = sinifsiz
                        ' The source is set but the target is still empty, which gives the second
                        ' message.
                        Tikla(f, "Button2_Click")
                        f.TextBox2.Text = hedef
                        ' Both fields are set, so the workbook is read, and it has no class.
                        Tikla(f, "Button2_Click")
                        f.TextBox1.Text = derssiz
                        ' This workbook has a class but no lessons.
                        Tikla(f, "Button2_Click")
                    End Sub)
            ' One message per click: each check stops the export at its own message.
            Assert.Equal(4, mesajlar.Metinler.Count)
            Assert.Contains("Kasif Programi Excel Dosyasini Secmemissiniz", mesajlar.Metinler(0))
            Assert.Contains("Kaydedilecegi Hedef Dosyayi Secmemissiniz", mesajlar.Metinler(1))
            Assert.Contains("Excel Tablonuzda Hicbir Sinif Bulunamadi", mesajlar.Metinler(2))
            Assert.Contains("Excel Tablonuzda Siniflara Ait Ders Bulunamadi", mesajlar.Metinler(3))
        End Using
        ' None of the four rejected clicks wrote a file.
        Assert.Empty(IO.Directory.GetFiles(hedef))
    End Sub

    <Fact>
    Public Sub Kasifteki_ogretmenler_kayitli_adresleriyle_gelir_ve_liste_kaydedilir()
        Dim klasor As String = YeniKlasor()
        Dim peryod As String = PeryodYap(IO.Path.Combine(klasor, "Kasif", "Data", "peryod.mdb"))
        ' Stored rows at Indexi 2 and 9: the first teacher is still in the timetable database and
        ' the second is not.
        Mailler.Insert(2, "MKAR", "MEHMET KARA", "mehmet@okul.k12.tr")
        Mailler.Insert(9, "ESKI", "ESKİ ÖĞRETMEN", "eski@okul.k12.tr")
        Using mesajlar As New Mesajlar()
            Form5Ac(Sub(f)
                        ' The stored list is shown first.
                        Assert.Equal({"MEHMET KARA", "ESKİ ÖĞRETMEN"}, Sutun(f.DataGridView1, 3))
                        f.TextBox2.Text = peryod
                        ' Button5 reads the teachers from the file named in TextBox2 and replaces
                        ' the stored list in the grid.
                        Tikla(f, "Button5_Click")
                        ' The grid now follows the timetable database: ESKİ ÖĞRETMEN is gone and
                        ' the five teachers appear in that file's order.
                        Assert.Equal({"AYŞE YILMAZ", "MEHMET KARA", "FATMA DEMİR", "HASAN ŞAHİN", "ZEYNEP KOÇ"}, Sutun(f.DataGridView1, 3))
                        ' Only MEHMET KARA gets an address back from the stored list; the new
                        ' teachers start blank.
                        Assert.Equal({"", "mehmet@okul.k12.tr", "", "", ""}, Sutun(f.DataGridView1, 4))
                        ' A grid edit made before saving must reach the table.
                        f.DataGridView1.Rows(0).Cells(4).Value = "ayse@okul.k12.tr"
                        Tikla(f, "Button4_Click")
                    End Sub)
            Assert.Contains("Islem Basariyla Tamamlandi", mesajlar.Hepsi)
            Assert.Contains("Listeniz Basariyla Kaydedildi", mesajlar.Hepsi)
        End Using
        ' ORDER BY rowid gives the order in which the rows were written.
        Dim tablo As DataTable = Sorgu(Asistan(klasor), "SELECT Indexi, Kodu, Adi, MailAdresi FROM OgretmenMailBilgi ORDER BY rowid")
        ' After saving, the table holds exactly the grid: Indexi runs from 1 to 5 in grid order,
        ' the old row 9 is gone, and an empty address reads as "" whether it was stored as empty
        ' or as DBNull.
        Assert.Equal({"1|AYIL|AYŞE YILMAZ|ayse@okul.k12.tr", "2|MKAR|MEHMET KARA|mehmet@okul.k12.tr", "3|FDEM|FATMA DEMİR|", "4|HSAH|HASAN ŞAHİN|", "5|ZKOC|ZEYNEP KOÇ|"},
                     tablo.Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)))
    End Sub

    <Fact>
    Public Sub Gonderici_mail_bilgileri_kaydedilir_yol_ilce_ve_mudur_korunur()
        Dim klasor As String = YeniKlasor()
        ' The path and the institution fields are filled first, so the test can check that Button7
        ' leaves them as they were.
        Kurum.YolGuncelle("/okul/Kasif/Data/peryod.mdb")
        Kurum.Bilgi_Guncelle("Deneme Lisesi", "Merkez", "Ayse Yilmaz")
        Using mesajlar As New Mesajlar()
            Form5Ac(Sub(f)
                        f.TextBox1.Text = "okul@gmail.com"
                        f.TextBox3.Text = "gizli"
                        f.TextBox4.Text = "smtp.gmail.com"
                        Tikla(f, "Button7_Click")
                    End Sub)
            Assert.Contains("Gonderici Mail Bilgileriniz Basariyla Kaydedilmistir", mesajlar.Hepsi)
        End Using
        Dim tablo As DataTable = Sorgu(Asistan(klasor), "SELECT KurumAdi, MailAdresi, MailSifre, SMTPAdi, vt_yolu, Ilcesi, Muduru FROM KurumBilgi")
        ' Still one row, so Button7 updates the existing KurumBilgi row rather than adding one.
        Assert.Equal(1, tablo.Rows.Count)
        ' The column values must equal the typed texts exactly, including MailSifre.
        Assert.Equal({"Deneme Lisesi", "okul@gmail.com", "gizli", "smtp.gmail.com", "/okul/Kasif/Data/peryod.mdb", "Merkez", "Ayse Yilmaz"}, tablo.Rows(0).ItemArray)
        ' A second Form5 loads the saved values back into its text boxes.
        Form5Ac(Sub(f) Assert.Equal({"okul@gmail.com", "gizli", "smtp.gmail.com"}, {f.TextBox1.Text, f.TextBox3.Text, f.TextBox4.Text}))
    End Sub

    <Fact>
    Public Sub Ogretmenler_yol_yoksa_dosya_acilmazsa_ya_da_Kasifte_ogretmen_yoksa_gelmez_bos_liste_kaydedilmez()
        Dim klasor As String = YeniKlasor()
        Dim peryod As String = PeryodYap(IO.Path.Combine(klasor, "Kasif", "Data", "peryod.mdb"))
        ' The teacher table is emptied, so a connection that works still finds no teachers.
        Calistir(peryod, "DELETE FROM TABLO_OGRETMEN")
        Using mesajlar As New Mesajlar()
            Form5Ac(Sub(f)
                        ' TextBox2 is empty: message 0 comes without any confirmation.
                        Tikla(f, "Button5_Click")
                        f.TextBox2.Text = IO.Path.Combine(klasor, "Kasif", "Data", "yok.mdb")
                        ' A path to a file that does not exist: after the confirmation (message 1)
                        ' the connection fails (message 2).
                        Tikla(f, "Button5_Click")
                        f.TextBox2.Text = peryod
                        ' A file that opens but has no teachers: a confirmation (message 3), then
                        ' message 4.
                        Tikla(f, "Button5_Click")
                        ' The grid is empty, so saving stops at message 5.
                        Tikla(f, "Button4_Click")
                    End Sub)
            ' Button5 asks for confirmation once the path is given.
            Assert.Equal(6, mesajlar.Metinler.Count)
            Assert.Contains("'peryod.mdb' Veritabani Yolunu Secmemissiniz", mesajlar.Metinler(0))
            Assert.Contains("Sectiginiz Kasif Veritabani Dosyasi Ile Baglanti Kurulamadi", mesajlar.Metinler(2))
            Assert.Contains("Kasif Veritabaninizda Hicbir Ogretmen Bulunamadi", mesajlar.Metinler(4))
            Assert.Contains("Listede Kaydedilecek Hicbir Ogretmen Bulunamadi", mesajlar.Metinler(5))
        End Using
        ' No click in this test wrote any row.
        Assert.Equal(0, Sorgu(Asistan(klasor), "SELECT * FROM OgretmenMailBilgi").Rows.Count)
    End Sub

    <Fact>
    Public Sub EOkul_yukleme_dugmeleri_ayarlari_ve_yukleme_ekranlarini_kullanici_bilgileriyle_acar()
        ' The returned folder path is not needed in this test.
        YeniKlasor()
        Dim acilan As New List(Of String)
        ' Form26 is opened directly, with its Kadi and Sifre set before ShowDialog.
        Ac(Of ValbeZa.Form26)(Sub()
                                  Dim f As New ValbeZa.Form26()
                                  f.Kadi = "12345678901"
                                  f.Sifre = "gizli"
                                  f.ShowDialog()
                              End Sub,
                              Sub(f)
                                  ' Form16 is recorded by its caption.
                                  Ac(Of ValbeZa.Form16)(Sub() Tikla(f, "Button12_Click"), Sub(a) acilan.Add(a.Text))
                                  ' Form21 must receive Form26's Kadi and Sifre unchanged.
                                  Ac(Of ValbeZa.Form21)(Sub() Tikla(f, "Button13_Click"), Sub(l) acilan.Add(l.Kadi & "/" & l.Sifre))
                                  ' Form25 must receive them too.
                                  Ac(Of ValbeZa.Form25)(Sub() Tikla(f, "Button14_Click"), Sub(o) acilan.Add(o.Kadi & "/" & o.Sifre))
                              End Sub)
        ' The list follows the click order: Button12, then Button13, then Button14.
        Assert.Equal({"Ders Programi Ayarlari", "12345678901/gizli", "12345678901/gizli"}, acilan)
    End Sub

    <Fact>
    Public Sub Lise_dersleri_EOkul_ders_adlariyla_eslestirilir()
        Dim klasor As String = KasifHazirla()
        ' These are the e-Okul lesson names offered for pairing.
        For Each ad As String In {"Matematik", "Türk Dili ve Edebiyatı", "Fizik", "İngilizce"}
            LiseDersleri.Insert(ad)
        Next
        ' Stored pairs: one whose e-Okul name is still offered, one whose name is gone.
        LiseEslesme.Insert("Fizik", "FIZ")
        ' "Tarih" is not among the names inserted above, so this pair cannot be shown again.
        LiseEslesme.Insert("Tarih", "TAR")
        Using mesajlar As New Mesajlar()
            DersAyarlariAc(Sub(a)
                               Ac(Of ValbeZa.Form20)(Sub() Tikla(a, "Button1_Click"),
                                                     Sub(f)
                                                         ' RadioButton1 is checked when the form opens, so
                                                         ' Button1 builds the secondary-school list.
                                                         Assert.True(f.RadioButton1.Checked)
                                                         Tikla(f, "Button1_Click")
                                                         ' One row per lesson of the sample timetable, in
                                                         ' that file's order: six short names.
                                                         Assert.Equal({"MAT", "TDE", "FIZ", "ING", "TAR", "BED"}, Sutun(f.DataGridView3, 0))
                                                         ' The second column holds the lesson's name from the
                                                         ' timetable, in capitals.
                                                         Assert.Equal("MATEMATİK", f.DataGridView3.Rows(0).Cells(1).Value)
                                                         ' FIZ keeps its stored name "Fizik"; TAR's "Tarih"
                                                         ' is no longer offered and shows as ---Yok---, as do
                                                         ' the unpaired lessons.
                                                         Assert.Equal({"---Yok---", "---Yok---", "Fizik", "---Yok---", "---Yok---", "---Yok---"}, Sutun(f.DataGridView3, 2))
                                                         f.DataGridView3.Rows(0).Cells(2).Value = "Matematik"
                                                         f.DataGridView3.Rows(3).Cells(2).Value = "İngilizce"
                                                         Tikla(f, "Button3_Click")
                                                     End Sub)
                           End Sub)
            Assert.Contains("Eslestirmeleriniz Basariyla Kaydedildi", mesajlar.Hepsi)
        End Using
        ' All six rows are saved, including the unpaired ones as "---Yok---", and TAR's old
        ' "Tarih" is replaced.
        Assert.Equal({"Matematik|MAT", "---Yok---|TDE", "Fizik|FIZ", "İngilizce|ING", "---Yok---|TAR", "---Yok---|BED"},
                     Satirlar(Asistan(klasor), "SELECT EOkul_Ders_Adi, Kasif_Ders_Kisa_Adi FROM Eslestirme_Ders ORDER BY rowid"))
    End Sub

    <Fact>
    Public Sub Ortaokul_dersleri_EOkul_ders_adlariyla_eslestirilir()
        Dim klasor As String = KasifHazirla()
        For Each ad As String In {"Matematik", "Türkçe", "Fen Bilimleri", "İngilizce", "Beden Eğitimi ve Spor"}
            OrtaDersleri.Insert(ad)
        Next
        ' TDE is the only stored pair, so every other row starts as ---Yok---.
        OrtaEslesme.Insert("Türkçe", "TDE")
        Using mesajlar As New Mesajlar()
            DersAyarlariAc(Sub(a)
                               ' Form16's Button4 opens the primary/middle-school pairing form
                               ' (Form24), not Form20.
                               Ac(Of ValbeZa.Form24)(Sub() Tikla(a, "Button4_Click"),
                                                     Sub(f)
                                                         Tikla(f, "Button1_Click")
                                                         Assert.Equal({"MAT", "TDE", "FIZ", "ING", "TAR", "BED"}, Sutun(f.DataGridView3, 0))
                                                         Assert.Equal({"---Yok---", "Türkçe", "---Yok---", "---Yok---", "---Yok---", "---Yok---"}, Sutun(f.DataGridView3, 2))
                                                         f.DataGridView3.Rows(2).Cells(2).Value = "Fen Bilimleri"
                                                         f.DataGridView3.Rows(5).Cells(2).Value = "Beden Eğitimi ve Spor"
                                                         Tikla(f, "Button3_Click")
                                                     End Sub)
                           End Sub)
            Assert.Contains("Eslestirmeleriniz Basariyla Kaydedildi", mesajlar.Hepsi)
        End Using
        ' The result is written to Eslestirme_Ders_ORTA and not to Eslestirme_Ders.
        Assert.Equal({"---Yok---|MAT", "Türkçe|TDE", "Fen Bilimleri|FIZ", "---Yok---|ING", "---Yok---|TAR", "Beden Eğitimi ve Spor|BED"},
                     Satirlar(Asistan(klasor), "SELECT EOkul_Ders_Adi, Kasif_Ders_Kisa_Adi FROM Eslestirme_Ders_ORTA ORDER BY rowid"))
    End Sub

    <Fact>
    Public Sub Kasifte_ders_adi_yoksa_eslestirme_ekrani_acilmaz()
        Dim klasor As String = KasifHazirla()
        ' Empties the lesson table of the Tampon copy, which is the file both buttons are expected
        ' to read.
        Calistir(IO.Path.Combine(klasor, "Tampon", "peryod.mdb"), "DELETE FROM TABLO_DERS")
        Using mesajlar As New Mesajlar()
            DersAyarlariAc(Sub(a)
                               Tikla(a, "Button1_Click")
                               Tikla(a, "Button4_Click")
                               ' ExcelBekle must not stay visible after the refusals.
                               Assert.False(a.ExcelBekle.Visible)
                           End Sub)
            ' Both buttons give the same message, one per click.
            Assert.Equal(2, mesajlar.Metinler.Count)
            Assert.All(mesajlar.Metinler, Sub(m) Assert.Contains("Kasif Veritabaninizda Kayitli Hicbir Ders Adi Bulunamadi", m))
        End Using
        ' Neither pairing form was left open.
        Assert.False(Application.OpenForms.OfType(Of ValbeZa.Form20)().Any() OrElse Application.OpenForms.OfType(Of ValbeZa.Form24)().Any())
    End Sub

    <Fact>
    Public Sub EOkul_ders_adi_alinmamissa_liste_olusmaz_bos_liste_kaydedilmez()
        Dim klasor As String = KasifHazirla()
        ' A stored pair in each table, to show that a refused save leaves them in place.
        LiseEslesme.Insert("Fizik", "FIZ")
        OrtaEslesme.Insert("Türkçe", "TDE")
        Using mesajlar As New Mesajlar()
            DersAyarlariAc(Sub(a)
                               Ac(Of ValbeZa.Form20)(Sub() Tikla(a, "Button1_Click"),
                                                     Sub(f)
                                                         Tikla(f, "Button1_Click")
                                                         ' The second list has its own message, so switching
                                                         ' the radio button changes message 1.
                                                         f.RadioButton2.Checked = True
                                                         Tikla(f, "Button1_Click")
                                                         Tikla(f, "Button3_Click")
                                                         ' The grid stays empty after all three clicks.
                                                         Assert.Equal(0, f.DataGridView3.Rows.Count)
                                                     End Sub)
                               Ac(Of ValbeZa.Form24)(Sub() Tikla(a, "Button4_Click"),
                                                     Sub(f)
                                                         Tikla(f, "Button1_Click")
                                                         Tikla(f, "Button3_Click")
                                                         Assert.Equal(0, f.DataGridView3.Rows.Count)
                                                     End Sub)
                           End Sub)
            ' Five clicks, five messages: each click stops at its own check.
            Assert.Equal(5, mesajlar.Metinler.Count)
            Assert.Contains("Henuz E-Okuldan Hicbir Ortaogretim Ders Adi Alinmamis", mesajlar.Metinler(0))
            Assert.Contains("Henuz E-Okuldan Hicbir Ilkokul-Ortaokul Ders Adi Alinmamis", mesajlar.Metinler(1))
            Assert.Contains("Listede Hicbir Eslestirme Bulunamadi", mesajlar.Metinler(2))
            Assert.Contains("Henuz E-Okuldan Hicbir Ders Adi Alinmamis", mesajlar.Metinler(3))
            Assert.Contains("Listede Hicbir Eslestirme Bulunamadi", mesajlar.Metinler(4))
        End Using
        ' The stored pairs are unchanged.
        Assert.Equal({"Fizik|FIZ"}, Satirlar(Asistan(klasor), "SELECT * FROM Eslestirme_Ders"))
        Assert.Equal({"Türkçe|TDE"}, Satirlar(Asistan(klasor), "SELECT * FROM Eslestirme_Ders_ORTA"))
    End Sub

    <Fact>
    Public Sub EOkul_sayfalari_kullanici_bilgisi_yoksa_acilmaz()
        KasifHazirla()
        ' The stored pair is "yok" until the user saves one; without a network the check before it stops the buttons.
        Dim beklenen As String = If(New Microsoft.VisualBasic.Devices.Network().IsAvailable,
                                    "Ait Kullanici Adi veya Sifresi Girilmemis", "Bilgisayarinizda Internet Baglantisi Yok")
        Using mesajlar As New Mesajlar()
            DersAyarlariAc(Sub(a)
                               ' Four buttons, each expected to stop at the same check.
                               For Each dugme As String In {"Button13_Click", "Button2_Click", "Button5_Click", "Button3_Click"}
                                   Tikla(a, dugme)
                               Next
                               Assert.False(a.ExcelBekle.Visible)
                           End Sub)
            ' One message per button.
            Assert.Equal(4, mesajlar.Metinler.Count)
            Assert.All(mesajlar.Metinler, Sub(m) Assert.Contains(beklenen, m))
        End Using
        ' None of the four pages the buttons lead to was opened.
        Assert.Empty(Application.OpenForms.Cast(Of Form)().Where(Function(f) TypeOf f Is ValbeZa.Form18 OrElse TypeOf f Is ValbeZa.Form19 OrElse TypeOf f Is ValbeZa.Form22 OrElse TypeOf f Is ValbeZa.Form23))
    End Sub

    ' ---- helpers ----

    Private ReadOnly Property Mailler As New OgretmenMailBilgiTableAdapter()
    ''' <summary>
    ''' xUnit creates a new instance of this class for each test, so these adapters are made again
    ''' for every test.
    ''' </summary>
    Private ReadOnly Property Kurum As New KurumBilgiTableAdapter()

    ''' <summary>Runs a statement on a SQLite file (to empty a table of the sample timetable database).</summary>
    Private Sub Calistir(ByVal yol As String, ByVal sql As String)
        ' The connection string has only Data Source.
        Using baglanti As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & yol)
            baglanti.Open()
            Using komut As New Mono.Data.Sqlite.SqliteCommand(sql, baglanti)
                komut.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ''' <summary>The texts of one column of a grid, blank cells as "".</summary>
    Private Function Sutun(ByVal grid As DataGridView, ByVal i As Integer) As String()
        ' If(..., "") turns a Nothing cell into "", and ToString turns DBNull into "".
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(r) If(r.Cells(i).Value, "").ToString()).ToArray()
    End Function

    ''' <summary>
    ''' These seed the e-Okul name lists and the stored pairs that Form20 and Form24 read.
    ''' </summary>
    Private ReadOnly Property LiseDersleri As New Eokul_Ders_AdlariTableAdapter()
    Private ReadOnly Property OrtaDersleri As New Eokul_Ders_Adlari_ORTATableAdapter()
    Private ReadOnly Property LiseEslesme As New Eslestirme_DersTableAdapter()
    Private ReadOnly Property OrtaEslesme As New Eslestirme_Ders_ORTATableAdapter()

    ''' <summary>A fresh folder with Tampon\peryod.mdb as the menu's gate to Form26 leaves it (a copy of the timetable database).</summary>
    Private Function KasifHazirla() As String
        Dim klasor As String = YeniKlasor()
        ' The copy goes under Tampon here, while the Form5 tests build it under Kasif\Data.
        PeryodYap(IO.Path.Combine(klasor, "Tampon", "peryod.mdb"))
        Return klasor
    End Function

    ''' <summary>
    ''' Opens Form26 directly (the menu opens it behind the licence check), clicks its "Ders Programi Ayarlari"
    ''' (Form16.ShowDialog) and runs the steps on Form16.
    ''' </summary>
    Private Sub DersAyarlariAc(ByVal adimlar As Action(Of ValbeZa.Form16))
        ' Form26 is shown here without Kadi or Sifre, unlike the test that sets them.
        Ac(Of ValbeZa.Form26)(Sub() Call New ValbeZa.Form26().ShowDialog(),
                              Sub(f) Ac(Of ValbeZa.Form16)(Sub() Tikla(f, "Button12_Click"), adimlar))
    End Sub

    ''' <summary>Starts the menu as the program does and clicks its Button4 (Form5.ShowDialog), then runs the steps on Form5.</summary>
    Private Sub Form5Ac(ByVal adimlar As Action(Of ValbeZa.Form5))
        ' Button4_Click is the menu handler that opens Form5.
        MenudenAc("Button4_Click", adimlar)
    End Sub

    ''' <summary>Starts the menu as the program does and clicks its Button1 (Form1.ShowDialog), then runs the steps on Form1.</summary>
    Private Sub Form1Ac(ByVal adimlar As Action(Of ValbeZa.Form1))
        ' Button1_Click is the menu handler that opens Form1.
        MenudenAc("Button1_Click", adimlar)
    End Sub
End Class
