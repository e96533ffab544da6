''' <summary>
''' Routines shared by the forms. Form33 imports this module; Form37 calls AdSoyadBul.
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

End Module
