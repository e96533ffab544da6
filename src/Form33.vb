Imports ValbeZa.Genel_Kodlar
Imports System.Data.OleDb

''' <summary>
''' Loads each teacher's weekly duty text from ogretmen_bilgi into seven weekday grids, rotates the
''' duty posts within each day, and writes the result back per teacher. Button2_Click parses the
''' text with nobetyeribul and kes into rows of teacher code, teacher name and post. Button8_Click
''' calls Gun_Icinde_Kaydir and may be pressed repeatedly. Button3_Click rebuilds one text per
''' teacher through Kayda_Ekle in the hidden geneldgv grid and saves it. The seven grids are the
''' state shared between these steps, so the other two buttons do nothing until Button2 has filled
''' them.
''' </summary>
Public Class Form33

    ''' <summary>
    ''' Empties all seven weekday grids; the returned 1 is ignored by both callers.
    ''' </summary>
    Function temizle()

        ptsdgv.Rows.Clear()
        sldgv.Rows.Clear()
        crdgv.Rows.Clear()
        prdgv.Rows.Clear()
        cmdgv.Rows.Clear()
        ctdgv.Rows.Clear()
        pzdgv.Rows.Clear()

        Return 1

    End Function

    Private Sub Form33_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        temizle()
        ' Column 0 holds the teacher code, which saving needs but the user does not see.
        ptsdgv.Columns(0).Visible = False
        sldgv.Columns(0).Visible = False
        crdgv.Columns(0).Visible = False
        prdgv.Columns(0).Visible = False
        cmdgv.Columns(0).Visible = False
        ctdgv.Columns(0).Visible = False
        pzdgv.Columns(0).Visible = False

        ExcelBekle.Visible = False
    End Sub
    ''' <summary>
    ''' Returns the text between the first "(" and the first ")" of cumle, so callers must strip
    ''' earlier days with kes first. Example: "Pazartesi (Bahce) Cuma (Kantin)" has "(" at 10 and
    ''' ")" at 16, giving uzn 5 and "Bahce".
    ''' </summary>
    Function nobetyeribul(cumle As String)
        Dim bsnnkt, bitnkt, uzn As Integer
        Dim katar As String
        bsnnkt = cumle.IndexOf("(")
        bitnkt = cumle.IndexOf(")")
        uzn = bitnkt - bsnnkt - 1
        katar = cumle.Substring(bsnnkt + 1, uzn)
        Return katar
    End Function
    ''' <summary>
    ''' Drops everything up to and including the first ")" and trims the rest. In the same
    ''' 31-character example ")" is at 16, so uzn is 14 and the result is "Cuma (Kantin)".
    ''' </summary>
    Function kes(cumle As String)
        Dim bitnkt, uzn As Integer
        Dim katar As String
        bitnkt = cumle.IndexOf(")")
        uzn = Len(cumle) - bitnkt - 1
        katar = cumle.Substring(bitnkt + 1, uzn)
        Return Trim(katar)
    End Function
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        ' Refresh paints the wait label at once, because the loop below runs on the UI thread
        ' without processing messages.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()

        temizle()
        ' The hidden grid is bound to this table and does not allow added rows, so its Rows.Count
        ' equals the table's row count.
        Ogretmen_bilgiTableAdapter.Fill(AsistanDataSet.ogretmen_bilgi)
        If Ogretmen_bilgiDataGridView.Rows.Count > 0 Then
            Dim i As Integer
            Dim ncms, ogrtkodu, nobeti, nobetyeri As String
            For i = 0 To Ogretmen_bilgiDataGridView.Rows.Count - 1
                ' Cells 0, 1 and 6 are kayit_kodu, ogretmen and nobet_dagilimi. nobetyeri holds
                ' the teacher name, which fills the OGRETMEN column.
                ogrtkodu = Trim(Ogretmen_bilgiDataGridView.Rows(i).Cells(0).Value)
                nobetyeri = Trim(Ogretmen_bilgiDataGridView.Rows(i).Cells(1).Value)
                ncms = Trim(Ogretmen_bilgiDataGridView.Rows(i).Cells(6).Value)
                ' Days are checked in weekday order, and each match consumes its "Day (post)"
                ' part, because nobetyeribul always reads the first parentheses. The text must
                ' therefore list days in this same order, which is the order Kayda_Ekle writes
                ' them in.
                If ncms.IndexOf("Pazartesi") > -1 Then
                    nobeti = nobetyeribul(ncms)
                    ptsdgv.Rows.Add(ogrtkodu, nobetyeri, nobeti)
                    ncms = kes(ncms)
                End If
                If Len(ncms) > 0 Then
                    If ncms.IndexOf("Sali") > -1 Then
                        nobeti = nobetyeribul(ncms)
                        sldgv.Rows.Add(ogrtkodu, nobetyeri, nobeti)
                        ncms = kes(ncms)
                    End If
                End If
                If Len(ncms) > 0 Then
                    If ncms.IndexOf("Carsamba") > -1 Then
                        nobeti = nobetyeribul(ncms)
                        crdgv.Rows.Add(ogrtkodu, nobetyeri, nobeti)
                        ncms = kes(ncms)
                    End If
                End If
                If Len(ncms) > 0 Then
                    If ncms.IndexOf("Persembe") > -1 Then
                        nobeti = nobetyeribul(ncms)
                        prdgv.Rows.Add(ogrtkodu, nobetyeri, nobeti)
                        ncms = kes(ncms)
                    End If
                End If
                If Len(ncms) > 0 Then
                    ' "Cuma" is also the start of "Cumartesi", so the match is rejected when the
                    ' first "Cuma" is where "Cumartesi" begins, and that part is left for the next
                    ' check. Without Cumartesi, IndexOf("Cumartesi") is -1, which never equals a
                    ' found position.
                    If ncms.IndexOf("Cuma") > -1 And ncms.IndexOf("Cuma") <> ncms.IndexOf("Cumartesi") Then
                        nobeti = nobetyeribul(ncms)
                        cmdgv.Rows.Add(ogrtkodu, nobetyeri, nobeti)
                        ncms = kes(ncms)
                    End If
                End If
                If Len(ncms) > 0 Then
                    If ncms.IndexOf("Cumartesi") > -1 Then
                        nobeti = nobetyeribul(ncms)
                        ctdgv.Rows.Add(ogrtkodu, nobetyeri, nobeti)
                        ncms = kes(ncms)
                    End If
                End If
                If Len(ncms) > 0 Then
                    ' When the text follows weekday order, any "Pazartesi" was consumed at the
                    ' first check, so "Pazar" matches only Sunday's entry.
                    If ncms.IndexOf("Pazar") > -1 Then
                        nobeti = nobetyeribul(ncms)
                        pzdgv.Rows.Add(ogrtkodu, nobetyeri, nobeti)
                        ncms = kes(ncms)
                    End If
                End If
            Next
        End If
        ExcelBekle.Visible = False
    End Sub
    ''' <summary>
    ''' Rotates the post column (cell 2) down one row in each day grid and moves the last row's post
    ''' to row 0, while codes and names stay in place. Example: posts A, B, C become C, A, B. A grid
    ''' with zero or one row is left unchanged.
    ''' </summary>
    Function Gun_Icinde_Kaydir()
        Dim i As Integer
        Dim sonataracnobetyeri As String
        'Pazartesi
        If ptsdgv.Rows.Count > 1 Then
            ' The last post is saved first because the loop overwrites that row.
            sonataracnobetyeri = ptsdgv.Rows(ptsdgv.Rows.Count - 1).Cells(2).Value
            ' Walking from the bottom up lets each row copy the value above it before that value
            ' is itself overwritten.
            For i = ptsdgv.Rows.Count - 1 To 1 Step -1
                ptsdgv.Rows(i).Cells(2).Value = ptsdgv.Rows(i - 1).Cells(2).Value
            Next
            ptsdgv.Rows(0).Cells(2).Value = sonataracnobetyeri
        End If
        'Sali
        If sldgv.Rows.Count > 1 Then
            sonataracnobetyeri = sldgv.Rows(sldgv.Rows.Count - 1).Cells(2).Value
            For i = sldgv.Rows.Count - 1 To 1 Step -1
                sldgv.Rows(i).Cells(2).Value = sldgv.Rows(i - 1).Cells(2).Value
            Next
            sldgv.Rows(0).Cells(2).Value = sonataracnobetyeri
        End If
        'Carsamba
        If crdgv.Rows.Count > 1 Then
            sonataracnobetyeri = crdgv.Rows(crdgv.Rows.Count - 1).Cells(2).Value
            For i = crdgv.Rows.Count - 1 To 1 Step -1
                crdgv.Rows(i).Cells(2).Value = crdgv.Rows(i - 1).Cells(2).Value
            Next
            crdgv.Rows(0).Cells(2).Value = sonataracnobetyeri
        End If
        'Persembe
        If prdgv.Rows.Count > 1 Then
            sonataracnobetyeri = prdgv.Rows(prdgv.Rows.Count - 1).Cells(2).Value
            For i = prdgv.Rows.Count - 1 To 1 Step -1
                prdgv.Rows(i).Cells(2).Value = prdgv.Rows(i - 1).Cells(2).Value
            Next
            prdgv.Rows(0).Cells(2).Value = sonataracnobetyeri
        End If
        'Cuma
        If cmdgv.Rows.Count > 1 Then
            sonataracnobetyeri = cmdgv.Rows(cmdgv.Rows.Count - 1).Cells(2).Value
            For i = cmdgv.Rows.Count - 1 To 1 Step -1
                cmdgv.Rows(i).Cells(2).Value = cmdgv.Rows(i - 1).Cells(2).Value
            Next
            cmdgv.Rows(0).Cells(2).Value = sonataracnobetyeri
        End If
        'Cumartesi
        If ctdgv.Rows.Count > 1 Then
            sonataracnobetyeri = ctdgv.Rows(ctdgv.Rows.Count - 1).Cells(2).Value
            For i = ctdgv.Rows.Count - 1 To 1 Step -1
                ctdgv.Rows(i).Cells(2).Value = ctdgv.Rows(i - 1).Cells(2).Value
            Next
            ctdgv.Rows(0).Cells(2).Value = sonataracnobetyeri
        End If
        'Pazar
        If pzdgv.Rows.Count > 1 Then
            sonataracnobetyeri = pzdgv.Rows(pzdgv.Rows.Count - 1).Cells(2).Value
            For i = pzdgv.Rows.Count - 1 To 1 Step -1
                pzdgv.Rows(i).Cells(2).Value = pzdgv.Rows(i - 1).Cells(2).Value
            Next
            pzdgv.Rows(0).Cells(2).Value = sonataracnobetyeri
        End If
        Return 1
    End Function
    Private Sub Button8_Click(sender As System.Object, e As System.EventArgs) Handles Button8.Click
        ' Rotation is refused only when all seven grids are empty, that is, before any load or
        ' after a load that found no duties.
        If ptsdgv.Rows.Count = 0 And sldgv.Rows.Count = 0 And crdgv.Rows.Count = 0 And prdgv.Rows.Count = 0 And cmdgv.Rows.Count = 0 And _
        ctdgv.Rows.Count = 0 And pzdgv.Rows.Count = 0 Then
            MsgBox("          Lutfen Once (Ogretmenleri Getir) Butonuna Basarak Sisteme Kayitli Ogretmen ve Nobet Dagilimlarinin Gerekli Listelere Islenmesini Saglayin.", , "UYARI")
            Exit Sub
        End If
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' Each press rotates one more step, so n presses on a day with m rows shift the posts by n
        ' mod m places.
        Gun_Icinde_Kaydir()
        ExcelBekle.Visible = False
        MsgBox("          Tum Nobetleriniz Basariyla Kaydirildi. Lutfen Tablolari Inceleyin. Dilerseniz Birkac Kere Daha Kaydirma Yapabilirsiniz. Isiniz Tamamlandiktan Sonra, Nobetlerin Son Durumlarini Programa Islemek Icin (NOBET ATAMALARINI KAYDET) Butonuna Basiniz.", , "ISLEM BASARILI")
    End Sub
    ''' <summary>
    ''' Adds one day's assignment to geneldgv, keyed by teacher code. A code seen for the first time
    ''' gets a new row, and later days are appended to that row's text. Example: Pazartesi with
    ''' Bahce and then Cuma with Kantin give "Pazartesi (Bahce) Cuma (Kantin) ", the format that
    ''' Button2_Click parses. The empty-grid branch has the same effect as a search that finds no
    ''' match.
    ''' </summary>
    Function Kayda_Ekle(ogrtno As String, ogrtad As String, nobetyeri As String, gunu As String)
        Dim varmi As Boolean
        Dim yenindeger As String = gunu & " (" & nobetyeri & ") "
        Dim i As Integer
        Dim evveliyazi As String
        If geneldgv.Rows.Count = 0 Then
            geneldgv.Rows.Add(ogrtno, ogrtad, yenindeger)
        Else
            varmi = False
            For i = 0 To geneldgv.Rows.Count - 1
                ' Rows are matched by code only, so the name comes from the first day that added
                ' the teacher.
                If ogrtno = geneldgv.Rows(i).Cells(0).Value Then
                    evveliyazi = geneldgv.Rows(i).Cells(2).Value
                    geneldgv.Rows(i).Cells(2).Value = evveliyazi & yenindeger
                    varmi = True
                    Exit For
                End If
            Next
            If varmi = False Then geneldgv.Rows.Add(ogrtno, ogrtad, yenindeger)
        End If
        Return 1
    End Function
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click
        If ptsdgv.Rows.Count = 0 And sldgv.Rows.Count = 0 And crdgv.Rows.Count = 0 And prdgv.Rows.Count = 0 And cmdgv.Rows.Count = 0 And _
        ctdgv.Rows.Count = 0 And pzdgv.Rows.Count = 0 Then
            MsgBox("          Lutfen Once (Ogretmenleri Getir) Butonuna Basarak Sisteme Kayitli Ogretmen ve Nobet Dagilimlarinin Gerekli Listelere Islenmesini Saglayin.", , "UYARI")
            Exit Sub
        End If
        ' Answering No leaves both the database and the grids unchanged.
        If MsgBox("          Ogretmenlerinizin Nobet Atamalari, Tablolarda Gordugunuz Haliyle Guncellenecektir. Devam Edip Kayit Islemini Tamamlamak Istediginizden Emin Misiniz?", MsgBoxStyle.YesNo, "KAYIT ONAYI") = MsgBoxResult.No Then Exit Sub
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()
        ' Cleared so that texts from an earlier save in this session are not appended to again.
        geneldgv.Rows.Clear()
        Dim i As Integer
        'pazartesi listesini ekliyoruz
        If ptsdgv.Rows.Count > 0 Then
            For i = 0 To ptsdgv.Rows.Count - 1
                Kayda_Ekle(ptsdgv.Rows(i).Cells(0).Value, ptsdgv.Rows(i).Cells(1).Value, ptsdgv.Rows(i).Cells(2).Value, "Pazartesi")
            Next
        End If
        'Sali listesini ekliyoruz
        If sldgv.Rows.Count > 0 Then
            For i = 0 To sldgv.Rows.Count - 1
                Kayda_Ekle(sldgv.Rows(i).Cells(0).Value, sldgv.Rows(i).Cells(1).Value, sldgv.Rows(i).Cells(2).Value, "Sali")
            Next
        End If
        'Carsamba listesini ekliyoruz
        If crdgv.Rows.Count > 0 Then
            For i = 0 To crdgv.Rows.Count - 1
                Kayda_Ekle(crdgv.Rows(i).Cells(0).Value, crdgv.Rows(i).Cells(1).Value, crdgv.Rows(i).Cells(2).Value, "Carsamba")
            Next
        End If
        'Persembe listesini ekliyoruz
        If prdgv.Rows.Count > 0 Then
            For i = 0 To prdgv.Rows.Count - 1
                Kayda_Ekle(prdgv.Rows(i).Cells(0).Value, prdgv.Rows(i).Cells(1).Value, prdgv.Rows(i).Cells(2).Value, "Persembe")
            Next
        End If
        'Cuma listesini ekliyoruz
        If cmdgv.Rows.Count > 0 Then
            For i = 0 To cmdgv.Rows.Count - 1
                Kayda_Ekle(cmdgv.Rows(i).Cells(0).Value, cmdgv.Rows(i).Cells(1).Value, cmdgv.Rows(i).Cells(2).Value, "Cuma")
            Next
        End If
        'Cumartesi listesini ekliyoruz
        If ctdgv.Rows.Count > 0 Then
            For i = 0 To ctdgv.Rows.Count - 1
                Kayda_Ekle(ctdgv.Rows(i).Cells(0).Value, ctdgv.Rows(i).Cells(1).Value, ctdgv.Rows(i).Cells(2).Value, "Cumartesi")
            Next
        End If
        'Pazar listesini ekliyoruz
        If pzdgv.Rows.Count > 0 Then
            For i = 0 To pzdgv.Rows.Count - 1
                Kayda_Ekle(pzdgv.Rows(i).Cells(0).Value, pzdgv.Rows(i).Cells(1).Value, pzdgv.Rows(i).Cells(2).Value, "Pazar")
            Next
        End If
        If geneldgv.Rows.Count = 0 Then
            ExcelBekle.Visible = False
            MsgBox("          Kayit Yapilacak Herhangi Bir Veri Bulunamadi.", , "UYARI")
            Exit Sub
        End If
        ' One update is made per teacher who has at least one row in the grids; teachers with no
        ' row get no update. Nobet_Guncelle receives the trimmed text first and the teacher code
        ' second, and DoEvents lets the form repaint between database calls.
        For i = 0 To geneldgv.Rows.Count - 1
            Application.DoEvents()
            Ogretmen_bilgiTableAdapter.Nobet_Guncelle(Trim(geneldgv.Rows(i).Cells(2).Value), Trim(geneldgv.Rows(i).Cells(0).Value))
        Next
        ExcelBekle.Visible = False
        MsgBox("          Tum Nobet Bilgileriniz Basariyla Guncellendi.", , "ISLEM BASARILI")
    End Sub
End Class
