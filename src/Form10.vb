''' <summary>
''' Every weekday uses the same pattern: ComboBox1 to ComboBox5 stand for Pazartesi to Cuma, and the
''' item "Yok" means no duty on that day.
''' </summary>
Public Class Form10

    ''' <summary>
    ''' Loads the post list into the hidden grid, then copies it into all five day combos so that
    ''' each day offers the same choices.
    ''' </summary>
    Private Sub Form10_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Nobet_yerleriTableAdapter.Fill(Me.AsistanDataSet.nobet_yerleri)
        ' The lists are cleared before "Yok" goes in first, so index 0 is always "Yok" and
        ' repeated loads do not duplicate entries.
        ComboBox1.Items.Clear()
        ComboBox2.Items.Clear()
        ComboBox3.Items.Clear()
        ComboBox4.Items.Clear()
        ComboBox5.Items.Clear()
        ComboBox1.Items.Add("Yok")
        ComboBox2.Items.Add("Yok")
        ComboBox3.Items.Add("Yok")
        ComboBox4.Items.Add("Yok")
        ComboBox5.Items.Add("Yok")
        ''Nobet Yerleri Bilgisini Combo box a ekleyelim
        If Nobet_yerleriDataGridView.Rows.Count > 0 Then
            Dim i As Integer
            Dim strtemp As String
            ' AllowUserToAddRows is False, so Rows.Count counts only data rows and the loop never
            ' reads an empty new-row placeholder.
            For i = 0 To Nobet_yerleriDataGridView.Rows.Count - 1
                ' Cell 1 is bound to nobet_yeri. The value is trimmed so it matches the trimmed
                ' text that Button2_Click compares and sends on.
                strtemp = Trim(CStr(Nobet_yerleriDataGridView.Rows(i).Cells(1).Value))
                ComboBox1.Items.Add(strtemp)
                ComboBox2.Items.Add(strtemp)
                ComboBox3.Items.Add(strtemp)
                ComboBox4.Items.Add(strtemp)
                ComboBox5.Items.Add(strtemp)
            Next i
        End If
        ' Index 0 always exists because "Yok" was added even when the post table is empty, so
        ' every day starts as no duty.
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
        ComboBox4.SelectedIndex = 0
        ComboBox5.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Checks each chosen day in order, Pazartesi to Cuma, then builds the schedule line. The check
    ''' for a day runs only if its combo is not "Yok".
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim sorgu_str_giris As String = ""
        If Trim(ComboBox1.Text) <> "Yok" Then
            sorgu_str_giris = "Pazartesi (" & Trim(ComboBox1.Text) & ")"
            ' The query takes the same "Day (post)" text four times plus Form7.Label11's text. Its
            ' rows are read back through Ogretmen_bilgiDataGridView, and cell 1 of row 0 is the
            ' ogretmen column named in the warning.
            Me.Ogretmen_bilgiTableAdapter.Bu_Nobetten_Varmi(Me.AsistanDataSet.ogretmen_bilgi, sorgu_str_giris, sorgu_str_giris, sorgu_str_giris, sorgu_str_giris, Trim(Form7.Label11.Text))
            If Ogretmen_bilgiDataGridView.Rows.Count > 0 Then
                If MsgBox("          Pazartesi Gunu " & ComboBox1.Text & " Adli Nobet Yerinde " & Ogretmen_bilgiDataGridView.Rows(0).Cells(1).Value & " Adli Ogretmenin de Nobet Gorevi Var. Ayni Gun, Ayni Nobet Yerine 1 den Fazla Ogretmen Gorevlendirmesi Yapilacaktir." & Chr(13) & Chr(13) & "          Devam Edip Nobet Kaydini Tamamlamak Istiyor Musunuz?", vbYesNo, "UYARI") = vbNo Then
                    ' Answering No stops here, so Form7.Label22 is left unchanged, the dialog
                    ' stays open and later days go unchecked. Answering Yes moves on to the next
                    ' day.
                    Exit Sub
                End If
            End If
        End If
        If Trim(ComboBox2.Text) <> "Yok" Then
            sorgu_str_giris = "Sali (" & Trim(ComboBox2.Text) & ")"
            Me.Ogretmen_bilgiTableAdapter.Bu_Nobetten_Varmi(Me.AsistanDataSet.ogretmen_bilgi, sorgu_str_giris, sorgu_str_giris, sorgu_str_giris, sorgu_str_giris, Trim(Form7.Label11.Text))
            If Ogretmen_bilgiDataGridView.Rows.Count > 0 Then
                If MsgBox("          Sali Gunu " & ComboBox2.Text & " Adli Nobet Yerinde " & Ogretmen_bilgiDataGridView.Rows(0).Cells(1).Value & " Adli Ogretmenin de Nobet Gorevi Var. Ayni Gun, Ayni Nobet Yerine 1 den Fazla Ogretmen Gorevlendirmesi Yapilacaktir." & Chr(13) & Chr(13) & "          Devam Edip Nobet Kaydini Tamamlamak Istiyor Musunuz?", vbYesNo, "UYARI") = vbNo Then
                    Exit Sub
                End If
            End If
        End If
        If Trim(ComboBox3.Text) <> "Yok" Then
            sorgu_str_giris = "Carsamba (" & Trim(ComboBox3.Text) & ")"
            Me.Ogretmen_bilgiTableAdapter.Bu_Nobetten_Varmi(Me.AsistanDataSet.ogretmen_bilgi, sorgu_str_giris, sorgu_str_giris, sorgu_str_giris, sorgu_str_giris, Trim(Form7.Label11.Text))
            If Ogretmen_bilgiDataGridView.Rows.Count > 0 Then
                If MsgBox("          Carsamba Gunu " & ComboBox3.Text & " Adli Nobet Yerinde " & Ogretmen_bilgiDataGridView.Rows(0).Cells(1).Value & " Adli Ogretmenin de Nobet Gorevi Var. Ayni Gun, Ayni Nobet Yerine 1 den Fazla Ogretmen Gorevlendirmesi Yapilacaktir." & Chr(13) & Chr(13) & "          Devam Edip Nobet Kaydini Tamamlamak Istiyor Musunuz?", vbYesNo, "UYARI") = vbNo Then
                    Exit Sub
                End If
            End If
        End If
        If Trim(ComboBox4.Text) <> "Yok" Then
            sorgu_str_giris = "Persembe (" & Trim(ComboBox4.Text) & ")"
            Me.Ogretmen_bilgiTableAdapter.Bu_Nobetten_Varmi(Me.AsistanDataSet.ogretmen_bilgi, sorgu_str_giris, sorgu_str_giris, sorgu_str_giris, sorgu_str_giris, Trim(Form7.Label11.Text))
            If Ogretmen_bilgiDataGridView.Rows.Count > 0 Then
                If MsgBox("          Persembe Gunu " & ComboBox4.Text & " Adli Nobet Yerinde " & Ogretmen_bilgiDataGridView.Rows(0).Cells(1).Value & " Adli Ogretmenin de Nobet Gorevi Var. Ayni Gun, Ayni Nobet Yerine 1 den Fazla Ogretmen Gorevlendirmesi Yapilacaktir." & Chr(13) & Chr(13) & "          Devam Edip Nobet Kaydini Tamamlamak Istiyor Musunuz?", vbYesNo, "UYARI") = vbNo Then
                    Exit Sub
                End If
            End If
        End If
        If Trim(ComboBox5.Text) <> "Yok" Then
            sorgu_str_giris = "Cuma (" & Trim(ComboBox5.Text) & ")"
            Me.Ogretmen_bilgiTableAdapter.Bu_Nobetten_Varmi(Me.AsistanDataSet.ogretmen_bilgi, sorgu_str_giris, sorgu_str_giris, sorgu_str_giris, sorgu_str_giris, Trim(Form7.Label11.Text))
            If Ogretmen_bilgiDataGridView.Rows.Count > 0 Then
                If MsgBox("          Cuma Gunu " & ComboBox5.Text & " Adli Nobet Yerinde " & Ogretmen_bilgiDataGridView.Rows(0).Cells(1).Value & " Adli Ogretmenin de Nobet Gorevi Var. Ayni Gun, Ayni Nobet Yerine 1 den Fazla Ogretmen Gorevlendirmesi Yapilacaktir." & Chr(13) & Chr(13) & "          Devam Edip Nobet Kaydini Tamamlamak Istiyor Musunuz?", vbYesNo, "UYARI") = vbNo Then
                    Exit Sub
                End If
            End If
        End If
        ' The text is reset because it still holds the last query text. Each chosen day is then
        ' appended with a trailing space.
        sorgu_str_giris = ""
        If Trim(ComboBox1.Text) <> "Yok" Then
            sorgu_str_giris = sorgu_str_giris & "Pazartesi (" & Trim(ComboBox1.Text) & ") "
        End If
        If Trim(ComboBox2.Text) <> "Yok" Then
            sorgu_str_giris = sorgu_str_giris & "Sali (" & Trim(ComboBox2.Text) & ") "
        End If
        If Trim(ComboBox3.Text) <> "Yok" Then
            sorgu_str_giris = sorgu_str_giris & "Carsamba (" & Trim(ComboBox3.Text) & ") "
        End If
        If Trim(ComboBox4.Text) <> "Yok" Then
            sorgu_str_giris = sorgu_str_giris & "Persembe (" & Trim(ComboBox4.Text) & ") "
        End If
        If Trim(ComboBox5.Text) <> "Yok" Then
            sorgu_str_giris = sorgu_str_giris & "Cuma (" & Trim(ComboBox5.Text) & ") "
        End If
        ' Trim removes the final trailing space. For example, Pazartesi "Kantin" and Carsamba
        ' "Bahce" with the other days on "Yok" give "Pazartesi (Kantin) Carsamba (Bahce)". If
        ' every day is "Yok", the result is an empty string.
        Form7.Label22.Text = Trim(sorgu_str_giris)
        ' The dialog is closed and disposed only after the result has been written to Form7.
        Me.Close()
        Me.Dispose()
    End Sub
End Class
