Partial Public Class Form37
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Colour strings in "#RRGGBB" hex form. Load writes indices 0 through 50 without resizing, so
    ''' the array is declared with 51 slots.
    ''' </summary>
    Public Renkler(50) As String
    ''' <summary>
    ''' Period start times in the order they appear in the period grid, filled from index 0. After
    ''' Load, only slots 0 to Ders_Miktari hold collected values.
    ''' </summary>
    Public Baslangic_Saatleri(31) As String
    ''' <summary>
    ''' Period end times, filled in step with Baslangic_Saatleri. Load compares the two counts so
    ''' that start n and end n describe the same period.
    ''' </summary>
    Public Bitis_Saatleri(31) As String
    ''' <summary>
    ''' Index of the last collected start time, which is the start count minus one. It stays at -1
    ''' when the period grid has no rows.
    ''' </summary>
    Public Ders_Miktari As Integer
    ''' <summary>
    ''' Largest period number any card row will receive, taken over all assignment rows as Cells(3)
    ''' + Cells(5) - 1. The card loop emits periods Cells(5) up to that same value.
    ''' </summary>
    Public KAC_SAAT_VAR As Integer
    ''' <summary>
    ''' True when any assignment row has a day number above 5. It selects the seven-character day
    ''' mask over the five-character one for every card.
    ''' </summary>
    Public HAFTASONU_VARMI As Boolean

    Friend WithEvents TABLO_ATAMATableAdapter As ValbeZa.peryodDataSetTableAdapters.TABLO_ATAMATableAdapter
    Friend WithEvents TABLO_ATAMADataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ExcelBekle As System.Windows.Forms.Label
    Friend WithEvents PeryodDataSet1 As ValbeZa.peryodDataSet1
    Friend WithEvents TABLO_SODTableAdapter1 As ValbeZa.peryodDataSet1TableAdapters.TABLO_SODTableAdapter
    Friend WithEvents TABLO_ATAMATableAdapter1 As ValbeZa.peryodDataSet1TableAdapters.TABLO_ATAMATableAdapter
    Friend WithEvents TABLO_SODDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TABLO_ATAMADataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TABLO_SAATTableAdapter1 As ValbeZa.peryodDataSet1TableAdapters.TABLO_SAATTableAdapter
    Friend WithEvents TABLO_DERSTableAdapter1 As ValbeZa.peryodDataSet1TableAdapters.TABLO_DERSTableAdapter
    Friend WithEvents TABLO_SAATDataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TABLO_OGRETMENTableAdapter1 As ValbeZa.peryodDataSet1TableAdapters.TABLO_OGRETMENTableAdapter
    Friend WithEvents TABLO_SINIFTableAdapter1 As ValbeZa.peryodDataSet1TableAdapters.TABLO_SINIFTableAdapter
    ''' <summary>
    ''' Its Text picks the source. "Y" reads the first dataset and anything else reads the second,
    ''' but lesson and card rows are built only for "Y" or "E".
    ''' </summary>
    Friend WithEvents verbak As System.Windows.Forms.Label

    ''' <summary>
    ''' Runs three passes in a fixed order. It collects and pairs period times, then scans
    ''' assignments for weekend days and the last period, then joins teacher rows to assignments to
    ''' fill lessons_dgv and card_dgv. The third pass depends on HAFTASONU_VARMI from the second.
    ''' </summary>
    Private Sub Form37_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If verbak.Text = "Y" Then
            Me.TABLO_SODTableAdapter.Fill(Me.PeryodDataSet.TABLO_SOD)
            Me.TABLO_ATAMATableAdapter.Fill(Me.PeryodDataSet.TABLO_ATAMA)
            Me.TABLO_SAATTableAdapter.Fill(Me.PeryodDataSet.TABLO_SAAT)
            Me.TABLO_SINIFTableAdapter.Fill(Me.PeryodDataSet.TABLO_SINIF)
            Me.TABLO_OGRETMENTableAdapter.Fill(Me.PeryodDataSet.TABLO_OGRETMEN)
            Me.TABLO_DERSTableAdapter.Fill(Me.PeryodDataSet.TABLO_DERS)
        Else
            Me.TABLO_SODTableAdapter1.Fill(Me.PeryodDataSet1.TABLO_SOD)
            Me.TABLO_ATAMATableAdapter1.Fill(Me.PeryodDataSet1.TABLO_ATAMA)
            Me.TABLO_SAATTableAdapter1.Fill(Me.PeryodDataSet1.TABLO_SAAT)
            Me.TABLO_SINIFTableAdapter1.Fill(Me.PeryodDataSet1.TABLO_SINIF)
            Me.TABLO_OGRETMENTableAdapter1.Fill(Me.PeryodDataSet1.TABLO_OGRETMEN)
            Me.TABLO_DERSTableAdapter1.Fill(Me.PeryodDataSet1.TABLO_DERS)
        End If


        '50 Anlık bir renk tablosu veries yapacağız
        Renkler(0) = "#FF0000"                                 '(Kırmızı)
        Renkler(1) = "#00FF00"                                 '(Yeşil)
        Renkler(2) = "#0000FF"                                 '(mavi)
        Renkler(3) = "#FFCCFF"                                 '(ROSE)
        Renkler(4) = "#FFFF66"                                 '(sarı)
        Renkler(5) = "#FF6666"                                 '(Kırmızı)
        Renkler(6) = "#FFCC66"
        Renkler(7) = "#009999"
        Renkler(8) = "#009933"
        Renkler(9) = "#DDFF97"
        Renkler(10) = "#669900"
        Renkler(11) = "#66FF66"
        Renkler(12) = "#FFFFCC"
        Renkler(13) = "#6666FF"
        Renkler(14) = "#993333"
        Renkler(15) = "#CCFFFF"
        Renkler(16) = "#33CC33"
        Renkler(17) = "#99FF66"
        Renkler(18) = "#3333FF"
        Renkler(19) = "#00CCFF"
        Renkler(20) = "#FFFFFF"
        Renkler(21) = "#00CC00"
        Renkler(22) = "#808080"                                 '(orta dereceli gri)
        Renkler(23) = "#FFFF00"
        Renkler(24) = "#FF00FF"
        Renkler(25) = "#FF9966"
        Renkler(26) = "#808000"                                 '(haki yeşili)
        Renkler(27) = "#800080"
        Renkler(28) = "#008080"
        Renkler(29) = "#FF8080"
        Renkler(30) = "#400f40"
        Renkler(31) = "#75d9b9"
        Renkler(32) = "#60752b"
        Renkler(33) = "#ba5c29"
        Renkler(34) = "#7ce67f"
        Renkler(35) = "#732a35"
        Renkler(36) = "#e30e2e"
        Renkler(37) = "#7d1851"
        Renkler(38) = "#2c46db"
        Renkler(39) = "#6da4bd"
        Renkler(40) = "#267d09"
        Renkler(41) = "#85e864"
        Renkler(42) = "#cfbc11"
        Renkler(43) = "#f57d49"
        Renkler(44) = "#f55814"
        Renkler(45) = "#41964b"
        Renkler(46) = "#0dd124"
        Renkler(47) = "#ff3c00"
        Renkler(48) = "#f2059b"
        Renkler(49) = "#0e05b0"
        Renkler(50) = "#5954b0"

        ' Several variables change meaning between passes. baslangic_sayisi is a period code in
        ' the first pass and an assignment start in the second. sira_say is an assignment count in
        ' the second pass and then the lesson id.
        Dim deneme, baslangic_saat, bitis_saat As String, baslangic_sayisi, i, j, k, x, gun_sayisi, sira_say, bas_sinif, sinf_sayisi As Integer
        Dim ogretmen_kodu2, sinif_kodu, gun_kodu As String
        Dim ses As String

        ' j counts start times and x counts end times. Both begin at 0, so after the loop each
        ' equals the number of times collected.
        j = 0 : x = 0 : Ders_Miktari = -1 '(-1 koyduk ki başla saatleri en sonundaki 00:00 typinin yüzünden saye alsın)
        If verbak.Text = "Y" Then
            If TABLO_SAATDataGridView.Rows.Count > 0 Then                       'rows.count kayıt sayısını verir
                i = 0
                ' The Do...Loop While form always reads exactly rows 0 to 31 whatever Rows.Count
                ' is, so the period grid is expected to hold at least 32 rows.
                Do
                    baslangic_sayisi = TABLO_SAATDataGridView.Rows(i).Cells(0).Value            'Önce kod
                    deneme = TABLO_SAATDataGridView.Rows(i).Cells(1).Value      'Önce başlangıç saati
                    deneme = Trim(deneme)
                    ' Cell 0 splits the rows into two groups: codes of 16 or less hold start times
                    ' and codes above 16 hold end times. A trimmed "00:00" marks an unused period
                    ' and is skipped in both groups.
                    If baslangic_sayisi <= 16 And deneme <> "00:00" Then        'ilk defa girmişten başlıyor o sebeple kodu 16 yaptıkTa sct
                        Baslangic_Saatleri(j) = deneme                          'Başlangıç saatlerini atadık dizi elemanlarına
                        j = j + 1
                    End If
                    If baslangic_sayisi > 16 And deneme <> "00:00" Then         'Saatlerde alt kısımda kod kolondan ilk defa bir aralık değişiyor o sebeple >16 olarak bir kod seçtik
                        Bitis_Saatleri(x) = deneme                              'Bitiş saatlerini atadık dizi elemanlarına
                        x = x + 1
                    End If
                    i = i + 1
                Loop While i <= 31                                              '31 saat rakamımız var Demek ki tabloda
                ' A count mismatch means some period has a start without an end or the reverse.
                ' Pairing by index would then shift every later period, so the user is told to fix
                ' the period table.
                If j <> x Then
                    MsgBox("     Kasif Veritabanindan Alinan Ders Baslangic Saatlerinin Miktari Ile Ders Bitis Saatlerinin Miktari Birbirine Uymuyor. Bu Sebeple Veritabaniniz Disa Aktarilamiyor. Lutfen Kasif Programinizin Ders Saatleri Bölümünü Acin ve Baslangic Saati Olup da Bitisi 00:00 Olan veya Bitis Saati Olup da Baslangic Saati 00:00 Olan Saat Olup Olmadigini Kontrol Edin Varsa Duzeltin")
                    Me.Close()
                    Exit Sub
                End If
                ' For example, eight usable start rows and eight usable end rows give j = x = 8,
                ' so Ders_Miktari becomes 7.
                Ders_Miktari = j - 1                                            'j başlangıç değeri 0 dı o sebeple -1 ekledikki doğru ders mikarını yansıtabilelim
            End If


            HAFTASONU_VARMI = False : KAC_SAAT_VAR = 0     'KAC_SAAT_VAR DEĞİŞKENİ KAÇ SAATLE ÇIKILACAĞINI BELİRLEYECEK
            ' Each assignment row gives a start in Cells(3), a day number in Cells(4) and a count
            ' in Cells(5). For example, start 4 with count 2 covers periods 4 and 5 and raises
            ' KAC_SAAT_VAR to at least 5.
            If TABLO_ATAMADataGridView.Rows.Count > 0 Then
                For i = 0 To TABLO_ATAMADataGridView.Rows.Count - 1
                    baslangic_sayisi = TABLO_ATAMADataGridView.Rows(i).Cells(3).Value
                    gun_sayisi = TABLO_ATAMADataGridView.Rows(i).Cells(4).Value
                    sira_say = TABLO_ATAMADataGridView.Rows(i).Cells(5).Value
                    ' This is an integer comparison, so day 6 or 7 anywhere switches every card in
                    ' the run to the seven-day mask.
                    If gun_sayisi > 5 Then HAFTASONU_VARMI = True
                    If baslangic_sayisi + sira_say - 1 > KAC_SAAT_VAR Then
                        KAC_SAAT_VAR = baslangic_sayisi + sira_say - 1
                    End If
                Next
            End If
        Else
            ' This mirrors the first pass on the second source's period grid, with the same 32-row
            ' read, the code-16 split and the 00:00 skip.
            If TABLO_SAATDataGridView1.Rows.Count > 0 Then                       'rows.count kayıt sayısını verir
                i = 0
                Do
                    baslangic_sayisi = TABLO_SAATDataGridView1.Rows(i).Cells(0).Value            'Önce kod
                    deneme = TABLO_SAATDataGridView1.Rows(i).Cells(1).Value      'Önce başlangıç saati
                    deneme = Trim(deneme)
                    ' As in the first source, codes up to 16 are starts and higher codes are ends,
                    ' and trimmed "00:00" rows are ignored.
                    If baslangic_sayisi <= 16 And deneme <> "00:00" Then        'ilk defa girmişten başlıyor o sebeple kodu 16 yaptıkTa sct
                        Baslangic_Saatleri(j) = deneme                          'Başlangıç saatlerini atadık dizi elemanlarına
                        j = j + 1
                    End If
                    If baslangic_sayisi > 16 And deneme <> "00:00" Then         'Saatlerde alt kısımda kod kolondan ilk defa bir aralık değişiyor o sebeple >16 olarak bir kod seçtik
                        Bitis_Saatleri(x) = deneme                              'Bitiş saatlerini atadık dizi elemanlarına
                        x = x + 1
                    End If
                    i = i + 1
                Loop While i <= 31                                              '31 saat rakamımız var Demek ki tabloda
                ' The same start/end count check applies to the second source before Ders_Miktari
                ' is set.
                If j <> x Then
                    MsgBox("     Kasif Veritabanindan Alinan Ders Baslangic Saatlerinin Miktari Ile Ders Bitis Saatlerinin Miktari Birbirine Uymuyor. Bu Sebeple Veritabaniniz Disa Aktarilamiyor. Lutfen Kasif Programinizin Ders Saatleri Bölümünü Acin ve Baslangic Saati Olup da Bitisi 00:00 Olan veya Bitis Saati Olup da Baslangic Saati 00:00 Olan Saat Olup Olmadigini Kontrol Edin Varsa Duzeltin")
                    Me.Close()
                    Exit Sub
                End If
                Ders_Miktari = j - 1                                            'j başlangıç değeri 0 dı o sebeple -1 ekledikki doğru ders mikarını yansıtabilelim
            End If


            ' The flag and the maximum are reset before scanning, so each Load computes them from
            ' the current assignment rows alone.
            HAFTASONU_VARMI = False : KAC_SAAT_VAR = 0     'KAC_SAAT_VAR DEĞİŞKENİ KAÇ SAATLE ÇIKILACAĞINI BELİRLEYECEK
            If TABLO_ATAMADataGridView1.Rows.Count > 0 Then
                For i = 0 To TABLO_ATAMADataGridView1.Rows.Count - 1
                    ' Column positions match the first source here: start in 3, day in 4, count in
                    ' 5.
                    baslangic_sayisi = TABLO_ATAMADataGridView1.Rows(i).Cells(3).Value
                    gun_sayisi = TABLO_ATAMADataGridView1.Rows(i).Cells(4).Value
                    sira_say = TABLO_ATAMADataGridView1.Rows(i).Cells(5).Value
                    If gun_sayisi > 5 Then HAFTASONU_VARMI = True
                    If baslangic_sayisi + sira_say - 1 > KAC_SAAT_VAR Then
                        KAC_SAAT_VAR = baslangic_sayisi + sira_say - 1
                    End If
                Next
            End If
        End If

        lessons_dgv.Rows.Clear()                                                'lessons grid eski kayıtları siler , her bir defa bu yaptığımız işlemleri baştan yapmak için silmeliyiz
        ' The card grid is cleared together with the lesson grid because card rows refer to lesson
        ' ids, which restart at 0 below.
        card_dgv.Rows.Clear()

        Dim ses5 As String, DersSaati As Integer
        ' sira_say is reset because it now becomes the lesson id. It is written into column 0 of
        ' both grids so each card row points back to its lesson row.
        sira_say = 0

        If verbak.Text = "Y" Then                                               'Sonra hoca sınıfı ataması var mı kontrol var mı 
            ' Both grids must have rows; if either is empty, no lesson or card rows are produced
            ' for this source.
            If TABLO_SODDataGridView.Rows.Count > 0 And TABLO_ATAMADataGridView.Rows.Count > 0 Then                                'Sod VEYA TABLO ATAMA BOŞ MU DOLU MU KONTROL 
                ' For every teacher row, all assignment rows are scanned. An assignment is emitted
                ' once for each teacher row carrying its teacher code, so two teacher rows with
                ' the same code produce duplicate lessons.
                For i = 0 To TABLO_SODDataGridView.Rows.Count - 1                                                           'SOD DA VAR OLAN TÜM ATAMA BİLGİLERİNE GİREBİLMEK İÇİN
                    ' In the "Y" layout, cell 0 holds the join key, and cells 4, 9 and 11 are
                    ' copied into lesson columns 3, 2 and 1.
                    ogretmen_kodu2 = Trim(TABLO_SODDataGridView.Rows(i).Cells(0).Value)                           'En baştaki öğretmen kodları bu (SOD TABLOSUNDAKİ YANLIŞ ATAMALAR İÇİN ALINCA KULLANILCAK)
                    bitis_saat = Trim(TABLO_SODDataGridView.Rows(i).Cells(4).Value)
                    sinif_kodu = Trim(TABLO_SODDataGridView.Rows(i).Cells(9).Value)                                             'Sınıf kodlarını aldık bu sayede 
                    ses5 = Trim(TABLO_SODDataGridView.Rows(i).Cells(11).Value)

                    For k = 0 To TABLO_ATAMADataGridView.Rows.Count - 1

                        deneme = Trim(TABLO_ATAMADataGridView.Rows(k).Cells(1).Value)                                'DENEME DEĞİŞKENİ HOCA KODUNDA TUTULSUN ALDIK

                        ' The match is a case-sensitive string comparison after trimming both
                        ' sides.
                        If deneme = ogretmen_kodu2 Then

                            bas_sinif = TABLO_ATAMADataGridView.Rows(k).Cells(3).Value
                            gun_kodu = Trim(TABLO_ATAMADataGridView.Rows(k).Cells(4).Value)
                            ' sinf_sayisi is the first period number given to this assignment's
                            ' cards and is advanced in the card loop below.
                            sinf_sayisi = TABLO_ATAMADataGridView.Rows(k).Cells(5).Value                   'Kaç farklı sıradaki dersi 

                            ' Days 6 and 7 get a "0.n" value and other days get "n.0", built from
                            ' the same Cells(3) number.
                            If gun_kodu = "6" Or gun_kodu = "7" Then                                               'CUMARTESİ PAZARLARDAKİ DERS ATAMALARI KOLAY
                                ' Str puts a leading space before a non-negative number, so Str(3)
                                ' gives " 3", this line gives "0. 3", and the Replace on the next
                                ' line turns it into "0.3".
                                baslangic_saat = "0." & Str(bas_sinif)                                                'Burada Ders Saatinin 0.8 gibi saniyes özel sorgulit olayını dolduruyoruz
                                baslangic_saat = baslangic_saat.Replace(" ", "")
                                lessons_dgv.Rows.Add(sira_say, ses5, sinif_kodu, bitis_saat, "", bas_sinif, baslangic_saat)

                            Else
                                ' For example, bas_sinif = 2 gives " 2.0", which the Replace turns
                                ' into "2.0".
                                baslangic_saat = Str(bas_sinif) & ".0"
                                baslangic_saat = baslangic_saat.Replace(" ", "")                                      'Boşluk olursa 6 itemizden alamadan hata veriyor 
                                lessons_dgv.Rows.Add(sira_say, ses5, sinif_kodu, bitis_saat, "", bas_sinif, baslangic_saat)
                            End If

                            ' The mask has one character per day, and the position of the single 1
                            ' is the day number. For example, day "3" gives "0010000" in seven-day
                            ' mode or "00100" in five-day mode.
                            If HAFTASONU_VARMI = True Then                                                 'BURADA VERİLMESİNİN NEDENİ CARDS_DGV KISMINDA 5 YADA 7 FARKLI GÜN OLMASI
                                ses = "0000000"                                            'Tüm günler 0 dır 7 gündür toplam
                                If gun_kodu = "1" Then ses = "1000000"
                                If gun_kodu = "2" Then ses = "0100000"
                                If gun_kodu = "3" Then ses = "0010000"
                                If gun_kodu = "4" Then ses = "0001000"
                                If gun_kodu = "5" Then ses = "0000100"
                                If gun_kodu = "6" Then ses = "0000010"
                                If gun_kodu = "7" Then ses = "0000001"

                            Else                                                                                         'HAFTASONU YOKSA BÖLÜM YOKSA DEMEKTİR Kİ 5 günlük eğitim vardır kurumda
                                ' Day 6 or 7 cannot reach this branch, because such a day would
                                ' have set HAFTASONU_VARMI. Any other code outside 1 to 5 leaves
                                ' the mask all zeros.
                                ses = "00000"                                            'Tüm günler 0 dır 5 gündür toplam
                                If gun_kodu = "1" Then ses = "10000"
                                If gun_kodu = "2" Then ses = "01000"
                                If gun_kodu = "3" Then ses = "00100"
                                If gun_kodu = "4" Then ses = "00010"
                                If gun_kodu = "5" Then ses = "00001"

                            End If

                            ' One card row is added per unit of bas_sinif, with consecutive
                            ' periods starting at sinf_sayisi. For example, bas_sinif = 2 and
                            ' sinf_sayisi = 4 give cards for periods 4 and 5. A value of 0 or less
                            ' adds no cards but keeps the lesson row.
                            For DersSaati = 1 To bas_sinif                                                              'Burada Kaç saat ders koydunuza gidecek döngümüz
                                card_dgv.Rows.Add(sira_say, sinf_sayisi, ses)
                                sinf_sayisi = sinf_sayisi + 1
                            Next
                            ' The id advances once per matched assignment, after all its cards are
                            ' added, so all of them share one lesson id.
                            sira_say = sira_say + 1
                        End If
                    Next
                Next
            End If
        End If



        ' The "E" source reads the second dataset's grids. The teacher key is again cell 0, but
        ' the copied values come from cells 9, 14 and 3.
        If verbak.Text = "E" Then
            If TABLO_SODDataGridView1.Rows.Count > 0 And TABLO_ATAMADataGridView1.Rows.Count > 0 Then
                For i = 0 To TABLO_SODDataGridView1.Rows.Count - 1
                    ogretmen_kodu2 = Trim(TABLO_SODDataGridView1.Rows(i).Cells(0).Value)
                    bitis_saat = Trim(TABLO_SODDataGridView1.Rows(i).Cells(9).Value)
                    sinif_kodu = Trim(TABLO_SODDataGridView1.Rows(i).Cells(14).Value)             'Sınıf kodlarını aldık bu sayede 
                    ses5 = Trim(TABLO_SODDataGridView1.Rows(i).Cells(3).Value)

                    For k = 0 To TABLO_ATAMADataGridView1.Rows.Count - 1
                        deneme = Trim(TABLO_ATAMADataGridView1.Rows(k).Cells(1).Value)
                        ' The join rule is the same as in the "Y" pass: trimmed teacher codes must
                        ' be equal.
                        If deneme = ogretmen_kodu2 Then
                            bas_sinif = TABLO_ATAMADataGridView1.Rows(k).Cells(3).Value
                            gun_kodu = Trim(TABLO_ATAMADataGridView1.Rows(k).Cells(4).Value)
                            sinf_sayisi = TABLO_ATAMADataGridView1.Rows(k).Cells(5).Value

                            ' The "0.n" and "n.0" forms are built the same way as in the "Y" pass,
                            ' including removing the space that Str adds.
                            If gun_kodu = "6" Or gun_kodu = "7" Then                                               'CUMARTESİ PAZARLARDAKİ DERS ATAMALARI KOLAY
                                baslangic_saat = "0." & Str(bas_sinif)                                                'Burada Ders Saatinin 0.8 gibi saniyes özel sorgulit olayını dolduruyoruz
                                baslangic_saat = baslangic_saat.Replace(" ", "")
                                lessons_dgv.Rows.Add(sira_say, ses5, sinif_kodu, bitis_saat, "", bas_sinif, baslangic_saat)

                            Else
                                baslangic_saat = Str(bas_sinif) & ".0"
                                baslangic_saat = baslangic_saat.Replace(" ", "")                                      'Boşluk olursa 6 itemizden alamadan hata veriyor 
                                lessons_dgv.Rows.Add(sira_say, ses5, sinif_kodu, bitis_saat, "", bas_sinif, baslangic_saat)
                            End If


                            ' Masks are chosen exactly as in the "Y" pass, with the length set by
                            ' HAFTASONU_VARMI.
                            If HAFTASONU_VARMI = True Then                                                 'BURADA VERİLMESİNİN NEDENİ CARDS_DGV KISMINDA 5 YADA 7 FARKLI GÜN OLMASI
                                ses = "0000000"                                            'Tüm günler 0 dır 7 gündür toplam
                                If gun_kodu = "1" Then ses = "1000000"
                                If gun_kodu = "2" Then ses = "0100000"
                                If gun_kodu = "3" Then ses = "0010000"
                                If gun_kodu = "4" Then ses = "0001000"
                                If gun_kodu = "5" Then ses = "0000100"
                                If gun_kodu = "6" Then ses = "0000010"
                                If gun_kodu = "7" Then ses = "0000001"

                            Else                                                                                         'HAFTASONU YOKSA BÖLÜM YOKSA DEMEKTİR Kİ 5 günlük eğitim vardır kurumda
                                ses = "00000"                                            'Tüm günler 0 dır 5 gündür toplam
                                If gun_kodu = "1" Then ses = "10000"
                                If gun_kodu = "2" Then ses = "01000"
                                If gun_kodu = "3" Then ses = "00100"
                                If gun_kodu = "4" Then ses = "00010"
                                If gun_kodu = "5" Then ses = "00001"

                            End If


                            ' Each card row again takes a consecutive period from sinf_sayisi and
                            ' shares the current lesson id.
                            For DersSaati = 1 To bas_sinif                                                              'Burada Kaç saat ders koydunuza gidecek döngümüz
                                card_dgv.Rows.Add(sira_say, sinf_sayisi, ses)
                                sinf_sayisi = sinf_sayisi + 1
                            Next

                            ' The id keeps counting on from any "Y" rows, but verbak can equal
                            ' only one of the two values, so numbering starts at 0 for this
                            ' source.
                            sira_say = sira_say + 1
                        End If
                    Next
                Next
            End If
        End If
        ' The waiting label is hidden only after every pass has finished and both grids are
        ' filled.
        ExcelBekle.Visible = False


    End Sub
End Class
