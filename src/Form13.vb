Imports System.Windows.Forms
Imports System.Drawing

''' <summary>
''' Builds the weekly duty rota as a new Excel workbook from three tables that Load fills into
''' hidden, data-bound grids, so Load must run before the button is used. The button handler checks
''' the teacher and duty-location grids first and stops with a message if either is empty. Otherwise
''' it writes one row per duty location and one column per weekday, filling each cell through
''' Nobetcileri_Bul. It then adds the duty rules, the chosen start date, the principal's name and a
''' title, and shows Excel. The wait label is shown while this runs and reports progress per
''' location.
''' </summary>
Public Class Form13
    Private Sub Form13_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The click handler reads rows from the grids bound to these tables, not from the tables
        ' themselves, so all three fills must finish here; ClearBeforeFill replaces any earlier
        ' rows.
        Me.KurumBilgiTableAdapter.Fill(Me.AsistanDataSet.KurumBilgi)
        Me.Nobet_yerleriTableAdapter.Fill(Me.AsistanDataSet.nobet_yerleri)
        Me.Ogretmen_bilgiTableAdapter.Fill(Me.AsistanDataSet.ogretmen_bilgi)
        ' The wait label sits over the date picker and button, so it stays hidden until generation
        ' starts.
        ExcelBekle.Visible = False
    End Sub
    ''' <summary>
    ''' Scans every teacher row and returns the names of teachers whose duty text contains the key
    ''' anywhere in it, joined by CR LF, or an empty string if none match. For example, a teacher
    ''' whose text is "Pazartesi (Kantin), Cuma (Bahce)" matches the key "Cuma (Bahce)".
    ''' </summary>
    Public Function Nobetcileri_Bul(ByVal Aranacak_Kelime As String) As String
        Dim i As Integer
        Nobetcileri_Bul = ""
        For i = 0 To Ogretmen_bilgiDataGridView.Rows.Count - 1
            ' Cell 2 is bound to nobet_dagilimi and cell 1 to ogretmen; IndexOf is case-sensitive,
            ' so the key's spelling must match the stored text exactly.
            If Trim(Convert.ToString(Ogretmen_bilgiDataGridView.Rows(i).Cells(2).Value)).IndexOf(Aranacak_Kelime) <> -1 Then
                If Nobetcileri_Bul = "" Then
                    Nobetcileri_Bul = Trim(Ogretmen_bilgiDataGridView.Rows(i).Cells(1).Value)
                Else
                    Nobetcileri_Bul = Nobetcileri_Bul & Chr(13) & Chr(10) & Trim(Ogretmen_bilgiDataGridView.Rows(i).Cells(1).Value)
                End If
            End If
        Next
    End Function
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        ' AllowUserToAddRows is False, so Rows.Count is exactly the number of loaded records, with
        ' no blank new-row line.
        If Ogretmen_bilgiDataGridView.Rows.Count = 0 Then
            MsgBox("          Veritabaninizda Hicbir Ogretmen Bulunamadi. Lutfen Once Ana Sayfadaki (Nobet, Rehberlik, Kulup Islemleri) Bolumune Girip, Kasif Programinizin Veritabaninda Bulunan Ogretmenlerinizi Programa Cekin ve Nobet Gun ve Yerlerini Belirleyin.", MsgBoxStyle.OkOnly, "Ogretmen Bulunamadi")
        ElseIf Nobet_yerleriDataGridView.Rows.Count = 0 Then
            MsgBox("          Programa Hicbir Nobet Yeri Eklememissiniz. Lutfen Once Ana Sayfadaki (Nobet, Rehberlik, Kulup Islemleri) Bolumune Girip, Kurumunuzda Bulunan Nobet Yerlerini Programa Kaydedin ve Ardindan Ogretmenlerinizin Nobet Yeri ve Gunlerini Yine Ayni Bolumden Belirleyin.", MsgBoxStyle.OkOnly, "Hicbir Nobet Yeri Bulunamadi")
        Else
            ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & _
                      Chr(13) & "Lutfen Bekleyiniz..." & Chr(13) & "% 0"
            ExcelBekle.Visible = True
            ExcelBekle.Refresh()
            Dim Nobetcileri As String
            Dim i As Integer
            Dim Mudur As String
            Dim Yeni_Nobet_Yeri As String
            Dim Yer_Sayisi As Integer
            Dim SonSatir As Integer
            Dim Satir As Integer
            ' Satir holds the current worksheet row; it starts at 3 because row 1 is the title and
            ' row 2 the weekday header.
            Satir = 3
            ' Cell 3 of the first KurumBilgi row is the Muduru column; at least one such row must
            ' exist, and its value is written under the date near the end.
            Mudur = Trim(KurumBilgiDataGridView.Rows(0).Cells(3).Value)
            Dim xlsay, xlKitap, xlSayfa As Object
            ' Late-bound COM automation, so Excel must be installed. Cells, Columns and Range
            ' called on the application act on the active sheet, which is the new workbook's first
            ' sheet.
            xlsay = CreateObject("Excel.Application")
            xlKitap = xlsay.Workbooks.Add
            xlSayfa = xlKitap.Worksheets(1)
            xlSayfa.PageSetup.TopMargin = 5
            xlSayfa.PageSetup.BottomMargin = 5
            xlSayfa.PageSetup.LeftMargin = 7
            xlSayfa.PageSetup.RightMargin = 5
            xlSayfa.PageSetup.Orientation = 1
            xlsay.Columns("A").columnwidth = 19
            xlsay.Columns("B").columnwidth = 15
            xlsay.Columns("C").columnwidth = 15
            xlsay.Columns("D").columnwidth = 15
            xlsay.Columns("E").columnwidth = 15
            xlsay.Columns("F").columnwidth = 15
            xlsay.Range(xlsay.Cells(1, 1), xlsay.Cells(1, 6)).Select()
            xlsay.Selection.Merge()
            xlsay.Selection.horizontalAlignment = 3
            xlsay.Cells(1, 1).Value = "H A F T A L I K   N Ö B E T   Ç İ Z E L G E S İ"
            xlsay.Cells(2, 1).Value = "NÖBET YERLERİ"
            xlsay.Cells(2, 2).Value = "Pazartesi"
            xlsay.Cells(2, 3).Value = "Salı"
            xlsay.Cells(2, 4).Value = "Çarşamba"
            xlsay.Cells(2, 5).Value = "Perşembe"
            xlsay.Cells(2, 6).Value = "Cuma"
            Yer_Sayisi = Nobet_yerleriDataGridView.Rows.Count
            For i = 0 To Yer_Sayisi - 1
                Yeni_Nobet_Yeri = Trim(Nobet_yerleriDataGridView.Rows(i).Cells(1).Value)
                xlsay.Cells(Satir, 1).Value = Yeni_Nobet_Yeri
                ' The lookup keys use unaccented day names such as "Sali" and "Carsamba", while
                ' the header uses Turkish letters. For a location "Bahce", the Tuesday key is
                ' "Sali (Bahce)".
                Nobetcileri = "Pazartesi (" & Yeni_Nobet_Yeri & ")"
                xlsay.Cells(Satir, 2).Value = Nobetcileri_Bul(Nobetcileri)
                Nobetcileri = "Sali (" & Yeni_Nobet_Yeri & ")"
                xlsay.Cells(Satir, 3).Value = Nobetcileri_Bul(Nobetcileri)
                Nobetcileri = "Carsamba (" & Yeni_Nobet_Yeri & ")"
                xlsay.Cells(Satir, 4).Value = Nobetcileri_Bul(Nobetcileri)
                Nobetcileri = "Persembe (" & Yeni_Nobet_Yeri & ")"
                xlsay.Cells(Satir, 5).Value = Nobetcileri_Bul(Nobetcileri)
                Nobetcileri = "Cuma (" & Yeni_Nobet_Yeri & ")"
                xlsay.Cells(Satir, 6).Value = Nobetcileri_Bul(Nobetcileri)

                Satir = Satir + 1
                ' With three locations, the label shows 33, then 66, then 100, because Int
                ' truncates 33.33 and 66.67.
                ExcelBekle.Text = "Isleminiz Gerceklestiriliyor." & _
                        Chr(13) & "Lutfen Bekleyiniz..." & Chr(13) & "% " & Int(100 * (i + 1) / Yer_Sayisi)
                ExcelBekle.Refresh()
            Next
            ' SonSatir is the last table row; with four locations Satir ends at 7, so SonSatir is 6.
            SonSatir = Satir - 1
            xlsay.Range(xlsay.Cells(2, 1), xlsay.Cells(SonSatir, 6)).Borders.Color = 0L
            xlsay.Range(xlsay.Cells(3, 1), xlsay.Cells(SonSatir, 6)).Select()
            xlsay.Selection.verticalAlignment = 3
            xlsay.Selection.WrapText = True
            xlsay.Selection.Font.Size = 10
            xlsay.Selection.rowheight = 30
            ' The rules occupy the nine rows from Satir to Satir+8, with rule 3 split across two
            ' rows.
            xlsay.Cells(Satir, 1).Value = "NÖBETÇİ ÖĞRETMENLERİN GÖREVLERİ"
            xlsay.Cells(Satir + 1, 1).Value = "1- Günlük vakit çizelgesini uygulamak."
            xlsay.Cells(Satir + 2, 1).Value = "2- Öğretmenlerin derslere zamanında girip girmediğini izlemek, öğretmeni gelmeyen sınıfları okul yönetimine bildirmek."
            xlsay.Cells(Satir + 3, 1).Value = "3- Isıtma, elektrik ve sıhhi tesislerin çalışıp çalışmadığının, okul içi temizliğin yapılıp yapılmadığının, okul bina ve tesislerinin yangından korunma"
            xlsay.Cells(Satir + 4, 1).Value = "önlemlerinin alınıp alınmadığının günlük kontrollerini yapmak, giderebildiği eksiklikleri gidermek ve gerekli olanları ilgililere duyurmak."
            xlsay.Cells(Satir + 5, 1).Value = "4- Bahçedeki, koridorlardaki ve sınıflardaki öğrencileri gözetlemek."
            xlsay.Cells(Satir + 6, 1).Value = "5- Beklenmedi olaylar karşısında gerekli tedbirleri almak ve bu durumu ilgililere bildirmek."
            xlsay.Cells(Satir + 7, 1).Value = "6- Nöbet süresince okulun eğitim, öğretim, disiplin gibi çeşitli işlerini izlemek ve bu hususlarda günlük tedbirleri almak."
            xlsay.Cells(Satir + 8, 1).Value = "7- Nöbet sonunda, okul nöbet defterine nöbet süresi içerisindeki önemli olayları ve aldığı tedbirleri belirten raporu yazmak."
            xlsay.Range(xlsay.Cells(Satir, 1), xlsay.Cells(Satir + 8, 1)).Font.Size = 8
            ' Adding 10 leaves one blank row after the last rule line. The date, the principal's
            ' name and the title then go in merged E:F cells on three consecutive rows.
            Satir = Satir + 10
            xlsay.Range(xlsay.Cells(Satir, 5), xlsay.Cells(Satir, 6)).Select()
            xlsay.Selection.Merge()
            xlsay.Selection.horizontalAlignment = 3
            xlsay.Cells(Satir, 5).Value = CDate(DateTimePicker1.Text)
            Satir = Satir + 1
            xlsay.Range(xlsay.Cells(Satir, 5), xlsay.Cells(Satir, 6)).Select()
            xlsay.Selection.Merge()
            xlsay.Selection.horizontalAlignment = 3
            xlsay.Cells(Satir, 5).Value = Mudur
            Satir = Satir + 1
            xlsay.Range(xlsay.Cells(Satir, 5), xlsay.Cells(Satir, 6)).Select()
            xlsay.Selection.Merge()
            xlsay.Selection.horizontalAlignment = 3
            xlsay.Cells(Satir, 5).Value = "Okul Müdürü"
            ' Autofit runs after the fixed row height of 30, so table rows are resized to fit
            ' their wrapped lists of names.
            xlsay.Rows("2:" & SonSatir).Autofit()
            xlsay.Range(xlsay.Cells(1, 1), xlsay.Cells(1, 1)).Select()
            ExcelBekle.Visible = False
            ' Excel is made visible only after everything is written, leaving the new, unsaved
            ' workbook open for the user.
            xlsay.Visible = True
            GC.Collect()
        End If
    End Sub
End Class
