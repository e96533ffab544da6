''' <summary>
''' Works in two passes that must run in order: Button9 loads the chosen old database into
''' EskiVTDataSet, and Button1 then copies those rows into AsistanDataSet's tables. The bound grids
''' that carry the rows between the passes are placed beyond the 938-pixel-wide client area, so the
''' user sees only DataGridView1.
''' </summary>
Public Class Form29

  Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
    OpenFD2.InitialDirectory = System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments)
    OpenFD2.Title = "Eski Versiyon Veritabani (Asistan.mdb) Dosyanizi Seciniz"
    OpenFD2.Filter = "Dosya Formati (*.mdb)|*.mdb"
    Dim sonuc As DialogResult = OpenFD2.ShowDialog
    ' The path is accepted only when the user confirms with OK; the two Check properties are
    ' settings of the dialog itself, not results of the pick.
    If sonuc = Windows.Forms.DialogResult.OK _
            AndAlso OpenFD2.CheckFileExists _
            And OpenFD2.CheckPathExists Then
      VeriyoluTextBox.Text = OpenFD2.FileName
    End If
  End Sub

  Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

    ' Trimming first means a box holding only spaces counts as empty.
    If Len(Trim(VeriyoluTextBox.Text)) = 0 Then
      MsgBox("          Eski veritabaninizin Yolunu Secmemissiniz. lutfen Once (Gozat) Butonuna Tiklayarak Eski Versiyonunuza Ait Veritabanini Seciniz.", MsgBoxStyle.OkOnly, "UYARI")
      Exit Sub
    End If

    Dim DosyaAdi As String
    Dim i As Integer
    Dim EskiVTDosyaYolu As String
    ' Eleven is the length of "Asistan.mdb". For example, "C:\Eski\Asistan.mdb" yields
    ' "Asistan.mdb" and passes, but "C:\Eski\asistan.mdb" yields "asistan.mdb" and is rejected. A
    ' path shorter than eleven characters comes back whole and also fails.
    Dim KontrolEdilecek As String = Microsoft.VisualBasic.Strings.Right(VeriyoluTextBox.Text, 11)

    If KontrolEdilecek <> "Asistan.MDB" And KontrolEdilecek <> "Asistan.mdb" Then
      MsgBox("          Sectiginiz Veritabani, Nobet Atama Programina Ait Bir Veritabani Degil. Lutfen Nobet Atama Programinizin Eski Versiyonuna Ait (Asistan.mdb) Dosyasini Seciniz.", MsgBoxStyle.OkOnly, "HATALI VERITABANI SECIMI")
      Exit Sub
    End If

    'TUM ESKI KAYITLAR TEMIZLENIYOR ---------------
    ExcelBekle.Visible = True
    ' The wait label is repainted at once, before the long work below blocks the UI thread.
    ExcelBekle.Refresh()
    ' Clearing here keeps a second click from adding the teacher list twice.
    DataGridView1.Rows.Clear()
    '-------------------------------------------------------

    'SECILEN VERITABANI ESKIVT.MDB ADINDA TAMPON KLASOR ICINE KOPYALANIYOR ------------
    EskiVTDosyaYolu = Trim(VeriyoluTextBox.Text)
    DosyaAdi = My.Computer.FileSystem.CurrentDirectory & "\Tampon\EskiVT.MDB"
    Try
      ' On the first run there is no earlier copy to delete, so that exception is ignored.
      My.Computer.FileSystem.DeleteFile(DosyaAdi)
    Catch ex As Exception
    End Try
    Try
      ' If the copy fails, the user is told and the earlier copy is not read.
      My.Computer.FileSystem.CopyFile(EskiVTDosyaYolu, DosyaAdi, True)
    Catch ex As Exception
      MsgBox("          Sectiginiz Veritabani Hatali, Lutfen Eski Versiyonunuza Ait Bir Veritabani Sectiginizden Emin Olun.", MsgBoxStyle.OkOnly, "Okuma Hatasi")
      ExcelBekle.Visible = False
      Exit Sub
    End Try
    ' ****************************************************************************************

    'TAMPON KLASORE KOPYALANAN ESKIVT.MDB CEK-----------------------
    Try
      ' ClearBeforeFill is set on every adapter, so each fill replaces the rows from an earlier
      ' pick. If one fill throws, the tables filled before it keep their new rows.
      Me.SiniflarTableAdapter1.Fill(Me.EskiVTDataSet.siniflar)
      Me.Ogretmen_bilgiTableAdapter1.Fill(Me.EskiVTDataSet.ogretmen_bilgi)
      Me.Nobet_yerleriTableAdapter1.Fill(Me.EskiVTDataSet.nobet_yerleri)
      Me.KurumBilgiTableAdapter1.Fill(Me.EskiVTDataSet.KurumBilgi)
      Me.KuluplerTableAdapter1.Fill(Me.EskiVTDataSet.kulupler)
    Catch ex As Exception
      MsgBox("          Sectiginiz Veritabani Hatali, Lutfen Eski Versiyonunuza Ait Bir Veritabani Sectiginizden Emin Olun.", MsgBoxStyle.OkOnly, "Okuma Hatasi")
      ExcelBekle.Visible = False
      Exit Sub
    End Try
    '**********************************************************************

    'DATA GRID (EKRANA ATILACAK)-----------------------------------------
    If Ogretmen_bilgiDataGridView1.Rows.Count > 0 Then
      ' The columns are read by position in the hidden grid. Cells 1 to 5 are ogretmen,
      ' sinif_ogretmenligi, kulubu, nobet_gunu and nobet_yeri. Cell 0 (kayit_kodu) and cell 6
      ' (nobet_dagilimi) are not listed. Because AllowUserToAddRows is False, Rows.Count counts
      ' only data rows.
      For i = 0 To Ogretmen_bilgiDataGridView1.Rows.Count - 1
        DataGridView1.Rows.Add(Trim(Convert.ToString(Ogretmen_bilgiDataGridView1.Rows.Item(i).Cells(1).Value)),
                               Trim(Convert.ToString(Ogretmen_bilgiDataGridView1.Rows.Item(i).Cells(2).Value)),
                               Trim(Convert.ToString(Ogretmen_bilgiDataGridView1.Rows.Item(i).Cells(3).Value)),
                               Trim(Convert.ToString(Ogretmen_bilgiDataGridView1.Rows.Item(i).Cells(4).Value)),
                               Trim(Convert.ToString(Ogretmen_bilgiDataGridView1.Rows.Item(i).Cells(5).Value)))
      Next i
    Else
      MsgBox("          Eski Veritabaninizda Kayitli Hicbir Ogretmen Bulunamadi", MsgBoxStyle.OkOnly, "Veri Yok")
    End If
    '----------------------------------------------------------------------
    ExcelBekle.Visible = False
  End Sub

  ''' <summary>
  ''' Clears any rows left in the list and hides the wait label until a load starts.
  ''' </summary>
  Private Sub Form29_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    ExcelBekle.Visible = False
    DataGridView1.Rows.Clear()
  End Sub


  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    Dim j As Integer

    ' Only the list's row count is checked. The rows that get written come from the hidden grids,
    ' not from this list.
    If DataGridView1.Rows.Count = 0 Then
      MsgBox("          Eski Veritabaninizdan Alinmis Hicbir Ogretmen Yok. Lutfen Yandaki Aciklamada Anlatilan Adimlari Izleyiniz.", MsgBoxStyle.OkOnly, "Veri Yok")
      Exit Sub
    End If

    ' Each Chr(13) starts a new line in the message. Answering No leaves both databases untouched.
    If MsgBox("          Listede Gorulen ve Eski Veritabaninizdan Alinan Ogretmenler ile Diger Tum Bilgiler, Yeni Versiyonunuza Kaydedilecektir." & Chr(13) _
              & Chr(13) & "DIKKAT : Eski Versiyonunuzdaki Bilgiler Alinmadan Once (Varsa) Yeni Versiyonunuza Kayitli Tum Bilgiler Silinecektir.!" & Chr(13) _
              & Chr(13) & "          Devam Edip Aktarma Islemini Tamamlamak Istiyor Musunuz?", MsgBoxStyle.YesNo, "Onay Alma") = MsgBoxResult.No Then
      Exit Sub
    End If

    ExcelBekle.Visible = True
    ExcelBekle.Refresh()

    ' The wipe and the copy below stand or fall together: the database file is saved first and put
    ' back if any step throws, so a failure leaves the new version's records as they were.
    ' On a new install the file is not there yet: Baglan makes it from the schema, as the adapters would.
    Dim YeniVTDosyaYolu As String = VeriTabani.DosyaYolu(My.Settings.AsistanConnectionString)
    VeriTabani.Baglan(My.Settings.AsistanConnectionString).Dispose()
    My.Computer.FileSystem.CopyFile(YeniVTDosyaYolu, YeniVTDosyaYolu & ".yedek", True)
    Try
      '*************** Once yeni versiyonun tum kayitlarini siliyoruz -----------------

      ' TUM KULUPLER KODLARI SILINIYOR----------- '
      KuluplerTableAdapter.TumunuSil()
      If KuluplerDataGridView1.Rows.Count > 0 Then
        For j = 0 To KuluplerDataGridView1.Rows.Count - 1
          KuluplerTableAdapter.Insert(Trim(Convert.ToString(KuluplerDataGridView1.Rows.Item(j).Cells(0).Value)),
                       Trim(Convert.ToString(KuluplerDataGridView1.Rows.Item(j).Cells(1).Value)))
        Next j
      End If
      '-------------------------------------

      ' TUM KURUM BILGI KAYDI SILINIYOR -------------
      KurumBilgiTableAdapter.TumunuSil()
      If KurumBilgiDataGridView1.Rows.Count > 0 Then
        ' Only the first institution row is copied, even when the old file holds more. Its seven
        ' cells are passed in grid order: KurumAdi, MailAdresi, MailSifre, SMTPAdi, vt_yolu, Ilcesi,
        ' Muduru.
        KurumBilgiTableAdapter.Insert(Trim(Convert.ToString(KurumBilgiDataGridView1.Rows.Item(0).Cells(0).Value)),
                                     Trim(Convert.ToString(KurumBilgiDataGridView1.Rows.Item(0).Cells(1).Value)),
                                     Trim(Convert.ToString(KurumBilgiDataGridView1.Rows.Item(0).Cells(2).Value)),
                                     Trim(Convert.ToString(KurumBilgiDataGridView1.Rows.Item(0).Cells(3).Value)),
                                     Trim(Convert.ToString(KurumBilgiDataGridView1.Rows.Item(0).Cells(4).Value)),
                                     Trim(Convert.ToString(KurumBilgiDataGridView1.Rows.Item(0).Cells(5).Value)),
                                     Trim(Convert.ToString(KurumBilgiDataGridView1.Rows.Item(0).Cells(6).Value)))
      End If
      '--------------------------------------------

      'TUM NOBET YERLERI SILINIYOR --------------------- -
      Nobet_yerleriTableAdapter.TumunuSil()
      If Nobet_yerleriDataGridView1.Rows.Count > 0 Then
        For j = 0 To Nobet_yerleriDataGridView1.Rows.Count - 1
          Nobet_yerleriTableAdapter.Insert(Trim(Convert.ToString(Nobet_yerleriDataGridView1.Rows.Item(j).Cells(0).Value)),
                                           Trim(Convert.ToString(Nobet_yerleriDataGridView1.Rows.Item(j).Cells(1).Value)))
        Next j
      End If
      '-------------------------------------

      'TUM SINIFLAR SILINIYOR ------------------------
      SiniflarTableAdapter.TumunuSil()
      If SiniflarDataGridView1.Rows.Count > 0 Then
        For j = 0 To SiniflarDataGridView1.Rows.Count - 1
          SiniflarTableAdapter.Insert(Trim(Convert.ToString(SiniflarDataGridView1.Rows.Item(j).Cells(0).Value)),
                                      Trim(Convert.ToString(SiniflarDataGridView1.Rows.Item(j).Cells(1).Value)))
        Next j
      End If
      '------------------------------------

      'TUM OGRETMENLER SILINIYOR -------------------------
      Ogretmen_bilgiTableAdapter.TumunuSil()
      If Ogretmen_bilgiDataGridView1.Rows.Count > 0 Then
        For j = 0 To Ogretmen_bilgiDataGridView1.Rows.Count - 1
          ' All seven cells are inserted, including kayit_kodu and nobet_dagilimi, which the list
          ' never showed. Reordering columns in DataGridView1 has no effect on what is written.
          Ogretmen_bilgiTableAdapter.Insert(Trim(Convert.ToString(Ogretmen_bilgiDataGridView1.Rows.Item(j).Cells(0).Value)),
                                            Trim(Convert.ToString(Ogretmen_bilgiDataGridView1.Rows.Item(j).Cells(1).Value)),
                                            Trim(Convert.ToString(Ogretmen_bilgiDataGridView1.Rows.Item(j).Cells(2).Value)),
                                            Trim(Convert.ToString(Ogretmen_bilgiDataGridView1.Rows.Item(j).Cells(3).Value)),
                                            Trim(Convert.ToString(Ogretmen_bilgiDataGridView1.Rows.Item(j).Cells(4).Value)),
                                            Trim(Convert.ToString(Ogretmen_bilgiDataGridView1.Rows.Item(j).Cells(5).Value)),
                                            Trim(Convert.ToString(Ogretmen_bilgiDataGridView1.Rows.Item(j).Cells(6).Value)))
        Next j
      End If
      '------------------------------------
    Catch
      My.Computer.FileSystem.CopyFile(YeniVTDosyaYolu & ".yedek", YeniVTDosyaYolu, True)
      Throw
    Finally
      My.Computer.FileSystem.DeleteFile(YeniVTDosyaYolu & ".yedek")
    End Try

    ExcelBekle.Visible = False

    MsgBox("          Eski Veritabaninizdaki Veriler, Basariyla Alindi.!", MsgBoxStyle.OkOnly, "Islem Basarili")
    ' Closing and disposing the form drops the loaded old data with it.
    Me.Close()
    Me.Dispose()

  End Sub
End Class
