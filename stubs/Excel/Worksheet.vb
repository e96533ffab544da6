' Stand-in for Excel's automation object: a Worksheet and its PageSetup, written from the calls
' the forms make on them (PageSetup, Columns, Rows, Paste). Backed by ClosedXML.
Imports ClosedXML.Excel

Public Class Worksheet

    Private ReadOnly Uygulama As Application
    Friend ReadOnly Sayfa As IXLWorksheet

    Friend Sub New(Uygulama As Application, Sayfa As IXLWorksheet)
        Me.Uygulama = Uygulama
        Me.Sayfa = Sayfa
    End Sub

    Public ReadOnly Property PageSetup As PageSetup
        Get
            Return New PageSetup(Sayfa.PageSetup)
        End Get
    End Property

    ''' <summary>Columns(17) or Columns("B"): the whole column.</summary>
    Public ReadOnly Property Columns(Index As Object) As Range
        Get
            Dim Harf As String = If(TypeOf Index Is String, CStr(Index), XLHelper.GetColumnLetterFromNumber(CInt(Index)))
            Return New Range(Uygulama, Sayfa.Range(Harf & ":" & Harf))
        End Get
    End Property

    ''' <summary>Rows(5) or Rows("2:9"): the whole rows.</summary>
    Public ReadOnly Property Rows(Index As Object) As Range
        Get
            Dim Adres As String = If(TypeOf Index Is String, CStr(Index), Index & ":" & Index)
            Return New Range(Uygulama, Sayfa.Range(Adres))
        End Get
    End Property

    ''' <summary>Pastes what Copy put on the clipboard into the selection.</summary>
    Public Sub Paste()
        Uygulama.Pano.Alan.CopyTo(Uygulama.Secim.Alan.FirstCell())
    End Sub

End Class

''' <summary>Margins in points, Orientation 1 portrait / 2 landscape, Zoom = False with
''' FitToPagesWide/Tall (False there means no limit).</summary>
Public Class PageSetup

    Private ReadOnly Ayar As IXLPageSetup

    Friend Sub New(Ayar As IXLPageSetup)
        Me.Ayar = Ayar
    End Sub

    Public WriteOnly Property TopMargin As Double
        Set(value As Double)
            Ayar.Margins.Top = value / 72
        End Set
    End Property

    Public WriteOnly Property BottomMargin As Double
        Set(value As Double)
            Ayar.Margins.Bottom = value / 72
        End Set
    End Property

    Public WriteOnly Property LeftMargin As Double
        Set(value As Double)
            Ayar.Margins.Left = value / 72
        End Set
    End Property

    Public WriteOnly Property RightMargin As Double
        Set(value As Double)
            Ayar.Margins.Right = value / 72
        End Set
    End Property

    Public WriteOnly Property Orientation As Integer
        Set(value As Integer)
            Ayar.PageOrientation = If(value = 2, XLPageOrientation.Landscape, XLPageOrientation.Portrait)
        End Set
    End Property

    ''' <summary>A number is the print scale; False leaves the scale to FitToPagesWide/Tall.</summary>
    Public WriteOnly Property Zoom As Object
        Set(value As Object)
            If Not TypeOf value Is Boolean Then Ayar.Scale = CInt(value)
        End Set
    End Property

    Public WriteOnly Property FitToPagesWide As Object
        Set(value As Object)
            Ayar.PagesWide = If(TypeOf value Is Boolean, 0, CInt(value))
        End Set
    End Property

    Public WriteOnly Property FitToPagesTall As Object
        Set(value As Object)
            Ayar.PagesTall = If(TypeOf value Is Boolean, 0, CInt(value))
        End Set
    End Property

End Class
