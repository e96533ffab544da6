' Starts the program as its startup does, by invoking the application's OnCreateMainForm and
' reading MainForm through reflection. It then shows the menu and clicks its first gate. The test
' checks that the settings row is loaded into the menu from a Tampon\Asistan.MDB in the test
' folder.
Imports System.Reflection

Public Class BaslangicTestleri

    <Fact>
    Public Sub Baslangic_menuyu_acar_ve_ayarlar_satirini_veritabanindan_yukler()
        Dim klasor As String = YeniKlasor()
        Dim uygulama As New ValbeZa.My.MyApplication()
        ' Reflection is needed because OnCreateMainForm and MainForm are non-public instance
        ' members of MyApplication.
        GetType(ValbeZa.My.MyApplication).GetMethod("OnCreateMainForm", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(uygulama, Nothing)
        Dim menu As ValbeZa.Form2 = GetType(ValbeZa.My.MyApplication).GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(uygulama)
        menu.Show()
        Assert.False(String.IsNullOrEmpty(menu.HardDiskNo))
        Assert.Contains("localhost", menu.Sayfa_Adresi)
        Using mesajlar As New Mesajlar()
            ' The first gate fills the settings row, then stops: no timetable database path is stored yet.
            Tikla(menu, "Label8_Click")
            Assert.Contains("Sectiginiz Kasif Veritabani", mesajlar.Hepsi)
        End Using
        Assert.True(IO.File.Exists(IO.Path.Combine(klasor, "Tampon", "Asistan.MDB")))
        ' The grid's new-row placeholder is left out of the count, so exactly one stored settings
        ' row must be shown.
        Assert.Equal(1, menu.KurumBilgiDataGridView.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        menu.Close()
    End Sub
End Class
