''' <summary>
''' The timetable database on SQLite: the forms that fill peryodDataSet's tables fill them from a peryod.mdb
''' made from the sample of stubs/kasif.
''' </summary>
Public Class PeryodTestleri

    <Fact>
    Public Sub Formlar_peryod_tablolarini_ornek_veritabanindan_doldurur()
        Dim klasor As String = YeniKlasor()
        Dim kaynak As String = PeryodYap(IO.Path.Combine(klasor, "Kasif", "peryod.mdb"))
        Using mesajlar As New Mesajlar()
            ' Form5 and Form8 copy the chosen database to Tampon\ and Kurtarma\ and fill from the copy.
            Dim mail As New ValbeZa.Form5()
            mail.Show()
            mail.TextBox2.Text = kaynak
            Tikla(mail, "Button5_Click")
            Assert.Equal(5, mail.PeryodDataSet.TABLO_OGRETMEN.Rows.Count)
            Assert.Equal(5, mail.DataGridView1.Rows.Count)
            mail.Close()
            Dim sinif As New ValbeZa.Form8()
            sinif.VeriTabaniYolu = kaynak
            sinif.Show()
            Tikla(sinif, "Button1_Click")
            Assert.Equal({"9-A", "9-B", "10-A"}, sinif.ComboBox1.Items.Cast(Of String)())
            sinif.Close()
            ' Form11, Form12 and Form37 fill from Tampon\peryod.mdb when they load.
            Dim mektup As New ValbeZa.Form11()
            mektup.Show()
            Assert.Equal({6, 64}, {mektup.PeryodDataSet.TABLO_DERS.Rows.Count, mektup.PeryodDataSet.TABLO_SAAT.Rows.Count})
            mektup.Close()
            Dim program As New ValbeZa.Form12()
            program.Show()
            Assert.Equal({6, 64}, {program.PeryodDataSet.TABLO_DERS.Rows.Count, program.PeryodDataSet.TABLO_SAAT.Rows.Count})
            program.Close()
            Dim disa As New ValbeZa.Form37()
            disa.Show()
            Dim tablolar = disa.PeryodDataSet
            Assert.Equal({Sayi(kaynak, "TABLO_SOD"), Sayi(kaynak, "TABLO_ATAMA"), 64, 3, 5, 6},
                         {tablolar.TABLO_SOD.Rows.Count, tablolar.TABLO_ATAMA.Rows.Count, tablolar.TABLO_SAAT.Rows.Count, tablolar.TABLO_SINIF.Rows.Count, tablolar.TABLO_OGRETMEN.Rows.Count, tablolar.TABLO_DERS.Rows.Count})
            disa.Close()
            ' Form16 fills TABLO_DERS before it opens the lesson matching screen (closed here as it appears).
            Dim ayarlar As New ValbeZa.Form16()
            ayarlar.Show()
            Using zamanlayici As New Timer With {.Interval = 50}
                AddHandler zamanlayici.Tick, Sub()
                                                 For Each eslestirme As Form In Application.OpenForms.OfType(Of ValbeZa.Form20)().Where(Function(f) f.Visible).ToList()
                                                     eslestirme.Close()
                                                 Next
                                             End Sub
                zamanlayici.Start()
                Tikla(ayarlar, "Button1_Click")
            End Using
            Assert.Equal(6, ayarlar.PeryodDataSet.TABLO_DERS.Rows.Count)
            ayarlar.Close()
            Assert.DoesNotContain("Hata", mesajlar.Hepsi)
        End Using
    End Sub

    Private Function Sayi(ByVal yol As String, ByVal tablo As String) As Integer
        Return CInt(Sorgu(yol, "SELECT COUNT(*) FROM " & tablo).Rows(0)(0))
    End Function
End Class
