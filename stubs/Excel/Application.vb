' Stand-in for Excel's automation object (Excel.Application), written from the calls the forms
' make on it through CreateObject and late binding. It holds only those members and does the
' work on .xlsx files with ClosedXML. Showing the workbooks (Visible = True) writes each open
' workbook to an .xlsx file in the temp folder and prints its path.
Imports System.IO
Imports System.Runtime.InteropServices
Imports ClosedXML.Excel

<ComVisible(True), ProgId("Excel.Application")>
Public Class Application

    Private Shared ReadOnly Gosterilenler As New List(Of String)

    ''' <summary>The files written each time workbooks were shown, oldest first.</summary>
    Public Shared ReadOnly Property ShownFiles As IReadOnlyList(Of String)
        Get
            Return Gosterilenler
        End Get
    End Property

    Public ReadOnly Property Workbooks As New Workbooks(Me)

    ''' <summary>Excel asks before closing an unsaved workbook unless this is False; the stand-in never asks.</summary>
    Public Property DisplayAlerts As Boolean = True

    Friend Secim As Range
    Friend Pano As Range

    Public WriteOnly Property Visible As Boolean
        Set(value As Boolean)
            If Not value Then Return
            For Each Kitap As Workbook In Workbooks.Liste
                Dim Yol As String = Path.Combine(Path.GetTempPath(), "Excel-" & Guid.NewGuid().ToString("N").Substring(0, 8) & ".xlsx")
                Kitap.Yaz(Yol)
                Gosterilenler.Add(Yol)
                Console.WriteLine(Yol)
            Next
        End Set
    End Property

    Public ReadOnly Property ActiveWorkbook As Workbook
        Get
            Return Workbooks.Liste.LastOrDefault()
        End Get
    End Property

    Private ReadOnly Property ActiveSheet As Worksheet
        Get
            Return ActiveWorkbook.ActiveSheet
        End Get
    End Property

    Public ReadOnly Property Cells(RowIndex As Integer, ColumnIndex As Integer) As Range
        Get
            Return New Range(Me, ActiveSheet.Sayfa.Cell(RowIndex, ColumnIndex).AsRange())
        End Get
    End Property

    ''' <summary>Range("A1:B2") by address, or Range(Cells(..), Cells(..)) by two corners.</summary>
    Public ReadOnly Property Range(Cell1 As Object, Optional Cell2 As Object = Nothing) As Range
        Get
            If Cell2 Is Nothing Then Return New Range(Me, ActiveSheet.Sayfa.Range(CStr(Cell1)))
            Return New Range(Me, ActiveSheet.Sayfa.Range(CType(Cell1, Range).Alan.FirstCell(), CType(Cell2, Range).Alan.LastCell()))
        End Get
    End Property

    Public ReadOnly Property Columns(Index As Object) As Range
        Get
            Return ActiveSheet.Columns(Index)
        End Get
    End Property

    Public ReadOnly Property Rows(Index As Object) As Range
        Get
            Return ActiveSheet.Rows(Index)
        End Get
    End Property

    Public ReadOnly Property Selection As Range
        Get
            Return Secim
        End Get
    End Property

    Public Sub Quit()
        Workbooks.Close()
    End Sub

End Class
