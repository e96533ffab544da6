Imports System.Data.OleDb
Imports System.Xml
Imports System.Xml.XPath

Partial Public Class Form37
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds a timetable import XML document from the form's grids and saves it under a name the
    ''' user typed. It stops at once if that name is blank. Otherwise it fills one fixed-size
    ''' XElement array per section (periods, subjects, teachers, classes, groups, lessons, cards and
    ''' day definitions), then embeds each array into a fixed template. Array slots that are never
    ''' filled stay Nothing, and LINQ to XML skips null content, so only the rows actually read
    ''' appear in the output. The file is written to the folder in TextBox2 as the trimmed name plus
    ''' ".xml", and a message then reports the daily period count and the number of days.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click

        ' Each bound caps how many rows a section can hold. For example, periodsxml(50) has
        ' indices 0 to 50, so it fits at most 51 periods, and daysdefsxml(11) is more than the
        ' nine day definitions ever written.
        Dim periodsxml(50) As XElement
        Dim subjectsxml(2000) As XElement
        Dim teachersxml(9000) As XElement
        Dim classesxml(10000) As XElement
        Dim groupsxml(50000) As XElement
        Dim lessonsxml(900000) As XElement
        Dim cardsxml(2700000) As XElement
        Dim daysdefsxml(11) As XElement


        Dim newDoc As XDocument

        ' Scratch strings reused by every section below for the current row's name and short text.
        ' Each section overwrites them before use.
        Dim defkisa As String = ""
        Dim defuzun As String = ""

        ' Trimming first means a name of only spaces is also rejected. Nothing is shown or written
        ' in that case.
        If Len(Trim(TextBox1.Text)) = 0 Then
            MsgBox("          Olusturulacak Dosya Icin Lutfen Bir Isim Belirleyiniz.", , "Isim Yazilmamis")
            Exit Sub
        End If
        ' Refresh paints the wait indicator now. The rest of the export runs on the UI thread
        ' without yielding, so the form would not repaint until the end.
        ExcelBekle.Visible = True
        ExcelBekle.Refresh()


        ' Ders sayisi zaten ogrenilmisti sildigimde de eksilmediyse bulunan ders buradaki ders sayisiyla doldurulacak...
        If Ders_Miktari > -1 Then
            ' Ders_Miktari is used as the highest index, so the loop writes Ders_Miktari + 1
            ' periods. For example, 7 gives periods "1.Ders" to "8.Ders" with short and period 1
            ' to 8. Baslangic_Saatleri and Bitis_Saatleri are read at the same index, so they must
            ' have that many entries.
            For i = 0 To Ders_Miktari

                ' The & operator turns the number into text, so i = 0 gives "1.Ders". The next
                ' line stores the bare number as text, "1", for both short and period.
                defkisa = i + 1 & ".Ders"
                defuzun = i + 1
                periodsxml(i) = <period name=<%= defkisa %> short=<%= defuzun %> period=<%= defuzun %> starttime=<%= Baslangic_Saatleri(i) %> endtime=<%= Bitis_Saatleri(i) %>/>

            Next

        End If


        ' ders sayisi burada!

        Dim derskodu As String = ""

        ' Only the exact text "Y" selects the grids without the "1" suffix; any other value
        ' selects the suffixed set. The same test is repeated for subjects, teachers and classes,
        ' so all three come from the same set. Lessons and cards always come from lessons_dgv and
        ' card_dgv.
        If verbak.Text = "Y" Then


            If TABLO_DERSDataGridView.Rows.Count > 0 Then
                For i = 0 To TABLO_DERSDataGridView.Rows.Count - 1
                    ' Cell 0 is the subject id, cell 1 the name and cell 2 the short text. The id
                    ' is appended to the name, so id "12" with name "Matematik" gives
                    ' "Matematik:12".
                    derskodu = TABLO_DERSDataGridView.Rows(i).Cells(0).Value
                    defkisa = TABLO_DERSDataGridView.Rows(i).Cells(1).Value & ":" & derskodu
                    defuzun = TABLO_DERSDataGridView.Rows(i).Cells(2).Value
                    subjectsxml(i) = <subject id=<%= derskodu %> name=<%= defkisa %> short=<%= defuzun %> partner_id=""/>


                Next


            End If
        Else

            ' Same column mapping as the branch above, read from the suffixed grid.
            If TABLO_DERSDataGridView1.Rows.Count > 0 Then
                For i = 0 To TABLO_DERSDataGridView1.Rows.Count - 1
                    derskodu = TABLO_DERSDataGridView1.Rows(i).Cells(0).Value
                    defkisa = TABLO_DERSDataGridView1.Rows(i).Cells(1).Value & ":" & derskodu
                    defuzun = TABLO_DERSDataGridView1.Rows(i).Cells(2).Value
                    subjectsxml(i) = <subject id=<%= derskodu %> name=<%= defkisa %> short=<%= defuzun %> partner_id=""/>


                Next


            End If

        End If


        ' Index into Renkler for each teacher's color. It counts 0 to 50 and wraps, so the 52nd
        ' teacher gets color 0 again, and Renkler needs at least 51 entries.
        Dim renksayac As Integer = 0

        If verbak.Text = "Y" Then

            If TABLO_OGRETMENDataGridView.Rows.Count > 0 Then


                For i = 0 To TABLO_OGRETMENDataGridView.Rows.Count - 1
                    derskodu = TABLO_OGRETMENDataGridView.Rows(i).Cells(0).Value
                    ' The trimmed name gets ":" and the id appended, as with subjects. AdSoyadBul
                    ' runs on this combined text, and the element below reads BulunanAd and
                    ' BulunanSoyad straight afterwards, so the call must come before the element
                    ' is built.
                    defuzun = Trim(TABLO_OGRETMENDataGridView.Rows(i).Cells(1).Value) & ":" & derskodu
                    AdSoyadBul(defuzun)
                    defkisa = TABLO_OGRETMENDataGridView.Rows(i).Cells(2).Value
                    ' Every teacher gets gender "F" and empty email, mobile and partner_id. Only
                    ' id, the names, short and color vary by row.
                    teachersxml(i) = <teacher id=<%= derskodu %> firstname=<%= BulunanAd %> lastname=<%= BulunanSoyad %> name=<%= defuzun %> short=<%= defkisa %> gender="F" color=<%= Renkler(renksayac) %> email="" mobile="" partner_id=""/>

                    renksayac = renksayac + 1
                    ' Resets after index 50, which keeps renksayac inside 0 to 50.
                    If renksayac = 51 Then
                        renksayac = 0
                    End If


                Next


            End If
        Else

            ' Same teacher export from the suffixed grid. It uses the same color counter and wrap
            ' rule.
            If TABLO_OGRETMENDataGridView1.Rows.Count > 0 Then


                For i = 0 To TABLO_OGRETMENDataGridView1.Rows.Count - 1
                    derskodu = TABLO_OGRETMENDataGridView1.Rows(i).Cells(0).Value
                    defuzun = Trim(TABLO_OGRETMENDataGridView1.Rows(i).Cells(1).Value) & ":" & derskodu
                    AdSoyadBul(defuzun)
                    defkisa = TABLO_OGRETMENDataGridView1.Rows(i).Cells(2).Value
                    teachersxml(i) = <teacher id=<%= derskodu %> firstname=<%= BulunanAd %> lastname=<%= BulunanSoyad %> name=<%= defuzun %> short=<%= defkisa %> gender="F" color=<%= Renkler(renksayac) %> email="" mobile="" partner_id=""/>

                    renksayac = renksayac + 1
                    If renksayac = 51 Then
                        renksayac = 0
                    End If


                Next


            End If
        End If


        ' **** SINIF ve GRUP OLUSTURACAK XML KODU



        Dim cocukXML As Integer = 0



        ' cocukXML is one group-id counter shared by all classes. Each class takes five
        ' consecutive ids, so the class at row i owns ids 5i to 5i+4; for example, the third class
        ' (i = 2) gets 10 to 14. groupsxml(50000) therefore fits at most 10000 classes.
        If verbak.Text = "Y" Then



            If TABLO_SINIFDataGridView.Rows.Count > 0 Then
                For i = 0 To TABLO_SINIFDataGridView.Rows.Count - 1

                    derskodu = TABLO_SINIFDataGridView.Rows(i).Cells(0).Value
                    defkisa = TABLO_SINIFDataGridView.Rows(i).Cells(1).Value & ":" & derskodu
                    ' The short attribute reuses the same "name:id" text as name. teacherid,
                    ' classroomids and grade are left empty.
                    classesxml(i) = <class id=<%= derskodu %> name=<%= defkisa %> short=<%= defkisa %> teacherid="" classroomids="" grade="" partner_id=""/>



                    ' ##### BURADA GRUPLARI OLUSTURYORUM ####


                    groupsxml(cocukXML) = <group id=<%= cocukXML %> name="Bütün Sınıf" classid=<%= derskodu %> studentids="" entireclass="1" divisiontag="0" studentcount=""/>

                    ' The first group has entireclass 1 and divisiontag 0. The next two share
                    ' divisiontag 1 and the last two share divisiontag 2, so each pair forms one
                    ' division of the same class.
                    groupsxml(cocukXML + 1) = <group id=<%= cocukXML + 1 %> name="Grup 1" classid=<%= derskodu %> studentids="" entireclass="0" divisiontag="1" studentcount=""/>

                    groupsxml(cocukXML + 2) = <group id=<%= cocukXML + 2 %> name="Grup 2" classid=<%= derskodu %> studentids="" entireclass="0" divisiontag="1" studentcount=""/>

                    groupsxml(cocukXML + 3) = <group id=<%= cocukXML + 3 %> name="Erkekler" classid=<%= derskodu %> studentids="" entireclass="0" divisiontag="2" studentcount=""/>

                    groupsxml(cocukXML + 4) = <group id=<%= cocukXML + 4 %> name="Kızlar" classid=<%= derskodu %> studentids="" entireclass="0" divisiontag="2" studentcount=""/>

                    ' Receives the class id and the id of the class's first group, the one with
                    ' entireclass 1. It runs before the counter advances and before lessons are
                    ' read from lessons_dgv below, so the order of these steps matters.
                    lessons_dgv_groupid_ata(derskodu, cocukXML)

                    ' Moves past the five ids just used, so the next class starts five higher.
                    cocukXML = cocukXML + 5


                Next


            End If

        Else

            If TABLO_SINIFDataGridView1.Rows.Count > 0 Then
                For i = 0 To TABLO_SINIFDataGridView1.Rows.Count - 1

                    ' Same class and group export from the suffixed grid. The id pattern and call
                    ' order are the same as in the branch above.
                    derskodu = TABLO_SINIFDataGridView1.Rows(i).Cells(0).Value
                    defkisa = TABLO_SINIFDataGridView1.Rows(i).Cells(1).Value & ":" & derskodu
                    classesxml(i) = <class id=<%= derskodu %> name=<%= defkisa %> short=<%= defkisa %> teacherid="" classroomids="" grade="" partner_id=""/>


                    ' ##### BURADA GRUPLARI OLUSTURYORUM ####
                    groupsxml(cocukXML) = <group id=<%= cocukXML %> name="Bütün Sınıf" classid=<%= derskodu %> studentids="" entireclass="1" divisiontag="0" studentcount=""/>

                    groupsxml(cocukXML + 1) = <group id=<%= cocukXML + 1 %> name="Grup 1" classid=<%= derskodu %> studentids="" entireclass="0" divisiontag="1" studentcount=""/>

                    groupsxml(cocukXML + 2) = <group id=<%= cocukXML + 2 %> name="Grup 2" classid=<%= derskodu %> studentids="" entireclass="0" divisiontag="1" studentcount=""/>

                    groupsxml(cocukXML + 3) = <group id=<%= cocukXML + 3 %> name="Erkekler" classid=<%= derskodu %> studentids="" entireclass="0" divisiontag="2" studentcount=""/>

                    groupsxml(cocukXML + 4) = <group id=<%= cocukXML + 4 %> name="Kızlar" classid=<%= derskodu %> studentids="" entireclass="0" divisiontag="2" studentcount=""/>

                    lessons_dgv_groupid_ata(derskodu, cocukXML)


                    cocukXML = cocukXML + 5

                Next


            End If

        End If


        ' *** DERS OLUSTURMA XML KODU ***
        If lessons_dgv.Rows.Count > 0 Then

            ' Column mapping: 0 is id, 1 classids, 2 subjectid, 3 teacherids, 4 groupids, 5
            ' periodspercard and 6 periodsperweek. The fixed termsdefid, weeksdefid and daysdefid
            ' match the ids of the termsdef, the weeksdef and the first daysdef written into the
            ' template. Every lesson therefore points at those definitions. Capacity is always "*"
            ' and partner_id is always "-99".
            For i = 0 To lessons_dgv.Rows.Count - 1

                lessonsxml(i) = <lesson id=<%= lessons_dgv.Rows(i).Cells(0).Value %>
                                    classids=<%= lessons_dgv.Rows(i).Cells(1).Value %>
                                    subjectid=<%= lessons_dgv.Rows(i).Cells(2).Value %>
                                    periodspercard=<%= lessons_dgv.Rows(i).Cells(5).Value %>
                                    periodsperweek=<%= lessons_dgv.Rows(i).Cells(6).Value %>
                                    teacherids=<%= lessons_dgv.Rows(i).Cells(3).Value %>
                                    classroomids=""
                                    groupids=<%= lessons_dgv.Rows(i).Cells(4).Value %>
                                    capacity="*"
                                    seminargroup=""
                                    termsdefid="E3D86DBCD719A78D"
                                    weeksdefid="58AFC1D7E31A40FF"
                                    daysdefid="F97DDB6D6FEC57FB"
                                    partner_id="-99"/>

            Next

        End If

        ' LESSON KODLARI YUKARDA


        ' ********************************************

        If card_dgv.Rows.Count > 0 Then

            ' Column 0 is the lesson id, 1 the period and 2 the days mask; weeks and terms are
            ' always "1". The days text is copied unchanged, so its length has to match the day
            ' masks chosen below.
            For i = 0 To card_dgv.Rows.Count - 1

                cardsxml(i) = <card lessonid=<%= card_dgv.Rows(i).Cells(0).Value %>
                                  classroomids=""
                                  period=<%= card_dgv.Rows(i).Cells(1).Value %>
                                  weeks="1"
                                  terms="1"
                                  days=<%= card_dgv.Rows(i).Cells(2).Value %>/>


            Next

        End If


        ' HAFTASONU DAHIL ISE
        If HAFTASONU_VARMI = True Then

            ' With the weekend, each mask has seven characters, one per day, in the order of the
            ' single-day entries with ids 1 to 7. The first entry lists every single-day mask
            ' separated by commas, and the second has all ones. For example, id 3 is the third
            ' position, "0010000".
            daysdefsxml(0) = <daysdef id="F97DDB6D6FEC57FB" name="Herhangi Bir Gün" short="X" days="1000000,0100000,0010000,0001000,0000100,0000010,0000001"/>

            daysdefsxml(1) = <daysdef id="E4EE337633E0B5F8" name="Her Gün" short="E" days="1111111"/>

            daysdefsxml(2) = <daysdef id="1" name="Pazartesi" short="Pa" days="1000000"/>


            daysdefsxml(3) = <daysdef id="2" name="Salı" short="Sa" days="0100000"/>

            daysdefsxml(4) = <daysdef id="3" name="Çarşamba" short="Ça" days="0010000"/>

            daysdefsxml(5) = <daysdef id="4" name="Perşembe" short="Pe" days="0001000"/>


            daysdefsxml(6) = <daysdef id="5" name="Cuma" short="Cu" days="0000100"/>


            daysdefsxml(7) = <daysdef id="6" name="Cumartesi" short="Ct" days="0000010"/>

            daysdefsxml(8) = <daysdef id="7" name="Pazar" short="Pz" days="0000001"/>

        Else

            ' Without the weekend, the masks have five characters, so id 3 is "00100". Only slots
            ' 0 to 6 are filled here; slots 7 and 8 stay Nothing and are left out of the document.
            daysdefsxml(0) = <daysdef id="F97DDB6D6FEC57FB" name="Herhangi Bir Gün" short="X" days="10000,01000,00100,00010,00001"/>

            daysdefsxml(1) = <daysdef id="E4EE337633E0B5F8" name="Her Gün" short="E" days="11111"/>

            daysdefsxml(2) = <daysdef id="1" name="Pazartesi" short="Pa" days="10000"/>


            daysdefsxml(3) = <daysdef id="2" name="Salı" short="Sa" days="01000"/>

            daysdefsxml(4) = <daysdef id="3" name="Çarşamba" short="Ça" days="00100"/>

            daysdefsxml(5) = <daysdef id="4" name="Perşembe" short="Pe" days="00010"/>


            daysdefsxml(6) = <daysdef id="5" name="Cuma" short="Cu" days="00001"/>

        End If
        'Yeni XML olustur
        newDoc = <?xml version="1.0" encoding="windows-1254"?>
                 <timetable Kaşif="2021.6.66" importtype="database" options="export:idprefix:%CHRID,import:idprefix:%TEMPID,groupstype1,decimalseparatordot,lessonsincludeclasseswithoutstudents,handlestudentsafterlessons" defaultexport="1" displayname="Kaşif ders programı 2021 XML" displaycountries="">
                     <periods options="canadd,export:silent" columns="period,name,short,starttime,endtime">
                         <%= periodsxml %>
                     </periods>
                     <daysdefs options="canadd,export:silent" columns="id,days,name,short">
                         <%= daysdefsxml %>
                     </daysdefs>
                     <weeksdefs options="canadd,export:silent" columns="id,weeks,name,short">
                         <weeksdef id="58AFC1D7E31A40FF" name="Tüm Haftalar" short="Tümü" weeks="1"/>
                     </weeksdefs>
                     <termsdefs options="canadd,export:silent" columns="id,terms,name,short">
                         <termsdef id="E3D86DBCD719A78D" name="Bütün Bir yıl" short="YIL" terms="1"/>
                     </termsdefs>
                     <subjects options="canadd,export:silent" columns="id,name,short,partner_id">
                         <%= subjectsxml %>
                     </subjects>
                     <teachers options="canadd,export:silent" columns="id,name,short,gender,color,email,mobile,partner_id,firstname,lastname">
                         <%= teachersxml %>
                     </teachers>
                     <buildings options="canadd,export:silent" columns="id,name,partner_id"/>
                     <classrooms options="canadd,export:silent" columns="id,name,short,capacity,buildingid,partner_id"/>
                     <grades options="canadd,export:silent" columns="grade,name,short">
                         <grade name="Sınıf 1" short="G 1" grade="1"/>
                         <grade name="Sınıf 2" short="G 2" grade="2"/>
                         <grade name="Sınıf 3" short="G 3" grade="3"/>
                         <grade name="Sınıf 4" short="G 4" grade="4"/>
                         <grade name="Sınıf 5" short="G 5" grade="5"/>
                         <grade name="Sınıf 6" short="G 6" grade="6"/>
                         <grade name="Sınıf 7" short="G 7" grade="7"/>
                         <grade name="Sınıf 8" short="G 8" grade="8"/>
                         <grade name="Sınıf 9" short="G 9" grade="9"/>
                         <grade name="Sınıf 10" short="G 10" grade="10"/>
                         <grade name="Sınıf 11" short="G 11" grade="11"/>
                         <grade name="Sınıf 12" short="G 12" grade="12"/>
                         <grade name="Sınıf 13" short="G 13" grade="13"/>
                         <grade name="Sınıf 14" short="G 14" grade="14"/>
                         <grade name="Sınıf 15" short="G 15" grade="15"/>
                         <grade name="Sınıf 16" short="G 16" grade="16"/>
                         <grade name="Sınıf 17" short="G 17" grade="17"/>
                         <grade name="Sınıf 18" short="G 18" grade="18"/>
                         <grade name="Sınıf 19" short="G 19" grade="19"/>
                         <grade name="Sınıf 20" short="G 20" grade="20"/>
                     </grades>
                     <classes options="canadd,export:silent" columns="id,name,short,classroomids,teacherid,grade,partner_id">
                         <%= classesxml %>
                     </classes>
                     <groups options="canadd,export:silent" columns="id,classid,name,entireclass,divisiontag,studentcount,studentids">
                         <%= groupsxml %>
                     </groups>
                     <students options="canadd,export:silent" columns="id,classid,name,number,email,mobile,partner_id,firstname,lastname"/>
                     <studentsubjects options="canadd,export:silent" columns="studentid,subjectid,seminargroup,importance,alternatefor"/>
                     <lessons options="canadd,export:silent" columns="id,subjectid,classids,groupids,teacherids,classroomids,periodspercard,periodsperweek,daysdefid,weeksdefid,termsdefid,seminargroup,capacity,partner_id">
                         <%= lessonsxml %>
                     </lessons>
                     <cards options="canadd,export:silent" columns="lessonid,period,days,weeks,terms,classroomids">
                         <%= cardsxml %>
                     </cards>
                 </timetable>

        'Dosyaya kaydet


        Try
            newDoc.Save(TextBox2.Text & "/" & Trim(TextBox1.Text) & ".xml")
        Catch ex As Exception When TypeOf ex Is System.IO.IOException OrElse TypeOf ex Is UnauthorizedAccessException
            ExcelBekle.Visible = False
            MsgBox(ex.Message, , "Dosya Kaydedilemedi")
            Exit Sub
        End Try


        ' Hidden only once the document has been saved.
        ExcelBekle.Visible = False


        ' The day count shown, 7 or 5, follows the same HAFTASONU_VARMI test that chose the mask
        ' length above. The period figure comes from KAC_SAAT_VAR, not from the loop count used
        ' for periodsxml.
        If HAFTASONU_VARMI = True Then
            MsgBox("Veritabaniniz Basariyla Disari Aktarildi!" & vbCr & vbCr & "Gunluk Ders Saatiniz: " & KAC_SAAT_VAR & vbCr & "Gun Sayısınız: 7", , "ISLEM BASARILI")
        Else
            MsgBox("Veritabaniniz Basariyla Disari Aktarildi!" & vbCr & vbCr & "Gunluk Ders Saatiniz: " & KAC_SAAT_VAR & vbCr & "Gun Sayısınız: 5", , "ISLEM BASARILI")
        End If


    End Sub

    ''' <summary>
    ''' Lets the user pick the folder in which Button1 writes the XML file; the chosen folder goes
    ''' into TextBox2.
    ''' </summary>
    Private Sub Label39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label39.Click
        If FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            TextBox2.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    ''' <summary>
    ''' Gives every lesson row of the class sinif_id (lessons_dgv column 1, Class ID) the id of that
    ''' class's whole-class group in column 4 (Group ID), which Button1 writes as the lesson's
    ''' groupids.
    ''' </summary>
    Private Sub lessons_dgv_groupid_ata(ByVal sinif_id As String, ByVal grup_id As Integer)
        Dim i As Integer
        For i = 0 To lessons_dgv.Rows.Count - 1
            If Trim(lessons_dgv.Rows(i).Cells(1).Value) = Trim(sinif_id) Then
                lessons_dgv.Rows(i).Cells(4).Value = grup_id
            End If
        Next
    End Sub

End Class
