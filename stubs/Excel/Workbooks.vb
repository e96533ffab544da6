' Stand-in for Excel's automation object: the Workbooks collection and a Workbook, written from
' the calls the forms make on them (Open, Add, Close; Worksheets(n), SaveAs, Close). Backed by
' ClosedXML.
Imports System.IO
Imports ClosedXML.Excel

Public Class Workbooks

    Private ReadOnly Uygulama As Application
    Friend ReadOnly Liste As New List(Of Workbook)

    Friend Sub New(Uygulama As Application)
        Me.Uygulama = Uygulama
    End Sub

    Public Function Open(Filename As String) As Workbook
        Dim Kitap As New Workbook(Uygulama, New XLWorkbook(Filename))
        Liste.Add(Kitap)
        Return Kitap
    End Function

    ''' <summary>A new workbook with one empty sheet, as Excel makes it.</summary>
    Public Function Add() As Workbook
        Dim Yeni As New XLWorkbook()
        Yeni.AddWorksheet("Sayfa1")
        Dim Kitap As New Workbook(Uygulama, Yeni)
        Liste.Add(Kitap)
        Return Kitap
    End Function

    ''' <summary>Closes every workbook without saving.</summary>
    Public Sub Close()
        For Each Kitap As Workbook In Liste
            Kitap.Kitap.Dispose()
        Next
        Liste.Clear()
    End Sub

End Class

Public Class Workbook

    Private ReadOnly Uygulama As Application
    Friend ReadOnly Kitap As XLWorkbook

    Friend Sub New(Uygulama As Application, Kitap As XLWorkbook)
        Me.Uygulama = Uygulama
        Me.Kitap = Kitap
    End Sub

    Public ReadOnly Property Worksheets(Index As Integer) As Worksheet
        Get
            Return New Worksheet(Uygulama, Kitap.Worksheet(Index))
        End Get
    End Property

    Friend ReadOnly Property ActiveSheet As Worksheet
        Get
            Return New Worksheet(Uygulama, If(Kitap.Worksheets.FirstOrDefault(Function(s) s.TabActive), Kitap.Worksheet(1)))
        End Get
    End Property

    ''' <summary>Closes this workbook; the forms close it unsaved (SaveChanges False) only.</summary>
    Public Sub Close(SaveChanges As Boolean)
        Uygulama.Workbooks.Liste.Remove(Me)
        Kitap.Dispose()
    End Sub

    ''' <summary>Saves in Excel's default format (.xlsx content), whatever the name ends with.</summary>
    Public Sub SaveAs(Filename As String)
        Yaz(Filename)
    End Sub

    ''' <summary>ClosedXML reads the stream it last saved to again at the next save, so it stays open.</summary>
    Friend Sub Yaz(Yol As String)
        Dim Bellek As New MemoryStream()
        Kitap.SaveAs(Bellek)
        File.WriteAllBytes(Yol, Bellek.ToArray())
    End Sub

End Class
