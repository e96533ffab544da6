''' <summary>
''' Holds the Kadi and Sifre values that Form26 sets before opening it.
''' </summary>
Public Class Form21
    Public Kadi As String
    Public Sifre As String

End Class
