' Stand-in for Excel's automation object: a Range (cells, whole columns or whole rows) with its
' Font and Borders, written from the calls the forms make on them. Backed by ClosedXML.
Imports ClosedXML.Excel

Public Class Range

    Private ReadOnly Uygulama As Application
    Friend ReadOnly Alan As IXLRange

    Friend Sub New(Uygulama As Application, Alan As IXLRange)
        Me.Uygulama = Uygulama
        Me.Alan = Alan
    End Sub

    ''' <summary>The first cell's value; an empty cell gives Nothing, as Excel gives Empty.
    ''' Setting fills every cell of the range.</summary>
    Public Property Value As Object
        Get
            Dim Hucre As IXLCell = Alan.FirstCell()
            If Hucre.IsEmpty() Then Return Nothing
            Return Hucre.Value
        End Get
        Set(value As Object)
            Alan.Value = value
        End Set
    End Property

    Public Sub [Select]()
        Uygulama.Secim = Me
    End Sub

    Public Sub Copy()
        Uygulama.Pano = Me
    End Sub

    Public Sub Merge()
        Alan.Merge()
    End Sub

    Public Sub Clear()
        Alan.Clear(XLClearOptions.All)
    End Sub

    ''' <summary>Deletes the whole columns of the range; those to the right move left.</summary>
    Public Sub Delete()
        Alan.Worksheet.Columns(Alan.FirstColumn().ColumnNumber(), Alan.LastColumn().ColumnNumber()).Delete()
    End Sub

    ''' <summary>Fits the columns to their contents for whole columns, else the rows.</summary>
    Public Sub AutoFit()
        If Alan.RangeAddress.LastAddress.RowNumber = XLHelper.MaxRowNumber Then
            Alan.Worksheet.Columns(Alan.FirstColumn().ColumnNumber(), Alan.LastColumn().ColumnNumber()).AdjustToContents()
        Else
            Alan.Worksheet.Rows(Alan.FirstRow().RowNumber(), Alan.LastRow().RowNumber()).AdjustToContents()
        End If
    End Sub

    ''' <summary>Only 3 (centre) is used by the callers.</summary>
    Public WriteOnly Property HorizontalAlignment As Integer
        Set(value As Integer)
            If value = 3 Then Alan.Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Center
        End Set
    End Property

    ''' <summary>Only 3 (centre) is used by the callers.</summary>
    Public WriteOnly Property VerticalAlignment As Integer
        Set(value As Integer)
            If value = 3 Then Alan.Style.Alignment.Vertical = XLAlignmentVerticalValues.Center
        End Set
    End Property

    Public WriteOnly Property WrapText As Boolean
        Set(value As Boolean)
            Alan.Style.Alignment.WrapText = value
        End Set
    End Property

    ''' <summary>In points.</summary>
    Public WriteOnly Property RowHeight As Double
        Set(value As Double)
            Alan.Worksheet.Rows(Alan.FirstRow().RowNumber(), Alan.LastRow().RowNumber()).Height = value
        End Set
    End Property

    ''' <summary>In characters of the standard font.</summary>
    Public WriteOnly Property ColumnWidth As Double
        Set(value As Double)
            Alan.Worksheet.Columns(Alan.FirstColumn().ColumnNumber(), Alan.LastColumn().ColumnNumber()).Width = value
        End Set
    End Property

    ''' <summary>-4135 (xlPageBreakManual) puts a page break above the first row.</summary>
    Public WriteOnly Property PageBreak As Integer
        Set(value As Integer)
            If value = -4135 Then Alan.Worksheet.PageSetup.AddHorizontalPageBreak(Alan.FirstRow().RowNumber() - 1)
        End Set
    End Property

    Public ReadOnly Property Font As Font
        Get
            Return New Font(Alan)
        End Get
    End Property

    Public ReadOnly Property Borders As Borders
        Get
            Return New Borders(Alan)
        End Get
    End Property

End Class

Public Class Font

    Private ReadOnly Alan As IXLRange

    Friend Sub New(Alan As IXLRange)
        Me.Alan = Alan
    End Sub

    Public WriteOnly Property Size As Double
        Set(value As Double)
            Alan.Style.Font.FontSize = value
        End Set
    End Property

    ''' <summary>An OLE colour number (&amp;HBBGGRR).</summary>
    Public WriteOnly Property Color As Integer
        Set(value As Integer)
            Alan.Style.Font.FontColor = OleRengi(value)
        End Set
    End Property

    Friend Shared Function OleRengi(Ole As Integer) As XLColor
        Return XLColor.FromArgb(Ole And &HFF, (Ole >> 8) And &HFF, (Ole >> 16) And &HFF)
    End Function

End Class

''' <summary>Setting Color draws every edge and inner line of the range, thin, in that colour.</summary>
Public Class Borders

    Private ReadOnly Alan As IXLRange

    Friend Sub New(Alan As IXLRange)
        Me.Alan = Alan
    End Sub

    Public WriteOnly Property Color As Integer
        Set(value As Integer)
            Dim Kenar As IXLBorder = Alan.Style.Border
            Kenar.OutsideBorder = XLBorderStyleValues.Thin
            Kenar.InsideBorder = XLBorderStyleValues.Thin
            Kenar.OutsideBorderColor = Font.OleRengi(value)
            Kenar.InsideBorderColor = Font.OleRengi(value)
        End Set
    End Property

End Class
