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

    ''' <summary>The program's own database in the test folder.</summary>
    Public Function Asistan(ByVal klasor As String) As String
        Return IO.Path.Combine(klasor, "Tampon", "Asistan.MDB")
    End Function

    ''' <summary>The rows of a query on a SQLite file, each as its values joined by "|".</summary>
    Public Function Satirlar(ByVal yol As String, ByVal sql As String) As String()
        Return Sorgu(yol, sql).Rows.Cast(Of DataRow)().Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    ''' <summary>Writes a one-sheet workbook filled by doldur.</summary>
    Public Function KitapYap(ByVal yol As String, ByVal doldur As Action(Of ClosedXML.Excel.IXLWorksheet)) As String
        Using kitap As New ClosedXML.Excel.XLWorkbook()
            doldur(kitap.AddWorksheet("Sayfa1"))
            kitap.SaveAs(yol)
        End Using
        Return yol
    End Function

    ''' <summary>The menu as the start makes it (Form2 with the computer code and the licence page set), shown.</summary>
    Public Function MenuAc() As ValbeZa.Form2
        Dim uygulama As New ValbeZa.My.MyApplication()
        GetType(ValbeZa.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(uygulama, Nothing)
        Dim menu As ValbeZa.Form2 = GetType(ValbeZa.My.MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(uygulama)
        menu.Show()
        Return menu
    End Function

    ''' <summary>
    ''' Starts the menu as the program does, clicks the given handler of it (T.ShowDialog), runs the steps on the T (see Ac),
    ''' checks that the menu takes input again once the T is gone, and closes the menu.
    ''' </summary>
    Public Sub MenudenAc(Of T As Form)(ByVal isleyici As String, ByVal adimlar As Action(Of T))
        Dim menu As ValbeZa.Form2 = MenuAc()
        Ac(Of T)(Sub() Tikla(menu, isleyici), adimlar)
        Assert.True(menu.Enabled)
        menu.Close()
    End Sub

    ''' <summary>
    ''' Runs acan, which shows a T modally; once the T is shown, a timer runs the steps (if any) on it, then closes and
    ''' disposes it unless the steps did (so the next opening gets a fresh default instance). Returns its title (Nothing
    ''' if none opened); a failure inside the steps is thrown again afterwards.
    ''' </summary>
    Public Function Ac(Of T As Form)(ByVal acan As Action, Optional ByVal adimlar As Action(Of T) = Nothing) As String
        Dim baslik As String = Nothing
        Dim hata As Exception = Nothing
        Dim zamanlayici As New Timer With {.Interval = 50}
        AddHandler zamanlayici.Tick, Sub()
                                         Dim pencere As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                                         If pencere Is Nothing Then Exit Sub
                                         zamanlayici.Stop()
                                         baslik = pencere.Text
                                         Try
                                             If adimlar IsNot Nothing Then adimlar(pencere)
                                         Catch ex As Exception
                                             hata = ex
                                         End Try
                                         If Not pencere.IsDisposed Then
                                             pencere.Close()
                                             pencere.Dispose()
                                         End If
                                     End Sub
        zamanlayici.Start()
        acan()
        zamanlayici.Dispose()
        If hata IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(hata).Throw()
        Return baslik
    End Function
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
