Imports System.Data.OleDb
Imports System.Data.Sql
Imports System.Data.SqlClient

''' <summary>
''' Holds the settings window: the left panel's buttons serve high schools, the right panel's serve
''' middle schools, and every button opens one modal dialog.
''' </summary>
Public Class Form16
    




    ''' <summary>
    ''' Opens Form18 for high-school class name matching, but only when a network is present and
    ''' stored e-school credentials are not the "yok" placeholder.
    ''' </summary>
    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click


        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple E-Okuldan Bilgi Alinamiyor.", 0, "Internet Baglantisi Yok")
            Exit Sub
        End If

        ' Re-reads the credentials on every click rather than relying on the load-time copy, so
        ' values saved since the form opened are used; ClearBeforeFill replaces the old rows.
        Me.Eokul_BilgiTableAdapter.Fill(Me.AsistanDataSet.Eokul_Bilgi)
        ' Username and password come from row 0 of the hidden grid bound to Eokul_Bilgi, column 0
        ' being kullanici_adi and column 1 sifre, trimmed of surrounding spaces.
        Dim Kadi As String = Trim(Eokul_BilgiDataGridView.Rows(0).Cells(0).Value)
        Dim Sifre As String = SifreCoz(Trim(Eokul_BilgiDataGridView.Rows(0).Cells(1).Value))

        ' "yok" marks credentials that were never entered; either one being "yok" stops the call
        ' before any dialog opens.
        If Kadi = "yok" Or Sifre = "yok" Then
            MsgBox("          Programa E-Okul Yoneticisine (Mudur veya Mudur Yrd.) Ait Kullanici Adi veya Sifresi Girilmemis. Lutfen Yukaridaki (E-Okul Kullanici Bilgileri) Bolumune Girip, Kurumunuzun Mudur veya Mudur Yardimcisina Ait E-Okul Bilgilerini Kaydediniz.", 0, "Bilgi Bulunamadi")
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ' Refresh paints the waiting label immediately, because this handler keeps the UI thread
        ' busy until ShowDialog starts its own message loop.
        ExcelBekle.Refresh()

        ' The credentials are assigned to the default instance before ShowDialog, so they are
        ' already set when the dialog opens.
        Form18.Kadi = Kadi
        Form18.Sifre = Sifre
        Form18.ShowDialog()

        ' Runs only after the modal dialog closes, so the waiting label stays visible for the
        ' dialog's whole lifetime.
        ExcelBekle.Visible = False
    End Sub


    Private Sub Form16_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Me.Eokul_BilgiTableAdapter.Fill(Me.AsistanDataSet.Eokul_Bilgi)

        ' The designer leaves the waiting label visible, so it is hidden here until a button shows
        ' it.
        ExcelBekle.Visible = False
    End Sub

    ''' <summary>
    ''' Opens Form19, taking high-school course names from e-school, with the same network and
    ''' credential checks as Button13.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click


        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple E-Okuldan Bilgi Alinamiyor.", 0, "Internet Baglantisi Yok")
            Exit Sub
        End If

        Me.Eokul_BilgiTableAdapter.Fill(Me.AsistanDataSet.Eokul_Bilgi)
        Dim Kadi As String = Trim(Eokul_BilgiDataGridView.Rows(0).Cells(0).Value)
        Dim Sifre As String = SifreCoz(Trim(Eokul_BilgiDataGridView.Rows(0).Cells(1).Value))

        If Kadi = "yok" Or Sifre = "yok" Then
            MsgBox("          Programa E-Okul Yoneticisine (Mudur veya Mudur Yrd.) Ait Kullanici Adi veya Sifresi Girilmemis. Lutfen Yukaridaki (E-Okul Kullanici Bilgileri) Bolumune Girip, Kurumunuzun Mudur veya Mudur Yardimcisina Ait E-Okul Bilgilerini Kaydediniz.", 0, "Bilgi Bulunamadi")
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Form19.Kadi = Kadi
        Form19.Sifre = Sifre
        Form19.ShowDialog()

        ExcelBekle.Visible = False

    End Sub

    ''' <summary>
    ''' Opens Form20 for high-school course name matching; it needs only the local timetable
    ''' database, so there are no network or credential checks.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)

        ' AllowUserToAddRows is False, so the grid has no placeholder row and a count of 0 means
        ' TABLO_DERS really is empty.
        If TABLO_DERSDataGridView.Rows.Count = 0 Then
            MsgBox("          Kasif Veritabaninizda Kayitli Hicbir Ders Adi Bulunamadi.", 0, "Ders Adi Bulunamadi")
            ' Hides the label on this early exit as well; otherwise it would stay on screen.
            ExcelBekle.Visible = False
            Exit Sub
        End If

        Form20.ShowDialog()

        ExcelBekle.Visible = False

    End Sub

    ''' <summary>
    ''' Middle-school counterpart of Button13, opening Form22.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click


        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple E-Okuldan Bilgi Alinamiyor.", 0, "Internet Baglantisi Yok")
            Exit Sub
        End If

        Me.Eokul_BilgiTableAdapter.Fill(Me.AsistanDataSet.Eokul_Bilgi)
        Dim Kadi As String = Trim(Eokul_BilgiDataGridView.Rows(0).Cells(0).Value)
        Dim Sifre As String = SifreCoz(Trim(Eokul_BilgiDataGridView.Rows(0).Cells(1).Value))

        If Kadi = "yok" Or Sifre = "yok" Then
            MsgBox("          Programa E-Okul Yoneticisine (Mudur veya Mudur Yrd.) Ait Kullanici Adi veya Sifresi Girilmemis. Lutfen Yukaridaki (E-Okul Kullanici Bilgileri) Bolumune Girip, Kurumunuzun Mudur veya Mudur Yardimcisina Ait E-Okul Bilgilerini Kaydediniz.", 0, "Bilgi Bulunamadi")
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Form22.Kadi = Kadi
        Form22.Sifre = Sifre
        Form22.ShowDialog()

        ExcelBekle.Visible = False


    End Sub

    ''' <summary>
    ''' Middle-school counterpart of Button2, opening Form23.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        If My.Computer.Network.IsAvailable = False Then
            MsgBox("          Bilgisayarinizda Internet Baglantisi Yok. Bu Sebeple E-Okuldan Bilgi Alinamiyor.", 0, "Internet Baglantisi Yok")
            Exit Sub
        End If

        Me.Eokul_BilgiTableAdapter.Fill(Me.AsistanDataSet.Eokul_Bilgi)
        Dim Kadi As String = Trim(Eokul_BilgiDataGridView.Rows(0).Cells(0).Value)
        Dim Sifre As String = SifreCoz(Trim(Eokul_BilgiDataGridView.Rows(0).Cells(1).Value))

        If Kadi = "yok" Or Sifre = "yok" Then
            MsgBox("          Programa E-Okul Yoneticisine (Mudur veya Mudur Yrd.) Ait Kullanici Adi veya Sifresi Girilmemis. Lutfen Yukaridaki (E-Okul Kullanici Bilgileri) Bolumune Girip, Kurumunuzun Mudur veya Mudur Yardimcisina Ait E-Okul Bilgilerini Kaydediniz.", 0, "Bilgi Bulunamadi")
            Exit Sub
        End If

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Form23.Kadi = Kadi
        Form23.Sifre = Sifre
        Form23.ShowDialog()

        ExcelBekle.Visible = False

    End Sub

    ''' <summary>
    ''' Middle-school counterpart of Button1, opening Form24 after the same empty-table check.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)

        If TABLO_DERSDataGridView.Rows.Count = 0 Then
            MsgBox("          Kasif Veritabaninizda Kayitli Hicbir Ders Adi Bulunamadi.", 0, "Ders Adi Bulunamadi")
            ExcelBekle.Visible = False
            Exit Sub
        End If

        Form24.ShowDialog()

        ExcelBekle.Visible = False

    End Sub
End Class
