''' <summary>
''' SQLite access shared by the typed datasets' table adapters: Jet / OLE DB does not exist under
''' Mono, so every .mdb the program copies or opens is a SQLite database under its old name.
''' Values always go in as positional ? parameters.
''' </summary>
Friend Module VeriTabani

    ''' <summary>
    ''' Opens a connection from a connection string of App.config. The program's own database
    ''' (Tampon\Asistan.MDB) is made from the schema shipped in the assembly when it is absent; any
    ''' other database must exist, as with Jet.
    ''' </summary>
    Function Baglan(ByVal baglantiCumlesi As String) As Global.Mono.Data.Sqlite.SqliteConnection
        Dim yol As String = DosyaYolu(baglantiCumlesi)
        Dim asistan As Boolean = baglantiCumlesi = My.Settings.AsistanConnectionString
        Dim yeni As Boolean = asistan AndAlso Not IO.File.Exists(yol)
        If yeni Then IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(yol))
        Dim baglanti As New Global.Mono.Data.Sqlite.SqliteConnection("Data Source=" & yol & If(asistan, "", ";FailIfMissing=True"))
        baglanti.Open()
        If yeni Then
            Using okuyucu As New IO.StreamReader(GetType(VeriTabani).Assembly.GetManifestResourceStream("ValbeZa.Asistan.sql"))
                Calistir(baglanti, okuyucu.ReadToEnd())
            End Using
        End If
        Return baglanti
    End Function

    ''' <summary>The file named by Data Source, with |DataDirectory| resolved as ADO.NET does.</summary>
    Function DosyaYolu(ByVal baglantiCumlesi As String) As String
        Dim parcalar As New Data.Common.DbConnectionStringBuilder()
        parcalar.ConnectionString = baglantiCumlesi
        Dim yol As String = CStr(parcalar("Data Source")).Replace("\", "/")
        Dim klasor As String = CStr(AppDomain.CurrentDomain.GetData("DataDirectory"))
        If String.IsNullOrEmpty(klasor) Then klasor = AppDomain.CurrentDomain.BaseDirectory
        Return IO.Path.GetFullPath(yol.Replace("|DataDirectory|", klasor.TrimEnd("/"c, "\"c) & "/"))
    End Function

    ''' <summary>Runs a statement with positional values; returns the number of rows it touched.</summary>
    Function Calistir(ByVal baglanti As Global.Mono.Data.Sqlite.SqliteConnection, ByVal sql As String, ByVal ParamArray degerler() As Object) As Integer
        Using komut As Global.Mono.Data.Sqlite.SqliteCommand = KomutYap(baglanti, sql, degerler)
            Return komut.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>Runs a query and returns the first column of its first row.</summary>
    Function Skaler(ByVal baglanti As Global.Mono.Data.Sqlite.SqliteConnection, ByVal sql As String, ByVal ParamArray degerler() As Object) As Object
        Using komut As Global.Mono.Data.Sqlite.SqliteCommand = KomutYap(baglanti, sql, degerler)
            Return komut.ExecuteScalar()
        End Using
    End Function

    ''' <summary>Fills a table from a query, clearing it first when asked; returns the rows read.</summary>
    Function Doldur(ByVal baglanti As Global.Mono.Data.Sqlite.SqliteConnection, ByVal tablo As DataTable, ByVal temizle As Boolean, ByVal sql As String, ByVal ParamArray degerler() As Object) As Integer
        If temizle Then tablo.Clear()
        Using adaptor As New Global.Mono.Data.Sqlite.SqliteDataAdapter(KomutYap(baglanti, sql, degerler))
            Return adaptor.Fill(tablo)
        End Using
    End Function

    ''' <summary>
    ''' Counts the names of a one-column query equal to ad, ignoring case in every letter as Access's = did. The names
    ''' are Turkish, so they are compared in Turkish capitals (I/ı and İ/i are case pairs); SQLite's NOCASE folds A-Z only.
    ''' </summary>
    Function AyniAdSay(ByVal baglanti As Global.Mono.Data.Sqlite.SqliteConnection, ByVal sql As String, ByVal ad As String) As Integer
        Dim turkce As Globalization.CultureInfo = Globalization.CultureInfo.GetCultureInfo("tr-TR")
        Dim tablo As New DataTable()
        Doldur(baglanti, tablo, False, sql)
        Return tablo.Rows.Cast(Of DataRow)().Count(Function(satir) satir(0).ToString().ToUpper(turkce) = ad.ToUpper(turkce))
    End Function

    Private Function KomutYap(ByVal baglanti As Global.Mono.Data.Sqlite.SqliteConnection, ByVal sql As String, ByVal degerler() As Object) As Global.Mono.Data.Sqlite.SqliteCommand
        Dim komut As New Global.Mono.Data.Sqlite.SqliteCommand(sql, baglanti)
        For Each deger As Object In degerler
            komut.Parameters.Add(New Global.Mono.Data.Sqlite.SqliteParameter With {.Value = If(deger, DBNull.Value)})
        Next
        Return komut
    End Function
End Module
