''' <summary>
''' Drives the login page in WebBrowser1 and copies its captcha image into WebBrowser2, so the user
''' can type the code. After login it opens the timetable page, selects each class in turn and
''' gathers course names from the page. It shows the distinct names in DataGridView3 and saves them
''' through the table adapter. Every navigation or click is followed by BEKLE, which waits until the
''' DocumentCompleted handler flips WebBrowser1.Tag. The steps must run in order: the form's Load
''' calls EOkulAc, Button1 runs the scan, and then Button3 saves.
''' </summary>
Public Class Form23


#Region "FONKSIYONLAR"

    ''' <summary>
    ''' Sets Tag to "Loading" and keeps the message loop running until WebBrowser1_DocumentCompleted
    ''' sets it to "Loaded" or the form has been disposed. Callers must start the navigation or
    ''' click first, then call this to wait for the page.
    ''' </summary>
    Public Function BEKLE()

        WebBrowser1.Tag = "Loading"

        Do
            Application.DoEvents()
        Loop Until WebBrowser1.Tag Is "Loaded" OrElse Me.IsDisposed
        WebBrowser1.Tag = ""
        Return 1

    End Function

    Public Function EOkulAc()
        WebBrowser1.Navigate("https://e-okul.meb.gov.tr/logineokul.aspx")
        ' BEKLE waits only on WebBrowser1, so WebBrowser2 is then waited on until its local page,
        ' which provides the element with id "resim" for the captcha copy below, is Complete.
        WebBrowser2.Navigate(My.Computer.FileSystem.CurrentDirectory & "\Tampon\bos.html")
        BEKLE()
        If Me.IsDisposed Then Return 0
        Do While WebBrowser2.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        Loop
        Dim Resimyolu As String = WebBrowser1.Document.GetElementById("image1").GetAttribute("src")
        Dim deger As String = "<img src='" & Resimyolu & " '> "
        WebBrowser2.Document.GetElementById("resim").InnerHtml = deger
        ' Kadi and Sifre are read here, during Load, so the caller must assign them before the
        ' form is shown.
        WebBrowser1.Document.GetElementById("txtKullaniciAd").SetAttribute("value", Kadi)
        WebBrowser1.Document.GetElementById("txtSifre").SetAttribute("value", Sifre)
        ExcelBekle.Visible = False
        TextBox1.Focus()
        Return 1
    End Function

    Public Function ButonaTikla(ByVal butonadi As String)
        Dim nodes As HtmlElementCollection = WebBrowser1.Document.GetElementsByTagName("input")
        For Each btn As HtmlElement In nodes
            ' Clicks every input whose name matches, not just the first one.
            If btn.GetAttribute("name").Equals(butonadi) Then
                btn.InvokeMember("click")
            End If
        Next
        Return 1
    End Function

    Public Function YandakiButonlaraTikla(ByVal basligi As String)
        Dim butonlar As HtmlElementCollection = WebBrowser1.Document.GetElementsByTagName("td")
        For Each buton As HtmlElement In butonlar
            ' Finds toolbar cells by their title attribute and clicks every match.
            If buton.GetAttribute("title").Equals(basligi) Then
                buton.InvokeMember("click")
            End If
        Next
        Return 1
    End Function

    Public Function LinkeTikla(ByVal basligi As String)
        Dim link As HtmlElement = Nothing
        ' Stops at the first link whose trimmed text equals the title.
        For Each link In WebBrowser1.Document.Links
            If Not link.InnerText Is Nothing Then
                If link.InnerText.ToString.Trim = basligi Then
                    link.InvokeMember("click")
                    Exit For
                End If
            End If
        Next
        Return 1
    End Function


    Private Sub Form23_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        DataGridView1.Rows.Clear()
        DataGridView3.Rows.Clear()
        Panel3.Visible = True
        EOkulAc()
    End Sub

#End Region


    Public Kadi, Sifre As String
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        WebBrowser1.Navigate("about:blank")
        WebBrowser2.Navigate("about:blank")
        Form16.ExcelBekle.Visible = False
        Me.Close()
        Me.Dispose()
    End Sub
    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' Completions that arrive while no BEKLE wait is active leave Tag unchanged.
        If WebBrowser1.Tag Is "Loading" Then
            WebBrowser1.Tag = "Loaded"
        End If
        Application.DoEvents()

    End Sub

    Public Function listeyial_sinif()
        Dim ddlsinif As HtmlElement
        If Not WebBrowser1.Document Is Nothing Then
            ddlsinif = WebBrowser1.Document.GetElementById("ddlSinifiSubesi")
            ' Each non-empty option text becomes one row of DataGridView1, which is the list of
            ' classes walked by Button1_Click.
            For Each cbox As HtmlElement In ddlsinif.GetElementsByTagName("option")
                If Len(cbox.InnerText) > 0 Then
                    DataGridView1.Rows.Add(cbox.InnerText)
                End If
            Next
        End If
        Return 1
    End Function

    Public Function listeyial_ders()
        Dim ddlders As HtmlElement
        If Not WebBrowser1.Document Is Nothing Then
            ' Reads only this one dropdown's options. The results build up in AlinanDersler across
            ' every class, and repeats are removed later by Distinct.
            ddlders = WebBrowser1.Document.GetElementById("dgListe_ddlDersAdiPazartesi_0")
            For Each cbox As HtmlElement In ddlders.GetElementsByTagName("option")
                If Len(cbox.InnerText) > 0 Then
                    AlinanDersler.Add(cbox.InnerText)
                End If
            Next
        End If
        Return 1
    End Function

    Public cmb As New DataGridViewComboBoxColumn
    Public AlinanDersler As New List(Of String)
    Dim text1 As String = ""
    Dim text2 As String = ""
    Dim text3 As String = "</option>"
    Dim SelectId As String


    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("          Guvenlik Kodunu Girmemissiniz. Guvenlik Kodunu Goremiyorsaniz Lutfen Yukaridaki (Guvenlik Kodunu Goster) Butonuna Tiklayin ve Ardindan Gelen Guvenlik Kodunu Kutucuga Yazin.", MsgBoxStyle.OkOnly, "UYARI")
            Exit Sub
        End If

        ' Only numeric input is range-checked. For example, "12345" is rejected, while "0123" and
        ' any non-numeric text pass through to the site.
        If IsNumeric(TextBox1.Text) Then
            If Val(TextBox1.Text) > 9999 Then
                MsgBox("          Guvenlik Kodu 9999 Sayisindan Daha Buyuk Olamaz. Lutfen Girdiginiz Guvenlik Kodunu Duzeltin.", MsgBoxStyle.OkOnly, "UYARI")
                Exit Sub
            End If
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        ' The typed code goes into the page's captcha field. The login click and the two
        ' navigation clicks after it each wait on BEKLE before the next element is looked up.
        WebBrowser1.Document.GetElementById("guvenlikKontrol").SetAttribute("value", Trim(TextBox1.Text))
        WebBrowser1.Document.All("btnEokulGiris").InvokeMember("click")
        BEKLE()
        If Me.IsDisposed Then Exit Sub

        Dim mdlIOK As HtmlElement = WebBrowser1.Document.All("mdlIOK")
        If mdlIOK Is Nothing Then
            MsgBox("          Giris Yapilamadi. Guvenlik Kodu Hatali Olabilir. Lutfen Yeni Guvenlik Kodunu Girin.", MsgBoxStyle.OkOnly, "UYARI")
            TextBox1.Text = ""
            EOkulAc()
            Exit Sub
        End If
        mdlIOK.InvokeMember("click")
        BEKLE()
        If Me.IsDisposed Then Exit Sub

        YandakiButonlaraTikla("Ders Programı")
        BEKLE()
        If Me.IsDisposed Then Exit Sub

        Panel3.Visible = False


        listeyial_sinif()

        For sta As Integer = 0 To DataGridView1.Rows.Count - 1
            ExcelBekle.Text = "SINIFLARIN DERSLERI TARANIYOR" & Chr(13) & "LUTFEN BEKLEYINIZ..." & Chr(13) & sta + 1 & " / " & DataGridView1.Rows.Count
            ExcelBekle.Refresh()
            ' Enumerable.First throws if the page has no input with className "submitButton".
            Dim Sinif_Sec_Butonu As HtmlElement = WebBrowser1.Document.GetElementsByTagName("input").Cast(Of HtmlElement).First(Function(el) el.GetAttribute("className") = "submitButton")
            Dim belge As HtmlDocument = WebBrowser1.Document
            Dim liste As HtmlElement
            Dim secenek As HtmlElement
            liste = belge.All("ddlSinifiSubesi")

            For Each secenek In liste.Children()
                ' Matches the option by its exact text against the trimmed grid cell, then marks
                ' that option as selected.
                If secenek.InnerText = Trim(DataGridView1.Rows(sta).Cells(0).Value) Then
                    secenek.SetAttribute("selected", True)
                End If
            Next


            ' Submitting reloads the page, so the next pass looks up the button and dropdown again
            ' from the new document.
            Sinif_Sec_Butonu.InvokeMember("click")
            BEKLE()
            If Me.IsDisposed Then Exit Sub

            listeyial_ders()

        Next


        DataGridView3.Rows.Clear()
        ' Collapses repeats across all classes. For example, A, B, A from three classes gives two
        ' rows, A and B, in the order they first appeared.
        Dim ortakliste As List(Of String) = AlinanDersler.Distinct.ToList()

        For Each ders As String In ortakliste
            DataGridView3.Rows.Add(ders) ' Adds 'ders' to the data grid view
        Next


        Button1.Visible = False

        ExcelBekle.Text = "BAGLANTI KURULUYOR" & Chr(13) & "LUTFEN BEKLEYINIZ..."
        ' Restores the label's original text, so the next Load or save shows the connection
        ' message again.
        ExcelBekle.Visible = False

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If DataGridView3.Rows.Count = 0 Then
            MsgBox("          E-Okuldan Henuz Hicbir Ders Adi Alinmamis.", MsgBoxStyle.OkOnly, "Uyari")
        Else
            If MsgBox("          Listenizdeki E-Okuldan Alinmis Ders Adlari Programiniza Kaydedilecektir. Kayit Islemi Tamamlandiktan Sonra (Ders Adi Eslestirme) Bolumune Girip, Kasif Veritabanindaki Dersleriniz Ile Su Anda Kaydettiginiz Dersler Arasindaki Eslestirmeyi Yapiniz.", MsgBoxStyle.YesNo, "Kayit Onayi") = MsgBoxResult.Yes Then
                ExcelBekle.Visible = True
                ExcelBekle.Refresh()
                ' TumunuSil runs before the inserts, and then one trimmed row is inserted for each
                ' grid row.
                Eokul_Ders_Adlari_ORTATableAdapter.TumunuSil()
                For i = 0 To DataGridView3.Rows.Count - 1
                    Eokul_Ders_Adlari_ORTATableAdapter.Insert(Trim(DataGridView3.Rows(i).Cells(0).Value))
                Next
                ExcelBekle.Visible = False
                MsgBox("          Tum Ders Adlari Basariyla Kaydedildi.", MsgBoxStyle.OkOnly, "Islem Basarili")
            End If
        End If


    End Sub
End Class
