''' <summary>
''' Routines shared by the forms. Form33 imports this module; Form37 calls AdSoyadBul;
''' Form6 keeps the e-Okul password through SifreKoru; Form6, Form16 and Form2 read it through SifreCoz.
''' </summary>
Module Genel_Kodlar

    ''' <summary>
    ''' The first name(s) found by the last AdSoyadBul call.
    ''' </summary>
    Public BulunanAd As String = ""
    ''' <summary>
    ''' The surname found by the last AdSoyadBul call.
    ''' </summary>
    Public BulunanSoyad As String = ""

    ''' <summary>
    ''' Splits a full name into BulunanAd and BulunanSoyad: the last word is the surname and the
    ''' words before it are the first name(s). A single word is taken as the first name. A ":" tag
    ''' after the name (Form37 appends ":" and the id) is not part of the name.
    ''' </summary>
    Public Sub AdSoyadBul(ByVal AdSoyad As String)
        Dim bosluk As Integer
        If InStr(AdSoyad, ":") > 0 Then AdSoyad = Left(AdSoyad, InStr(AdSoyad, ":") - 1)
        AdSoyad = Trim(AdSoyad)
        bosluk = InStrRev(AdSoyad, " ")
        If bosluk = 0 Then
            BulunanAd = AdSoyad
            BulunanSoyad = ""
        Else
            BulunanAd = Trim(Left(AdSoyad, bosluk - 1))
            BulunanSoyad = Mid(AdSoyad, bosluk + 1)
        End If
    End Sub

    ''' <summary>
    ''' The e-Okul password as Form6 stores it in Eokul_Bilgi: encrypted for the current Windows user
    ''' (DPAPI), in Base64, so the database file alone does not give it away.
    ''' </summary>
    Public Function SifreKoru(ByVal Sifre As String) As String
        Return Convert.ToBase64String(Security.Cryptography.ProtectedData.Protect(Text.Encoding.UTF8.GetBytes(Sifre), Nothing, Security.Cryptography.DataProtectionScope.CurrentUser))
    End Function

    ''' <summary>
    ''' The password that SifreKoru stored. A value it did not store (the "yok" of a new database, or
    ''' a password saved in plain text before) comes back as it is.
    ''' </summary>
    Public Function SifreCoz(ByVal Kayit As String) As String
        Try
            Return Text.Encoding.UTF8.GetString(Security.Cryptography.ProtectedData.Unprotect(Convert.FromBase64String(Kayit), Nothing, Security.Cryptography.DataProtectionScope.CurrentUser))
        Catch ex As FormatException
            Return Kayit
        Catch ex As Security.Cryptography.CryptographicException
            Return Kayit
        End Try
    End Function

End Module
