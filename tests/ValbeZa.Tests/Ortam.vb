' Test helpers: each test works in a fresh folder (the program keeps Tampon\, Guncel\ and Kurtarma\ in the current
' directory and its connection strings name |DataDirectory|), and message boxes are answered and recorded.
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module Ortam

    ''' <summary>The sample input of stubs/kasif, copied beside the tests.</summary>
    Public ReadOnly Property Ornek(ByVal dosya As String) As String
        Get
            Return IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "kasif", dosya)
        End Get
    End Property

    ''' <summary>Makes a fresh working folder and points the current directory and |DataDirectory| at it.</summary>
    Public Function YeniKlasor() As String
        Dim klasor As String = IO.Path.Combine(IO.Path.GetTempPath(), "valbeza-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(klasor)
        IO.Directory.SetCurrentDirectory(klasor)
        AppDomain.CurrentDomain.SetData("DataDirectory", klasor)
        Return klasor
    End Function

    ''' <summary>Makes a timetable database (SQLite, under its old name) from the sample's SQL.</summary>
    Public Function PeryodYap(ByVal yol As String) As String
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(yol))
        Using baglanti As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & yol)
            baglanti.Open()
            Using komut As New Mono.Data.Sqlite.SqliteCommand(IO.File.ReadAllText(Ornek("peryod.sql")), baglanti)
                komut.ExecuteNonQuery()
            End Using
        End Using
        Return yol
    End Function

    ''' <summary>Runs a query on a SQLite file and returns its rows.</summary>
    Public Function Sorgu(ByVal yol As String, ByVal sql As String) As DataTable
        Dim tablo As New DataTable()
        Using adaptor As New Mono.Data.Sqlite.SqliteDataAdapter(sql, "Data Source=" & yol)
            adaptor.Fill(tablo)
        End Using
        Return tablo
    End Function

    ''' <summary>Calls a form's event handler by name, as a click on its control would.</summary>
    Public Sub Tikla(ByVal form As Object, ByVal isleyici As String)
        form.GetType().GetMethod(isleyici, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(form, New Object() {form, EventArgs.Empty})
    End Sub
End Module

''' <summary>
''' Answers every message box that opens while it lives (with Yes, OK or the given answer) and records its text.
''' </summary>
Public Class Mesajlar
    Implements IDisposable

    Public ReadOnly Metinler As New List(Of String)
    Private ReadOnly cevap As DialogResult
    Private ReadOnly zamanlayici As New Timer With {.Interval = 50}

    Public Sub New(Optional ByVal cevap As DialogResult = DialogResult.Yes)
        Me.cevap = cevap
        AddHandler zamanlayici.Tick, AddressOf Yokla
        zamanlayici.Start()
    End Sub

    Private Sub Yokla(ByVal sender As Object, ByVal e As EventArgs)
        For Each kutu As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If kutu.GetType().Name = "MessageBoxForm" AndAlso kutu.Visible Then
                Metinler.Add(CStr(kutu.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(kutu)))
                Dim dugmeler As MessageBoxButtons = kutu.GetType().GetField("msgbox_buttons", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(kutu)
                kutu.DialogResult = If(dugmeler = MessageBoxButtons.OK, DialogResult.OK, cevap)
            End If
        Next
    End Sub

    ''' <summary>All recorded texts in one string, for Assert.Contains.</summary>
    Public ReadOnly Property Hepsi As String
        Get
            Return String.Join(" | ", Metinler)
        End Get
    End Property

    Public Sub Dispose() Implements IDisposable.Dispose
        zamanlayici.Dispose()
    End Sub
End Class
