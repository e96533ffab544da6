Public Class Form22
    Public Kadi As String
    ''' <summary>
    ''' Username and password, written into the site's login fields by EOkulAc; they must be set
    ''' before the form loads, because Load calls EOkulAc.
    ''' </summary>
    Public Sifre As String
    ''' <summary>
    ''' Combo column of local class names; its item order matches the Indexi values stored in
    ''' DataGridView1, which is how saved pairs are turned back into a selection.
    ''' </summary>
    Public cmb As New DataGridViewComboBoxColumn
    Private text1 As String = ""
    Private text2 As String = ""
    Private text3 As String = "</option>"
    Private SelectId As String
    ''' <summary>
    ''' Blocks until WebBrowser1 finishes its current navigation by pumping messages until the
    ''' DocumentCompleted handler switches Tag from "Loading" to "Loaded". Navigate is asynchronous
    ''' and its completion event is only raised while messages are pumped, so calling this right
    ''' after Navigate or a click still catches that completion. The wait also ends once the form
    ''' has been disposed. Tag is cleared afterwards so the next wait starts fresh.
    ''' </summary>
    Public Function BEKLE()
        Me.WebBrowser1.Tag = "Loading"
        Do
            Application.DoEvents()
        Loop Until Me.WebBrowser1.Tag Is "Loaded" OrElse Me.IsDisposed
        Me.WebBrowser1.Tag = ""
        Return 1
    End Function
    ''' <summary>
    ''' WebBrowser1 is waited on through BEKLE, then WebBrowser2 until its ReadyState is Complete;
    ''' WebBrowser2 loads a local page whose "resim" element then
    ''' receives an img tag that points at the security code image's source. The stored login is
    ''' then written into the site's form.
    ''' </summary>
    Public Function EOkulAc()
        WebBrowser1.Navigate("https://e-okul.meb.gov.tr/logineokul.aspx")
        WebBrowser2.Navigate(My.Computer.FileSystem.CurrentDirectory + "\Tampon\bos.html")
        Call BEKLE()
        If Me.IsDisposed Then Return 0
        Do While WebBrowser2.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        Loop
        Dim resimyolu As String
        Dim resimprint As String
        resimyolu = WebBrowser1.Document.GetElementById("image1").GetAttribute("src")
        resimprint = "<img src='" + resimyolu + " '> "

        WebBrowser2.Document.GetElementById("resim").InnerHtml = resimprint
        WebBrowser1.Document.GetElementById("txtKullaniciAd").SetAttribute("value", Me.Kadi)
        WebBrowser1.Document.GetElementById("txtSifre").SetAttribute("value", Me.Sifre)
        ExcelBekle.Visible = False
        TextBox1.Focus()
        Return 1
    End Function
    ''' <summary>
    ''' Clicks every input whose name matches, not just the first.
    ''' </summary>
    Public Function ButonaTikla(ByVal butonadi As String)
        Dim collection As HtmlElementCollection = WebBrowser1.Document.GetElementsByTagName("input")
        For Each curElement As HtmlElement In collection
            If curElement.GetAttribute("name").Equals(butonadi) Then
                curElement.InvokeMember("click")
            End If
        Next
        Return 1
    End Function
    ''' <summary>
    ''' Clicks every td whose title matches.
    ''' </summary>
    Public Function YandakiButonlaraTikla(ByVal basligi As String)

        Dim collection As HtmlElementCollection = WebBrowser1.Document.GetElementsByTagName("td")
        For Each curElement As HtmlElement In collection
            If curElement.GetAttribute("title").Equals(basligi) Then
                curElement.InvokeMember("click")
            End If
        Next
        Return 1
    End Function
    ''' <summary>
    ''' Unlike the two methods above, it stops at the first link whose trimmed text matches.
    ''' </summary>
    Public Function LinkeTikla(ByVal basligi As String)
        Dim li As HtmlElement = Nothing
        For Each li In WebBrowser1.Document.Links
            If li.InnerText IsNot Nothing AndAlso li.InnerText.ToString().Trim() = basligi Then
                li.InvokeMember("click")
                Exit For
            End If
        Next
        Return 1
    End Function
    Private Sub Form22_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' Both bound grids are filled here and read by index later: cell 1 of
        ' TABLO_SINIFDataGridView is SINIF_ADI, and cell 1 of Eslestirme_Sinif_ORTADataGridView is
        ' KasifSinifAdi.
        Eslestirme_Sinif_ORTATableAdapter.Fill(AsistanDataSet.Eslestirme_Sinif_ORTA)
        TABLO_SINIFTableAdapter.Fill(PeryodDataSet.TABLO_SINIF)
        DataGridView3.Rows.Clear()
        DataGridView3.Columns.Clear()
        Panel3.Visible = True
        DataGridView1.Rows.Clear()
        Dim kolon1 As New DataGridViewTextBoxColumn
        kolon1.HeaderText = "E-OKULDAN GELEN SINIF ADLARINIZ"
        kolon1.Name = "kolon"
        kolon1.Width = 400
        kolon1.ReadOnly = True
        DataGridView3.Columns.Add(kolon1)

        cmb.HeaderText = "KASIF VERITABANINDA KAYITLI SINIF ADLARINIZ"
        cmb.Name = "cmb"
        cmb.MaxDropDownItems = 12
        cmb.Width = 300
        cmb.Items.Clear()

        ' Each local class name goes into the combo and into DataGridView1 together with its loop
        ' index, so for names "5-A" and "5-B" the combo holds items 0 and 1 and DataGridView1
        ' holds ("5-A",0) and ("5-B",1).
        If TABLO_SINIFDataGridView.Rows.Count > 0 Then
            For i As Integer = 0 To TABLO_SINIFDataGridView.Rows.Count - 1
                cmb.Items.Add(Trim(TABLO_SINIFDataGridView.Rows(i).Cells(1).Value))
                DataGridView1.Rows.Add(New Object() {Trim(TABLO_SINIFDataGridView.Rows(i).Cells(1).Value), i})
            Next
        End If
        DataGridView3.Columns.Add(cmb)
        EOkulAc()

    End Sub

    ''' <summary>
    ''' Blanks both browsers and hides Form16's wait label before closing and disposing of this form.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        WebBrowser1.Navigate("about:blank")
        WebBrowser2.Navigate("about:blank")
        Form16.ExcelBekle.Visible = False
        Me.Close()
        Me.Dispose()
    End Sub
    ''' <summary>
    ''' Only ends a wait that BEKLE started, so completions that happen outside a wait leave Tag
    ''' unchanged.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(sender As Object, e As WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        If Me.WebBrowser1.Tag Is "Loading" Then Me.WebBrowser1.Tag = "Loaded"
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Adds one DataGridView3 row per option of the site's class drop-down, with the option text in
    ''' column 0.
    ''' </summary>
    Public Function listeyial()
        If WebBrowser1.Document IsNot Nothing Then
            Dim cmb As HtmlElement = WebBrowser1.Document.GetElementById("ddlSinifiSube")
            For Each _option As HtmlElement In cmb.GetElementsByTagName("option")
                DataGridView3.Rows.Add(New Object() {_option.InnerText})
            Next
        End If
        Return 1
    End Function

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' An empty code is rejected, and a numeric code above 9999 is rejected; non-numeric text
        ' passes through to the site.
        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("          Guvenlik Kodunu Girmemissiniz. Guvenlik Kodunu Goremiyorsaniz Lutfen Yukaridaki (Guvenlik Kodunu Goster) Butonuna Tiklayin ve Ardindan Gelen Guvenlik Kodunu Kutucuga Yazin.", vbOKOnly, "UYARI")
            Exit Sub
        ElseIf IsNumeric(TextBox1.Text) Then
            If Val(TextBox1.Text) > 9999 Then
                MsgBox("          Guvenlik Kodu 9999 Sayisindan Daha Buyuk Olamaz. Lutfen Girdiginiz Guvenlik Kodunu Duzeltin.", vbOKOnly, "UYARI")
                Exit Sub
            End If
        End If
        ExcelBekle.Visible = True
        Me.ExcelBekle.Refresh()
        WebBrowser1.Document.GetElementById("guvenlikKontrol").SetAttribute("value", Trim(TextBox1.Text))
        ' Each click starts a navigation, so a BEKLE follows every click; the next element is only
        ' present after the previous page has loaded.
        WebBrowser1.Document.All("btnEokulGiris").InvokeMember("click")
        Call BEKLE()
        If Me.IsDisposed Then Exit Sub
        Dim modul As HtmlElement = WebBrowser1.Document.All("mdlIOK")
        If modul Is Nothing Then
            MsgBox("          Giris Yapilamadi. Lutfen Yeni Guvenlik Kodunu Kutucuga Yazin.", vbOKOnly, "UYARI")
            Call EOkulAc()
            Exit Sub
        End If
        modul.InvokeMember("click")
        Call BEKLE()
        If Me.IsDisposed Then Exit Sub
        Call YandakiButonlaraTikla("Günlük Devamsızlık Girişi")
        Call BEKLE()
        If Me.IsDisposed Then Exit Sub
        Panel3.Visible = False

        Call listeyial()
        ' Preselects each site class: its saved pair is looked up, and the stored local name is
        ' converted to a combo index through DataGridView1. For example, if a saved pair maps a
        ' site name to "5-B", p becomes 1 and the cell shows cmb.Items(1). If the saved local name
        ' is no longer listed, p stays 0.
        If TABLO_SINIFDataGridView.Rows.Count > 0 Then
            Dim arama As String
            Dim eslesenKasifSinifAdi As String
            If Eslestirme_Sinif_ORTADataGridView.Rows.Count > 0 Then
                For i As Integer = 0 To DataGridView3.Rows.Count - 1
                    arama = Trim(DataGridView3.Rows(i).Cells(0).Value)
                    ' Refills the pair table with the rows matching this site name, so the grid
                    ' check below reflects only this lookup.
                    Eslestirme_Sinif_ORTATableAdapter.EOkulaGoreBul(AsistanDataSet.Eslestirme_Sinif_ORTA, arama)
                    If Eslestirme_Sinif_ORTADataGridView.Rows.Count > 0 Then
                        eslesenKasifSinifAdi = Trim(Eslestirme_Sinif_ORTADataGridView.Rows(0).Cells(1).Value)
                        Dim p As Integer = 0
                        For target As Integer = 0 To DataGridView1.Rows.Count - 1
                            If Trim(DataGridView1.Rows(target).Cells(0).Value) = eslesenKasifSinifAdi Then
                                p = DataGridView1.Rows(target).Cells(1).Value
                            End If
                        Next
                        DataGridView3.Rows(i).Cells(1).Value = cmb.Items(p)

                    Else
                        ' With no saved pair, the row falls back to the first local class.
                        DataGridView3.Rows(i).Cells(1).Value = cmb.Items(0)
                    End If

                Next
            Else
                For i As Integer = 0 To DataGridView3.Rows.Count - 1
                    DataGridView3.Rows(i).Cells(1).Value = cmb.Items(0)
                Next
            End If
        End If
        ExcelBekle.Visible = False

    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If DataGridView3.Rows.Count = 0 Then
            MsgBox("          Henuz Hicbir Sinif Eslestirmesi Olusturulmamis.", vbOKOnly, "Eslestirme Yok")
            Exit Sub
        End If
        If MsgBox("          Yapmis Oldugunuz Eslestirmeler Programa Kaydedilecektir. Devam Edip Kayit Islemini Tamamlamak Istediginizden Emin Misiniz?", vbYesNo, "Kayit Onayi") = vbNo Then Exit Sub
        ExcelBekle.Visible = True
        Me.ExcelBekle.Refresh()
        ' Saving replaces every stored pair: all rows are deleted first, then one row is inserted
        ' per grid row.
        Eslestirme_Sinif_ORTATableAdapter.TumunuSil()
        For i As Integer = 0 To DataGridView3.Rows.Count - 1
            Dim arama As String = Trim(DataGridView3.Rows(i).Cells(0).Value)
            ' Both values are cut to their first 150 characters before the insert.
            If Len(arama) > 150 Then arama = Mid(arama, 1, 150)
            Dim degisecek As String = Trim(DataGridView3.Rows(i).Cells(1).Value)
            If Len(degisecek) > 150 Then degisecek = Mid(degisecek, 1, 150)
            Eslestirme_Sinif_ORTATableAdapter.Insert(arama, degisecek)
        Next
        ExcelBekle.Visible = False
        MsgBox("          Sinif Eslestirmeleriniz Basariyla Kaydedildi", vbOKOnly, "Kayit Basarili")
    End Sub

End Class
