Imports System.Reflection

''' <summary>
''' The screens that the first commit calls but did not hold (and Form37, Form38 behind the menu's Label24, Label25)
''' open from their callers: each click is made as the user makes it, and a timer sees the screen among the open
''' forms, by type and title, and closes it. Form3 sits behind the licence check and is not reached here.
''' </summary>
Public Class EkranTestleri

    <Fact>
    Public Sub Menu_ve_ogretmen_ekrani_cagirdiklari_ekranlari_acar()
        Dim klasor As String = YeniKlasor()
        ' Form37 reads the working copy of the timetable database as it opens; Form7 lists the teachers of the
        ' teacher-based list that Form6 imports as Guncel\guncel.xlsx.
        PeryodYap(IO.Path.Combine(klasor, "Tampon", "peryod.mdb"))
        IO.Directory.CreateDirectory(IO.Path.Combine(klasor, "Guncel"))
        IO.File.Copy(Ornek("ogretmen_genel.xlsx"), IO.Path.Combine(klasor, "Guncel", "guncel.xlsx"))
        Dim uygulama As New ValbeZa.My.MyApplication()
        GetType(ValbeZa.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(uygulama, Nothing)
        Dim menu As ValbeZa.Form2 = GetType(ValbeZa.My.MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(uygulama)
        menu.Show()
        Using mesajlar As New Mesajlar()
            Assert.Equal("DISA AKTARMA ISLEMI", Acilan(Of ValbeZa.Form37)(Sub() Tikla(menu, "Label24_Click")))
            Assert.Equal("ICE AKTAR", Acilan(Of ValbeZa.Form38)(Sub() Tikla(menu, "Label25_Click")))
            Assert.Equal("Form17", Acilan(Of ValbeZa.Form17)(Sub() Tikla(menu, "Label18_Click")))
            Assert.Equal("Form27", Acilan(Of ValbeZa.Form27)(Sub() Tikla(menu, "Label17_Click")))
            Assert.Equal("Yoklama Fisi Olusturma", Acilan(Of ValbeZa.Form4)(Sub() Tikla(menu, "Button3_Click")))
            Dim numara As String = Nothing
            Acilan(Of ValbeZa.Form7)(Sub() Tikla(menu, "Label6_Click"),
                                      Sub(ogretmen)
                                          Assert.Equal("OTOMATIK NOBET ATAMA", Acilan(Of ValbeZa.Form31)(Sub() Tikla(ogretmen, "Button3_Click")))
                                          ' The search opens once the teacher list is brought in ("Ogretmenleri Getir").
                                          Tikla(ogretmen, "Button2_Click")
                                          Assert.Equal("Ogretmen Ara Bul", Acilan(Of ValbeZa.Form39)(Sub() Tikla(ogretmen, "PictureBox7_Click"), Sub(arama) numara = arama.Label2.Text))
                                      End Sub)
            Assert.Equal("1", numara)
            Assert.Empty(mesajlar.Metinler)
        End Using
        menu.Close()
    End Sub

    <Fact>
    Public Sub EOkul_ekrani_yukleme_ekranlarini_kullanici_bilgileriyle_acar()
        YeniKlasor()
        ' Form26 sits behind the licence check; it is opened as the menu opens it, with the stored e-Okul pair.
        Dim eokul As ValbeZa.Form26 = ValbeZa.My.MyProject.Forms.Form26
        eokul.Kadi = "12345678901"
        eokul.Sifre = "gizli"
        Dim lise As String = Nothing, ortaokul As String = Nothing
        Acilan(Of ValbeZa.Form26)(Sub() eokul.ShowDialog(),
                                   Sub()
                                       Assert.Equal("E-Okula Ders Programi Yukleme - (Liseler Icin)", Acilan(Of ValbeZa.Form21)(Sub() Tikla(eokul, "Button13_Click"), Sub(ekran) lise = ekran.Kadi & "/" & ekran.Sifre))
                                       Assert.Equal("E-Okula Ders Programi Yukleme - (Ortaokullar Icin)", Acilan(Of ValbeZa.Form25)(Sub() Tikla(eokul, "Button14_Click"), Sub(ekran) ortaokul = ekran.Kadi & "/" & ekran.Sifre))
                                   End Sub)
        Assert.Equal("12345678901/gizli", lise)
        Assert.Equal("12345678901/gizli", ortaokul)
    End Sub

    ''' <summary>
    ''' Makes the click and returns the title of the screen of type T that it opens (Nothing if none opens): a timer
    ''' waits for it among the open forms, runs the steps on it and closes it. A failure inside the steps is thrown
    ''' again afterwards.
    ''' </summary>
    Private Function Acilan(Of T As Form)(ByVal tikla As Action, Optional ByVal adimlar As Action(Of T) = Nothing) As String
        Dim baslik As String = Nothing
        Dim hata As Exception = Nothing
        Dim zamanlayici As New Timer With {.Interval = 50}
        AddHandler zamanlayici.Tick, Sub()
                                         Dim ekran As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                         If ekran Is Nothing Then Exit Sub
                                         zamanlayici.Stop()
                                         baslik = ekran.Text
                                         Try
                                             If adimlar IsNot Nothing Then adimlar(ekran)
                                         Catch ex As Exception
                                             hata = ex
                                         End Try
                                         ekran.Close()
                                     End Sub
        zamanlayici.Start()
        tikla()
        zamanlayici.Dispose()
        If hata IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(hata).Throw()
        Return baslik
    End Function
End Class
