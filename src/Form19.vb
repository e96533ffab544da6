''' <summary>
''' Logs into the portal in the hidden WebBrowser1 and reads the timetable page for each class to
''' collect course names, which it then saves to a local table. Form load calls EOkulAc, which fills
''' the login fields and copies the captcha image into the visible WebBrowser2. Button1_Click
''' submits the login, opens the module chosen by the radio buttons, then steps through every class.
''' After each page action it calls BEKLE, which pauses until WebBrowser1_DocumentCompleted marks
''' the page as loaded. Button3_Click writes the distinct names to the table that matches the chosen
''' school level.
''' </summary>
Public Class Form19

    ''' <summary>
    ''' EOkulAc reads these during Load, so the caller must assign them before the form is shown.
    ''' </summary>
    Public Kadi, Sifre As String
    Public cmb As New DataGridViewComboBoxColumn
    ''' <summary>
    ''' Collects lesson names from every class scanned, duplicates included; Button1_Click removes
    ''' the duplicates only when it fills the grid.
    ''' </summary>
    Public AlinanDersler As New List(Of String)
    Dim text1 As String = ""
    Dim text2 As String = ""
    Dim text3 As String = "</option>"
    Dim SelectId As String


    ''' <summary>
    ''' Blocks the caller without freezing the UI: it marks the tag "Loading" and pumps messages
    ''' until the DocumentCompleted handler changes it or the form has been disposed, then clears
    ''' the tag for the next wait.
    ''' </summary>
    Public Function BEKLE() As Object
        WebBrowser1.Tag = "Loading"
        Do
            Application.DoEvents()
        Loop Until WebBrowser1.Tag Is "Loaded" OrElse Me.IsDisposed
        WebBrowser1.Tag = ""
        Return 1
    End Function

    Public Function EOkulAc() As Object

        WebBrowser1.Navigate("https://e-okul.meb.gov.tr/logineokul.aspx")
        ' The local page only has to supply an element with id "resim"; WebBrowser1 is waited on
        ' through BEKLE, then WebBrowser2 until its ReadyState is Complete.
        WebBrowser2.Navigate(My.Computer.FileSystem.CurrentDirectory + "\Tampon\bos.html")
        BEKLE()
        If Me.IsDisposed Then Return 0
        Do While WebBrowser2.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        Loop
        ' WebBrowser1 sits at x=761 on a 707-wide client area, so it is off screen; the captcha is
        ' shown to the user by putting the same image source into WebBrowser2.
        Dim image_path As String = WebBrowser1.Document.GetElementById("image1").GetAttribute("src")
        Dim image As String = "<img src='" + image_path + " '> "
        WebBrowser2.Document.GetElementById("resim").InnerHtml = image
        WebBrowser1.Document.GetElementById("txtKullaniciAd").SetAttribute("value", Kadi)
        WebBrowser1.Document.GetElementById("txtSifre").SetAttribute("value", Sifre)
        ExcelBekle.Visible = False
        TextBox1.Focus()
        Return 1

    End Function

    ''' <summary>
    ''' Clicks every input whose name matches, not just the first, and returns 1 even when nothing
    ''' matched.
    ''' </summary>
    Public Function ButonaTikla(ByVal butonadi As String) As Object

        Dim buton As HtmlElement = Nothing

        Dim document As HtmlDocument = WebBrowser1.Document

        Dim butonlar As HtmlElementCollection = document.GetElementsByTagName("input")

        For Each buton In butonlar
            If buton.GetAttribute("name").Equals(butonadi) Then
                buton.InvokeMember("click")
            End If
        Next
        Return 1

    End Function

    ''' <summary>
    ''' Same as ButonaTikla but matches td cells by their title attribute.
    ''' </summary>
    Public Function YandakiButonlaraTikla(ByVal basligi As String) As Object

        Dim buton As HtmlElement = Nothing

        Dim document As HtmlDocument = WebBrowser1.Document

        Dim butonlar As HtmlElementCollection = document.GetElementsByTagName("td")

        For Each buton In butonlar
            If buton.GetAttribute("title").Equals(basligi) Then
                buton.InvokeMember("click")
            End If
        Next
        Return 1

    End Function

    ''' <summary>
    ''' Compares the trimmed link text and stops after the first match.
    ''' </summary>
    Public Function LinkeTikla(ByVal basligi As String) As Object

        Dim link As HtmlElement = Nothing

        For Each link In WebBrowser1.Document.Links
            If link.InnerText IsNot Nothing Then
                If link.InnerText.ToString.Trim = basligi Then
                    link.InvokeMember("click")
                    Exit For
                End If
            End If
        Next

        Return 1

    End Function

    Private Sub Form19_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        RadioButton1.Checked = True
        DataGridView1.Rows.Clear()
        DataGridView3.Rows.Clear()
        Panel3.Visible = True
        EOkulAc()

    End Sub

    ''' <summary>
    ''' Clears both browsers and hides Form16's waiting label before the form disposes itself.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        WebBrowser1.Navigate("about:blank")
        WebBrowser2.Navigate("about:blank")
        Form16.ExcelBekle.Visible = False
        Dispose()

    End Sub

    ''' <summary>
    ''' Any completed document ends a BEKLE wait, including one that fires for a frame, and only
    ''' while a wait is pending.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted

        If WebBrowser1.Tag Is "Loading" Then
            WebBrowser1.Tag = "Loaded"
        End If
        Application.DoEvents()

    End Sub

    ''' <summary>
    ''' The radio button picks which dropdown id holds the classes; options with empty text are
    ''' skipped.
    ''' </summary>
    Public Function listeyial_sinif() As Object


        If WebBrowser1.Document IsNot Nothing Then
            Dim nodes As HtmlElement
            If RadioButton1.Checked = True Then
                nodes = WebBrowser1.Document.GetElementById("Us_SinifSube1_ddlSinifSube")
            End If
            If RadioButton2.Checked = True Then
                nodes = WebBrowser1.Document.GetElementById("ddlSinifiSubesi")
            End If
            For Each element As HtmlElement In nodes.GetElementsByTagName("option")
                If Len(element.InnerText) > 0 Then
                    DataGridView1.Rows.Add(element.InnerText)
                End If
            Next
        End If
        Return 1

    End Function

    ''' <summary>
    ''' Reads only the dropdown with id dgListe_ddlDersAdiPazartesi_0 on the current page and
    ''' appends its non-empty options.
    ''' </summary>
    Public Function listeyial_ders() As Object

        If WebBrowser1.Document IsNot Nothing Then
            Dim nodes As HtmlElement
            nodes = WebBrowser1.Document.GetElementById("dgListe_ddlDersAdiPazartesi_0")
            For Each element As HtmlElement In nodes.GetElementsByTagName("option")
                If Len(element.InnerText) > 0 Then
                    AlinanDersler.Add(element.InnerText)
                End If
            Next
        End If
        Return 1

    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Empty input is refused. Numeric input above 9999 is refused, while non-numeric text is
        ' passed on unchanged.
        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("          Guvenlik Kodunu Girmemissiniz. Guvenlik Kodunu Goremiyorsaniz Lutfen Yukaridaki (Guvenlik Kodunu Goster) Butonuna Tiklayin ve Ardindan Gelen Guvenlik Kodunu Kutucuga Yazin.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If
        If IsNumeric(TextBox1.Text) Then
            If Val(TextBox1.Text) > 9999 Then
                MsgBox("          Guvenlik Kodu 9999 Sayisindan Daha Buyuk Olamaz. Lutfen Girdiginiz Guvenlik Kodunu Duzeltin.", MsgBoxStyle.OkOnly, "UYARI")
                Exit Sub
            End If
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        WebBrowser1.Document.GetElementById("guvenlikKontrol").SetAttribute("value", Trim(TextBox1.Text))
        ' The order matters: login, then the module for the chosen level, then the timetable page.
        ' Each step needs the page the one before it loaded.
        WebBrowser1.Document.All("btnEokulGiris").InvokeMember("click")
        BEKLE()
        If Me.IsDisposed Then Exit Sub
        Dim modul As HtmlElement
        If RadioButton1.Checked = True Then
            modul = WebBrowser1.Document.All("mdlOOK")
        Else
            modul = WebBrowser1.Document.All("mdlIOK")
        End If
        If modul Is Nothing Then
            ExcelBekle.Visible = False
            MsgBox("          Giris Yapilamadi. Lutfen Guvenlik Kodunu Kontrol Edip Tekrar Deneyin.", MsgBoxStyle.OkOnly, "UYARI")
            EOkulAc()
            Exit Sub
        End If
        modul.InvokeMember("click")
        BEKLE()
        If Me.IsDisposed Then Exit Sub
        If RadioButton1.Checked = True Then
            LinkeTikla("Ders Programı")
        Else
            YandakiButonlaraTikla("Ders Programı")
        End If
        BEKLE()
        If Me.IsDisposed Then Exit Sub
        Panel3.Visible = False
        listeyial_sinif()
        Dim i As Integer
        ' With 3 classes, the label reads "1 / 3", "2 / 3" and "3 / 3" as each class page is
        ' submitted and read.
        For i = 0 To DataGridView1.Rows.Count - 1
            ExcelBekle.Text = "SINIFLARIN DERSLERI TARANIYOR" & Chr(13) & "LUTFEN BEKLEYINIZ..." & Chr(13) & (i + 1) & " / " & DataGridView1.Rows.Count
            ExcelBekle.Refresh()
            ' First throws InvalidOperationException if the page has no input with class
            ' submitButton.
            Dim gonderButonu = WebBrowser1.Document.GetElementsByTagName("input").Cast(Of HtmlElement)().First(Function(el) el.GetAttribute("className") = "submitButton")
            Dim liste As HtmlElement
            If RadioButton1.Checked = True Then
                ' Document.All looks up this dropdown by its name, while listeyial_sinif uses the
                ' id.
                liste = WebBrowser1.Document.All("Us_SinifSube1$ddlSinifSube")
            Else
                liste = WebBrowser1.Document.All("ddlSinifiSubesi")
            End If
            For Each item As HtmlElement In liste.Children
                ' Continue For keeps scanning, so every option whose text equals the trimmed grid
                ' value gets selected.
                If item.InnerText = Trim(DataGridView1.Rows(i).Cells(0).Value) Then
                    item.SetAttribute("selected", True)
                    Continue For
                End If
            Next
            gonderButonu.InvokeMember("click")
            BEKLE()
            If Me.IsDisposed Then Exit Sub
            listeyial_ders()
        Next
        DataGridView3.Rows.Clear()
        ' Distinct keeps the order of first appearance; for example, Matematik, Fizik, Matematik
        ' gives two rows, Matematik then Fizik.
        For Each Eleman As String In AlinanDersler.Distinct.ToList

            DataGridView3.Rows.Add(Eleman)
        Next
        ' Hiding the button stops the scan from being started again on this form instance.
        Button1.Visible = False
        ExcelBekle.Text = "BAGLANTI KURULUYOR" & Chr(13) & "LUTFEN BEKLEYINIZ..."
        ExcelBekle.Visible = False

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If DataGridView3.Rows.Count = 0 Then
            MsgBox("          E-Okuldan Henuz Hicbir Ders Adi Alinmamis.", MsgBoxStyle.OkOnly, "Uyari")
            Exit Sub
        End If
        If MsgBox("          Listenizdeki E-Okuldan Alinmis Ders Adlari Programiniza Kaydedilecektir. Kayit Islemi Tamamlandiktan Sonra (Ders Adi Eslestirme) Bolumune Girip, Kasif Veritabanindaki Dersleriniz Ile Su Anda Kaydettiginiz Dersler Arasindaki Eslestirmeyi Yapiniz.", MsgBoxStyle.YesNo, "Kayit Onayi") = MsgBoxResult.No Then
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Dim i As Integer
        If RadioButton1.Checked = True Then
            ' The radio button decides the target table: Eokul_Ders_Adlari for the secondary level
            ' and Eokul_Ders_Adlari_ILK otherwise. TumunuSil runs first, then there is one Insert
            ' per grid row with its text trimmed.
            Eokul_Ders_AdlariTableAdapter.TumunuSil()
            For i = 0 To DataGridView3.Rows.Count - 1
                Eokul_Ders_AdlariTableAdapter.Insert(Trim(DataGridView3.Rows(i).Cells(0).Value))
            Next
        Else
            Eokul_Ders_Adlari_ILKTableAdapter.TumunuSil()
            For i = 0 To DataGridView3.Rows.Count - 1
                Eokul_Ders_Adlari_ILKTableAdapter.Insert(Trim(DataGridView3.Rows(i).Cells(0).Value))
            Next
        End If
        ExcelBekle.Visible = False
        MsgBox("          Tum Ders Adlari Basariyla Kaydedildi.", MsgBoxStyle.OkOnly, "Islem Basarili")

    End Sub
End Class
