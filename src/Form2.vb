''' <summary>
''' Acts as the main menu. Buttons, and transparent text-less labels with a hand cursor laid over
''' the background image, each open another form modally with ShowDialog, and several run gate steps
''' first. The gates check that an imported Excel list exists under Guncel, refresh working copies
''' of the database file whose path is stored in KurumBilgi (vt_yolu), and call LisansKontrol, which
''' drives the hidden WebBrowser1 through an online form. BEKLE and the DocumentCompleted handler
''' share WebBrowser1.Tag as a loading flag, so a page load can be awaited on the UI thread.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Neither field is assigned here, so both must be set before LisansKontrol runs: Sayfa_Adresi
    ''' is the page navigated to, and HardDiskNo is written into that page and shown in every
    ''' licence error message.
    ''' </summary>
    Public HardDiskNo, Sayfa_Adresi As String
    ''' <summary>
    ''' Sent to the licence page in its program field, alongside the computer code.
    ''' </summary>
    Public Program_Adi As String = "Nobet Atama"

    ''' <summary>
    ''' Returns "E" when the page reports no error, a status other than H and a positive day count,
    ''' otherwise "H". Every failing path shows a message and ends the whole application with End,
    ''' so a caller only ever sees "E" come back.
    ''' </summary>
    Function LisansKontrol()
        Dim Hata As String
        Dim Durum As String
        Dim Kalan_Gun As Integer
        LisansKontrol = "H"
        ' Shows the wait label while the network round trip runs; each exit path hides it again
        ' before its message box.
        ExcelBekle.Visible = True
        If My.Computer.Network.IsAvailable = False Then
            ExcelBekle.Visible = False
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Lisans Kontrolunuz Icin Bilgisayarinizda Internet Baglantisi Bulunmalidir. Lutfen Internet Baglantinizi Saglayip Programi Tekrar Calistiriniz.", vbOKOnly, "Internet Baglantisi Yok")
            End
            Exit Function
        End If
        ' Navigate returns at once, so BEKLE pumps messages until DocumentCompleted marks the page
        ' loaded; only then can the element lookups below find the form fields.
        WebBrowser1.Navigate(Sayfa_Adresi)
        BEKLE()
        ' Fills the page's kodu and program inputs, then clicks its tikla_kontrol_ekrani element
        ' to submit the check.
        WebBrowser1.Document.GetElementById("kodu").SetAttribute("value", HardDiskNo)
        WebBrowser1.Document.GetElementById("program").SetAttribute("value", Program_Adi)
        WebBrowser1.Document.All("tikla_kontrol_ekrani").InvokeMember("click")
        ' Polls the aktifmi field, pumping events so the page can update, until it holds any text;
        ' the reply fields hata and kalan_gun are read only after that.
        Do
            Durum = WebBrowser1.Document.GetElementById("aktifmi").GetAttribute("value")
            Application.DoEvents()
        Loop While Len(Durum) <= 0
        Hata = WebBrowser1.Document.GetElementById("hata").GetAttribute("value")
        ' The attribute text is converted implicitly to Integer, so "15" gives 15, and zero or a
        ' negative count counts as expired below.
        Kalan_Gun = WebBrowser1.Document.GetElementById("kalan_gun").GetAttribute("value")
        ' Any non-empty hata text takes precedence over the status and day checks.
        If Len(Hata) > 0 Then
            ExcelBekle.Visible = False
            MsgBox("          BAGLANTI KURULMAYA CALISILIRKEN HATA OLUSTU. HATA DETAYLARI:" & Chr(13) & Chr(13) & Hata & Chr(13) & Chr(13) & "BİLGİSAYAR KODUNUZ : " & HardDiskNo, vbOKOnly, "Hata Olustu")
            End
            Exit Function
        End If
        ' A suspended status H is tested before expiry, so an account that still has days left is
        ' stopped if its status is H.
        If Durum = "H" Then
            ExcelBekle.Visible = False
            MsgBox("-- HESABINIZ GECICI OLARAK DURDURULMUSTUR --" & Chr(13) & _
                   "0 850 555 00 00" & Chr(13) & "Numarali Musteri Hizmetlerimizi Arayiniz." & Chr(13) & Chr(13) & "BİLGİSAYAR KODUNUZ : " & HardDiskNo, vbOKOnly, "UYARI")
            End
            Exit Function
        ElseIf Kalan_Gun <= 0 Then
            ExcelBekle.Visible = False
            MsgBox("-- LISANS SURENIZ DOLMUSTUR --" & Chr(13) & _
                   "0 850 555 00 00" & Chr(13) & "Numarali Musteri Hizmetlerimizi Arayarak Lisans Satin Alabilirsiniz." & Chr(13) & Chr(13) & "BİLGİSAYAR KODUNUZ : " & HardDiskNo, vbOKOnly, "UYARI")
            End
            Exit Function
        End If
        ExcelBekle.Visible = False
        LisansKontrol = "E"
    End Function
    ''' <summary>
    ''' Holds the caller without freezing the window by looping on DoEvents until the
    ''' DocumentCompleted handler changes Tag, then clears Tag so the next wait starts fresh.
    ''' </summary>
    Function BEKLE()
        ' Set before the loop so that a Loaded value left from an earlier page cannot end this
        ' wait early.
        WebBrowser1.Tag = "Loading"
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.Tag Is "Loaded"
        WebBrowser1.Tag = ""
        Return 1
    End Function

    ''' <summary>
    ''' Flags the page as loaded, which is the only thing that releases the loop in BEKLE.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        WebBrowser1.Tag = "Loaded"
        Application.DoEvents()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Form1.ShowDialog()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Form4.ShowDialog()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Form5.ShowDialog()
    End Sub

    ''' <summary>
    ''' The wait label is visible in the designer, so it is hidden at start and shown again only
    ''' while LisansKontrol runs.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = False
    End Sub

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        Form6.ShowDialog()
    End Sub

    Private Sub Label6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label6.Click
        Form7.ShowDialog()
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Form34.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens Form3 only after the licence check passes.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        If LisansKontrol() = "E" Then
            Form3.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Runs the full gate sequence before Form26: refresh the database copies, require a network,
    ''' require the class-based list guncels.xlsx, require stored e-okul credentials, then check the
    ''' licence. Each failure shows a message and returns without opening the form.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        ' Reloads KurumBilgi so that the grid's first row holds the current settings.
        Me.KurumBilgiTableAdapter.Fill(Me.AsistanDataSet.KurumBilgi)
        Dim Kadi As String
        Dim Sifre As String
        Dim ProgramYolu, Kasif_Yol As String
        ' Needs at least one KurumBilgi row. Index 4 is the vt_yolu column, so reordering the grid
        ' columns would change which value is read here.
        Kasif_Yol = Trim(KurumBilgiDataGridView.Rows(0).Cells(4).Value)
        ProgramYolu = My.Computer.FileSystem.CurrentDirectory & "\"
        Try
            ' Removes any previous working copy; its exceptions are swallowed so that a missing
            ' target does not stop the refresh.
            My.Computer.FileSystem.DeleteFile(ProgramYolu & "Tampon\peryod.mdb")
        Catch ex As Exception
        End Try
        Try
            ' Copies the same source to Tampon and to Kurtarma, overwriting both. A missing folder
            ' or an unreadable source lands in the Catch, and the form is not opened.
            My.Computer.FileSystem.CopyFile(Kasif_Yol, ProgramYolu & "Tampon\peryod.mdb", True)
            My.Computer.FileSystem.CopyFile(Kasif_Yol, ProgramYolu & "Kurtarma\peryod.mdb", True)
        Catch ex As Exception
            MsgBox("          Sectiginiz Kasif Veritabani Dosyasi Ile Baglanti Kurulamadi. Yanlis Bir Veritabani Dosyasi Secmis Olabilirsiniz veya Veritabaniniz Okumaya veya Yazmaya Kapali Bir Klasor Icinde Bulunuyor Olabilir", vbOKOnly, "Okuma Hatasi")
            ExcelBekle.Visible = False
            Exit Sub
        End Try
        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple E-Okula Baglanilamiyor.", vbOKOnly, "Internet Baglantisi Yok")
            ExcelBekle.Visible = False
            Exit Sub
        End If
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\Guncel\guncels.xlsx") = False Then
            MsgBox("          Lutfen Oncelikle (Kurum Bilgileri ve Carsaf Listeler) Bolumune Girip, Kasif Programindan Alacaginiz Sinifa Gore Carsaf Liste Excel Dosyanizi Bulup Ice Aktarma Islemini Yapiniz.", vbOKOnly, "UYARI")
            ExcelBekle.Visible = False
            Exit Sub
        End If
        Me.Eokul_BilgiTableAdapter.Fill(Me.AsistanDataSet.Eokul_Bilgi)
        ' Cells 0 and 1 are the kullanici_adi and sifre columns of the first Eokul_Bilgi row.
        Kadi = Trim(Eokul_BilgiDataGridView.Rows(0).Cells(0).Value)
        Sifre = SifreCoz(Trim(Eokul_BilgiDataGridView.Rows(0).Cells(1).Value))
        ' The literal "yok" in either field marks credentials that were never entered.
        If Kadi = "yok" Or Sifre = "yok" Then
            MsgBox("          Programa E-Okul Yoneticisine (Mudur veya Mudur Yrd.) Ait Kullanici Adi veya Sifresi Girilmemis. Lutfen Kurum Bilgileri ve Carsaf Listeler Bolumune Girip, Kurumunuzun Mudur veya Mudur Yardimcisina Ait E-Okul Bilgilerini Kaydediniz.", vbOKOnly, "Bilgi Bulunamadi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        ' The credentials are passed through public fields of Form26, and they are set whether or
        ' not the licence check later passes.
        Form26.Kadi = Kadi
        Form26.Sifre = Sifre
        If LisansKontrol() = "E" Then
            Form26.ShowDialog()
        End If

    End Sub

    ''' <summary>
    ''' Requires the teacher-based list guncel.xlsx (not guncels.xlsx), then refreshes the database
    ''' copies and checks the licence before opening Form11.
    ''' </summary>
    Private Sub Label9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\Guncel\guncel.xlsx") = False Then
            MsgBox("          Lutfen Oncelikle Ana Sayfadaki (Kurum Bilgileri ve Carsaf Listeler) Bolumune Girip, Kasif Programindan Alacaginiz Ogretmene Gore Carsaf Liste Excel Dosyanizi Bulup Ice Aktarma Islemini Yapiniz.", vbOKOnly, "UYARI")
            Exit Sub
        End If
        Dim ProgramYolu, Kasif_Yol As String
        Me.KurumBilgiTableAdapter.Fill(Me.AsistanDataSet.KurumBilgi)
        Kasif_Yol = Trim(KurumBilgiDataGridView.Rows(0).Cells(4).Value)
        ProgramYolu = My.Computer.FileSystem.CurrentDirectory & "\"
        Try
            My.Computer.FileSystem.DeleteFile(ProgramYolu & "Tampon\peryod.mdb")
        Catch ex As Exception
        End Try
        Try
            My.Computer.FileSystem.CopyFile(Kasif_Yol, ProgramYolu & "Tampon\peryod.mdb", True)
            My.Computer.FileSystem.CopyFile(Kasif_Yol, ProgramYolu & "Kurtarma\peryod.mdb", True)
        Catch ex As Exception
            MsgBox("          Sectiginiz Kasif Veritabani Dosyasi Ile Baglanti Kurulamadi. Yanlis Bir Veritabani Dosyasi Secmis Olabilirsiniz veya Veritabaniniz Okumaya veya Yazmaya Kapali Bir Klasor Icinde Bulunuyor Olabilir", vbOKOnly, "Okuma Hatasi")
            Exit Sub
        End Try
        If LisansKontrol() = "E" Then
            Form11.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Same sequence as Label9, but requires the class-based guncels.xlsx and opens Form12.
    ''' </summary>
    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\Guncel\guncels.xlsx") = False Then
            MsgBox("          Lutfen Oncelikle Ana Sayfadaki (Kurum Bilgileri ve Carsaf Listeler) Bolumune Girip, Kasif Programindan Alacaginiz Sinifa Gore Carsaf Liste Excel Dosyanizi Bulup Ice Aktarma Islemini Yapiniz.", vbOKOnly, "UYARI")
            Exit Sub
        End If
        Dim ProgramYolu, Kasif_Yol As String
        Me.KurumBilgiTableAdapter.Fill(Me.AsistanDataSet.KurumBilgi)
        Kasif_Yol = Trim(KurumBilgiDataGridView.Rows(0).Cells(4).Value)
        ProgramYolu = My.Computer.FileSystem.CurrentDirectory & "\"
        Try
            My.Computer.FileSystem.DeleteFile(ProgramYolu & "Tampon\peryod.mdb")
        Catch ex As Exception
        End Try
        Try
            My.Computer.FileSystem.CopyFile(Kasif_Yol, ProgramYolu & "Tampon\peryod.mdb", True)
            My.Computer.FileSystem.CopyFile(Kasif_Yol, ProgramYolu & "Kurtarma\peryod.mdb", True)
        Catch ex As Exception
            MsgBox("          Sectiginiz Kasif Veritabani Dosyasi Ile Baglanti Kurulamadi. Yanlis Bir Veritabani Dosyasi Secmis Olabilirsiniz veya Veritabaniniz Okumaya veya Yazmaya Kapali Bir Klasor Icinde Bulunuyor Olabilir", vbOKOnly, "Okuma Hatasi")
            Exit Sub
        End Try
        If LisansKontrol() = "E" Then
            Form12.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Form13 needs only the licence check, with no file or database preparation.
    ''' </summary>
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label11.Click
        If LisansKontrol() = "E" Then
            Form13.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Checks for the teacher-based list and then the licence; no database copy is made for Form14.
    ''' </summary>
    Private Sub Label12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label12.Click
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\Guncel\guncel.xlsx") = False Then
            MsgBox("          Lutfen Oncelikle Ana Sayfadaki (Kurum Bilgileri ve Carsaf Listeler) Bolumune Girip, Kasif Programindan Alacaginiz Ogretmene Gore Carsaf Liste Excel Dosyanizi Bulup Ice Aktarma Islemini Yapiniz.", vbOKOnly, "UYARI")
            Exit Sub
        End If
        If LisansKontrol() = "E" Then
            Form14.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Checks for the class-based list and then the licence before Form15; the database is not
    ''' copied.
    ''' </summary>
    Private Sub Label13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label13.Click
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory & "\Guncel\guncels.xlsx") = False Then
            MsgBox("          Lutfen Oncelikle Ana Sayfadaki (Kurum Bilgileri ve Carsaf Listeler) Bolumune Girip, Kasif Programindan Alacaginiz Sinifa Gore Carsaf Liste Excel Dosyanizi Bulup Ice Aktarma Islemini Yapiniz.", vbOKOnly, "UYARI")
            Exit Sub
        End If
        If LisansKontrol() = "E" Then
            Form15.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Ends the whole application immediately.
    ''' </summary>
    Private Sub Label14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label14.Click
        End
    End Sub

    Private Sub Label18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label18.Click
        Form17.ShowDialog()
    End Sub

    Private Sub Label17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label17.Click
        Form27.ShowDialog()
    End Sub

    Private Sub Label15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label15.Click
        Form29.ShowDialog()
    End Sub

    Private Sub Label24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label24.Click
        Form37.ShowDialog()
    End Sub

    Private Sub Label25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label25.Click
        Form38.ShowDialog()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Form37.ShowDialog()
    End Sub
End Class
