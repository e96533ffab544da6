Imports System.Security.Permissions
Imports System.Data.OleDb

''' <summary>
''' Drives an embedded browser through login to the school-information site, reads its class
''' drop-down, and lets the user pair each listed class with a local class name, saving the pairs to
''' one of two tables chosen by school level. On load, local class names fill the combo column and
''' the hidden name-to-position grid DataGridView1, stored pairings are loaded, and the login page
''' opens with Kadi and Sifre filled in and its code image copied into WebBrowser2. Button1 submits
''' the typed code, then opens the module and the attendance page, each step waiting in BEKLE until
''' DocumentCompleted switches the browser's Tag. The page's class list then fills DataGridView3,
''' whose combo cells are preselected from saved pairs, and Button3 replaces the stored pairs for
''' the selected level.
''' </summary>
Public Class Form18

#Region " SINIF ADI ESLESTIRMESI  "

    ''' <summary>
    ''' Kadi and Sifre must be assigned before the form loads, because Form18_Load calls EOkulAc,
    ''' which writes them into the login fields.
    ''' </summary>
    Public Kadi As String
    Public Sifre As String
    ''' <summary>
    ''' Shared by load and Button1_Click: item positions here equal the Indexi values stored in
    ''' DataGridView1, so a position found there selects the same name in this column.
    ''' </summary>
    Public cmb As New DataGridViewComboBoxColumn
    Private text1 As String = ""
    Private text2 As String = ""
    Private text3 As String = "</option>"
    Private SelectId As String

    ''' <summary>
    ''' Pumps messages until WebBrowser1_DocumentCompleted changes Tag from "Loading" to "Loaded",
    ''' so a navigation or click must already be under way when this is called; the loop exits
    ''' after such an event arrives or once the form has been disposed.
    ''' </summary>
    Function BEKLE()
        WebBrowser1.Tag = "Loading"
        Do
            Application.DoEvents()
        Loop While WebBrowser1.Tag IsNot "Loaded" AndAlso Not Me.IsDisposed
        ' Clearing Tag means later DocumentCompleted events leave it alone until the next call
        ' sets "Loading" again.
        WebBrowser1.Tag = ""
        Return (1)
    End Function
    ''' <summary>
    ''' WebBrowser2 loads a local page from the Tampon folder whose element "resim" receives an img
    ''' tag pointing at the login page's image1 source, so the user can read the code beside the
    ''' text box.
    ''' </summary>
    Function EOkulAc()
        WebBrowser1.Navigate("https://e-okul.meb.gov.tr/logineokul.aspx")
        WebBrowser2.Navigate(My.Computer.FileSystem.CurrentDirectory & "\Tampon\bos.html")
        BEKLE()
        If Me.IsDisposed Then Return (0)
        Do While WebBrowser2.ReadyState <> WebBrowserReadyState.Complete
            Application.DoEvents()
        Loop

        Dim imgpath As String
        ' The image source only exists once the login page has loaded, so this read must follow
        ' BEKLE.
        imgpath = WebBrowser1.Document.GetElementById("image1").GetAttribute("src")
        Dim imgtag As String = "<img src='" & imgpath & " '> "
        WebBrowser2.Document.GetElementById("resim").InnerHtml = imgtag
        WebBrowser1.Document.GetElementById("txtKullaniciAd").SetAttribute("value", Kadi)
        WebBrowser1.Document.GetElementById("txtSifre").SetAttribute("value", Sifre)

        ' Hiding the waiting label and focusing TextBox1 hands control to the user for typing the
        ' code.
        ExcelBekle.Visible = False
        TextBox1.Focus()
        Return (1)
    End Function
    ''' <summary>
    ''' Clicks every input whose name attribute equals butonadi, not only the first; with no match
    ''' nothing is clicked.
    ''' </summary>
    Function ButonaTikla(butonadi As String)
        Dim Gelen_div As HtmlElementCollection
        Gelen_div = WebBrowser1.Document.GetElementsByTagName("input")
        For Each oElement As HtmlElement In Gelen_div
            If oElement.GetAttribute("name").Equals(butonadi) Then
                oElement.InvokeMember("click")
            End If
        Next
        Return (1)
    End Function
    ''' <summary>
    ''' Clicks every td whose title equals basligi; Button1_Click uses this for the primary/middle
    ''' school menu.
    ''' </summary>
    Function YandakiButonlaraTikla(basligi As String)
        Dim Gelen_div As HtmlElementCollection
        Gelen_div = WebBrowser1.Document.GetElementsByTagName("td")
        For Each oElement As HtmlElement In Gelen_div
            If oElement.GetAttribute("title").Equals(basligi) Then
                oElement.InvokeMember("click")
            End If
        Next
        Return (1)
    End Function
    ''' <summary>
    ''' Clicks only the first link whose trimmed text equals basligi, jumping to X to stop; links
    ''' with no text are skipped.
    ''' </summary>
    Function LinkeTikla(basligi As String)
        Dim Linkler As HtmlElement = Nothing
        For Each Linkler In WebBrowser1.Document.Links
            If Linkler.InnerText IsNot Nothing Then
                If Linkler.InnerText.ToString.Trim = basligi Then
                    Linkler.InvokeMember("click")
                    GoTo X
                End If
            End If
        Next
X:      Return (1)
    End Function

    ''' <summary>
    ''' The tables must be filled before TABLO_SINIFDataGridView is read below, because that bound
    ''' grid takes its rows from PeryodDataSet.TABLO_SINIF.
    ''' </summary>
    Private Sub Form18_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        RadioButton1.Checked = True
        ''Duzenleyici bilgileri veri tabanindan al

        Me.Eslestirme_SinifTableAdapter.Fill(Me.AsistanDataSet.Eslestirme_Sinif)
        Me.Eslestirme_Sinif_ILKTableAdapter.Fill(Me.AsistanDataSet.Eslestirme_Sinif_ILK)
        Me.TABLO_SINIFTableAdapter.Fill(PeryodDataSet.TABLO_SINIF)
        ' Designer columns are dropped and rebuilt here, so the grid's layout is set by this
        ' method.
        DataGridView3.Rows.Clear()
        DataGridView3.Columns.Clear()

        Panel3.Visible = True
        DataGridView1.Rows.Clear()
        Dim txt As New DataGridViewTextBoxColumn
        txt.HeaderText = "E-OKULDAN GELEN SINIF ADLARINIZ"
        txt.Name = "kolon"
        txt.Width = 400
        txt.ReadOnly = True
        DataGridView3.Columns.Add(txt)
        cmb.HeaderText = "KASIF VERITABANINDA KAYITLI SINIF ADLARINIZ"
        cmb.Name = "cmb"
        cmb.MaxDropDownItems = 12
        cmb.Width = 300
        cmb.Items.Clear()

        ' Each local class adds an item to cmb and a row (name, position) to DataGridView1; names
        ' "9-A" and "9-B" give items 0 and 1 and rows ("9-A",0) and ("9-B",1).
        If TABLO_SINIFDataGridView.Rows.Count > 0 Then
            For i As Integer = 0 To TABLO_SINIFDataGridView.Rows.Count - 1
                cmb.Items.Add(Trim(CType(TABLO_SINIFDataGridView.Rows(i).Cells(1).Value, String)))
                DataGridView1.Rows.Add(New Object() {Trim(CType(TABLO_SINIFDataGridView.Rows(i).Cells(1).Value, String)), i})
            Next
        End If

        Me.DataGridView3.Columns.Add(cmb)
        ' EOkulAc blocks in BEKLE, so the form finishes loading only after the login page has
        ' loaded.
        EOkulAc()


    End Sub

    ''' <summary>
    ''' Blanks both browsers, hides the ExcelBekle label on Form16, then closes and disposes this form.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.WebBrowser1.Navigate("about:blank")
        Me.WebBrowser2.Navigate("about:blank")
        Form16.ExcelBekle.Visible = False
        Me.Close()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Tag becomes "Loaded" only while BEKLE is waiting; events at other times leave it unchanged.
    ''' </summary>
    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        If WebBrowser1.Tag Is "Loading" Then
            WebBrowser1.Tag = "Loaded"
        End If
        Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Appends one DataGridView3 row per option of the class drop-down without clearing earlier
    ''' rows; the element id depends on the level, RadioButton1 for high school and RadioButton2 for
    ''' primary/middle.
    ''' </summary>
    Public Function listeyial()
        If Not WebBrowser1.Document Is Nothing Then
            Dim GelenClass As HtmlElement
            If RadioButton1.Checked Then
                GelenClass = WebBrowser1.Document.GetElementById("Us_SinifSube1_ddlSinifSube")
            End If
            If RadioButton2.Checked Then
                GelenClass = WebBrowser1.Document.GetElementById("ddlSinifiSube")
            End If
            For Each oElement As HtmlElement In GelenClass.GetElementsByTagName("option")
                DataGridView3.Rows.Add(New Object() {oElement.InnerText})
            Next
        End If
        Return (1)
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Empty input is rejected, and numeric input above 9999 is rejected; non-numeric text is
        ' passed through as typed.
        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("          Guvenlik Kodunu Girmemissiniz. Guvenlik Kodunu Goremiyorsaniz Lutfen Yukaridaki (Guvenlik Kodunu Goster) Butonuna Tiklayin ve Ardindan Gelen Guvenlik Kodunu Kutucuga Yazin.", , "UYARI")
            Exit Sub
        End If
        If IsNumeric(TextBox1.Text) Then
            If Val(TextBox1.Text) > 9999 Then
                MsgBox("          Guvenlik Kodu 9999 Sayisindan Daha Buyuk Olamaz. Lutfen Girdiginiz Guvenlik Kodunu Duzeltin.", , "UYARI")
                Exit Sub
            End If
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        WebBrowser1.Document.GetElementById("guvenlikKontrol").SetAttribute("value", Trim(TextBox1.Text))
        WebBrowser1.Document.All("btnEokulGiris").InvokeMember("click")
        BEKLE()
        If Me.IsDisposed Then Exit Sub

        ' The module button differs by level, and its page must load before the attendance entry
        ' can be found.
        Dim modul As HtmlElement
        If RadioButton1.Checked Then
            modul = WebBrowser1.Document.All("mdlOOK")
        Else
            modul = WebBrowser1.Document.All("mdlIOK")
        End If
        If modul Is Nothing Then
            MsgBox("          Giris Yapilamadi. Lutfen Yeni Guvenlik Kodunu Kutucuga Yazin.", , "UYARI")
            EOkulAc()
            Exit Sub
        End If
        modul.InvokeMember("click")

        BEKLE()
        If Me.IsDisposed Then Exit Sub

        ' The high school page reaches attendance through link text, the other level through a
        ' titled table cell.
        If RadioButton1.Checked Then
            LinkeTikla("Günlük Devamsızlık Girişi")
        Else
            YandakiButonlaraTikla("Günlük Devamsızlık Girişi")
        End If

        BEKLE()
        If Me.IsDisposed Then Exit Sub

        ' Hiding the level choice keeps Button3 saving to the same table the list was read for.
        Panel3.Visible = False
        listeyial()


        ' For each site class, EOkulaGoreBul refills the pair table with matching rows, so the
        ' bound grid's first row holds the saved local name; its position in DataGridView1 picks
        ' the combo item. A saved pair pointing to "9-B" finds ("9-B",1) and selects item 1, while
        ' no saved pair or an unknown name selects item 0.
        If TABLO_SINIFDataGridView.Rows.Count > 0 Then
            Dim DepartmanAdi As String
            Dim i, j, k As Integer
            Dim thisRecord As String
            If RadioButton1.Checked Then
                ' This count reflects the table as filled at load; when it is empty every row
                ' simply gets item 0.
                If Eslestirme_SinifDataGridView.Rows.Count > 0 Then

                    For i = 0 To DataGridView3.Rows.Count - 1
                        DepartmanAdi = Trim(CType(DataGridView3.Rows(i).Cells(0).Value, String))
                        Me.Eslestirme_SinifTableAdapter.EOkulaGoreBul(Me.AsistanDataSet.Eslestirme_Sinif, DepartmanAdi)
                        If Eslestirme_SinifDataGridView.Rows.Count > 0 Then
                            thisRecord = Trim(CType(Eslestirme_SinifDataGridView.Rows(0).Cells(1).Value, String))
                            j = 0
                            For k = 0 To DataGridView1.Rows.Count - 1
                                If Trim(CType(DataGridView1.Rows(k).Cells(0).Value, String)) = thisRecord Then
                                    j = DataGridView1.Rows(k).Cells(1).Value
                                End If
                            Next
                            DataGridView3.Rows(i).Cells(1).Value = cmb.Items.Item(j)
                        Else
                            DataGridView3.Rows(i).Cells(1).Value = cmb.Items.Item(0)
                        End If
                    Next
                Else
                    For i = 0 To DataGridView3.Rows.Count - 1
                        DataGridView3.Rows(i).Cells(1).Value = cmb.Items.Item(0)
                    Next
                End If
            Else
                ' Same preselection as above, using the primary/middle table.
                If Eslestirme_Sinif_ILKDataGridView.Rows.Count > 0 Then
                    For i = 0 To DataGridView3.Rows.Count - 1
                        DepartmanAdi = Trim(CType(DataGridView3.Rows(i).Cells(0).Value, String))
                        Me.Eslestirme_Sinif_ILKTableAdapter.EOkulaGoreBul(Me.AsistanDataSet.Eslestirme_Sinif_ILK, DepartmanAdi)
                        If Eslestirme_Sinif_ILKDataGridView.Rows.Count > 0 Then
                            thisRecord = Trim(CType(Eslestirme_Sinif_ILKDataGridView.Rows(0).Cells(1).Value, String))
                            j = 0
                            For k = 0 To DataGridView1.Rows.Count - 1
                                If Trim(CType(DataGridView1.Rows(k).Cells(0).Value, String)) = thisRecord Then
                                    j = DataGridView1.Rows(k).Cells(1).Value
                                End If
                            Next
                            DataGridView3.Rows(i).Cells(1).Value = cmb.Items.Item(j)
                        Else
                            DataGridView3.Rows(i).Cells(1).Value = cmb.Items.Item(0)
                        End If
                    Next
                Else
                    For i = 0 To DataGridView3.Rows.Count - 1
                        DataGridView3.Rows(i).Cells(1).Value = cmb.Items.Item(0)
                    Next
                End If
            End If
        End If

        ExcelBekle.Visible = False
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then replaces all stored pairs of the selected level with the grid's
    ''' current rows.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If DataGridView3.Rows.Count = 0 Then
            MsgBox("          Henuz Hicbir Sinif Eslestirmesi Olusturulmamis.", , "Eslestirme Yok")
            Exit Sub
        End If
        If MsgBox("          Yapmis Oldugunuz Eslestirmeler Programa Kaydedilecektir. Devam Edip Kayit Islemini Tamamlamak Istediginizden Emin Misiniz?", vbYesNo, "Kayit Onayi") = vbNo Then
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        Dim DepartmanAdi As String
        Dim i As Integer
        Dim thisRecord2 As String
        If RadioButton1.Checked Then
            ' TumunuSil runs first, so the save is a full replacement rather than a merge;
            ' duplicate site names become separate rows.
            Me.Eslestirme_SinifTableAdapter.TumunuSil()
            For i = 0 To DataGridView3.Rows.Count - 1
                DepartmanAdi = Trim(CType(DataGridView3.Rows(i).Cells(0).Value, String))
                ' Mid keeps the first 150 characters, so a 160-character name is stored as its
                ' first 150.
                If Len(DepartmanAdi) > 150 Then DepartmanAdi = Mid(DepartmanAdi, 1, 150)
                thisRecord2 = Trim(CType(DataGridView3.Rows(i).Cells(1).Value, String))
                If Len(thisRecord2) > 150 Then thisRecord2 = Mid(thisRecord2, 1, 150)
                Me.Eslestirme_SinifTableAdapter.Insert(DepartmanAdi, thisRecord2)
            Next
        Else
            ' Same replacement for the primary/middle table.
            Me.Eslestirme_Sinif_ILKTableAdapter.TumunuSil()
            For i = 0 To DataGridView3.Rows.Count - 1
                DepartmanAdi = Trim(CType(DataGridView3.Rows(i).Cells(0).Value, String))
                If Len(DepartmanAdi) > 150 Then DepartmanAdi = Mid(DepartmanAdi, 1, 150)
                thisRecord2 = Trim(CType(DataGridView3.Rows(i).Cells(1).Value, String))
                If Len(thisRecord2) > 150 Then thisRecord2 = Mid(thisRecord2, 1, 150)
                Me.Eslestirme_Sinif_ILKTableAdapter.Insert(DepartmanAdi, thisRecord2)
            Next
        End If


        ExcelBekle.Visible = False
        MsgBox("          Sinif Eslestirmeleriniz Basariyla Kaydedildi", , "Kayit Basarili")
    End Sub

#End Region

End Class
