''' <summary>
''' A patient picker dialog: it fills ThisGridView with the visits of one date, lets the user narrow
''' the list by name, index number or village, and copies the chosen row into whichever form
''' ThisforCRUD names. Every load goes through the shared CreateItemData collection. Each handler
''' clears it, adds keys such as "tanggal", "poliklinikid", "filter" and "param", then passes the
''' grid and this form to ThisLoadPasienPerpoli, ThisLoadPasienFilter or
''' ThisLoadPasienFilterPasienLama. ThisforCRUD must be set before the dialog opens, because both
''' the text filters and the select step branch on it.
''' </summary>
Public Class Pasien_Select_List
    ''' <summary>
    ''' Date the grid is built for, as "yyyy-M-dd": the month has no leading zero and the day has
    ''' one, so month 3, day 5 gives "-3-05". It starts as today, only the calendar changes it, and
    ''' every text filter reuses it, so filtering searches the chosen day and not today.
    ''' </summary>
    Dim ThisDate As String
    ''' <summary>
    ''' Enter goes through btnSelect.PerformClick, so it runs the same copy, error message and close
    ''' as clicking the button.
    ''' </summary>
    Private Sub Pasien_Select_List_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
    Private Sub Pasien_Select_List_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Resets the shared ThisNumberGrid to 1 before the first load.
        ThisNumberGrid = 1
        ThisDate = Format(Now(), "yyyy-M-dd")

        ' CreateItemData is shared with the loaders, so it is cleared first; otherwise keys from
        ' an earlier request would still be in it when the new ones are added.
        CreateItemData.Clear()
        ' The clinic id is sent when a clinic parameter is set or the role is "Petugas Poli". For
        ' a "Petugas Poli" user with an empty ThisPoliKlinikParam, "poliklinikid" is added as an
        ' empty string.
        If ThisPoliKlinikParam <> "" Or ThisHakAksesParam = "Petugas Poli" Then
            CreateItemData.Add("tanggal", ThisDate)
            CreateItemData.Add("poliklinikid", ThisPoliKlinikParam)
            ThisLoadPasienPerpoli(ThisGridView, Me)
        ElseIf ThisHakAksesParam = "Loket" Then
            CreateItemData.Add("tanggal", ThisDate)
            ThisLoadPasienPerpoli(ThisGridView, Me)
        Else
            CreateItemData.Add("tanggal", ThisDate)
            ThisLoadPasienPerpoli(ThisGridView, Me)
        End If

    End Sub
  
    ''' <summary>
    ''' Copies the current row into the form that ThisforCRUD names, by column position. The indexes
    ''' must match the column order the loaders give the grid; moving a column fills fields with the
    ''' wrong data without any error. Any exception shows the "select first" message, or its own
    ''' text when a row is current, and leaves this dialog open. If ThisforCRUD matches no branch,
    ''' nothing is copied and the dialog just closes.
    ''' </summary>
    Private Sub btnSelect_Click(sender As System.Object, e As System.EventArgs) Handles btnSelect.Click
        ' Each cell read uses CurrentCell.RowIndex. With no current cell this throws and the catch
        ' shows "Pilih data dahulu". A cell value that cannot convert to the target property also
        ' throws, and fields assigned before the failing line stay filled on the target form.
        Try
            If ThisforCRUD = "pasien lama" Then
                ' Writes to the form's default instance whether or not it is shown. Visible
                ' columns 1–21 go to its controls, and columns 22–31 go to shared id variables
                ' that the other form reads later.
                With Pasien_Lama_Popup
                    .TNOMORINDEK.Text = ThisGridView.Item(1, ThisGridView.CurrentCell.RowIndex).Value
                    .TREKAMMEDIS.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                    .TNOMORKARTUKELUARGA.Text = ThisGridView.Item(18, ThisGridView.CurrentCell.RowIndex).Value
                    .TNAMAKEPALAKELUARGA.Text = ThisGridView.Item(17, ThisGridView.CurrentCell.RowIndex).Value
                    .TNAMALENGKAP.Text = ThisGridView.Item(3, ThisGridView.CurrentCell.RowIndex).Value
                    .TDESA.Text = ThisGridView.Item(19, ThisGridView.CurrentCell.RowIndex).Value
                    .TRT.Text = ThisGridView.Item(20, ThisGridView.CurrentCell.RowIndex).Value
                    .TRW.Text = ThisGridView.Item(21, ThisGridView.CurrentCell.RowIndex).Value
                    .TSTATUSHUBUNGAN.Text = ThisGridView.Item(16, ThisGridView.CurrentCell.RowIndex).Value
                    .TUMUR.Text = ThisGridView.Item(6, ThisGridView.CurrentCell.RowIndex).Value

                    ' These two controls take Value, not Text, so columns 4 and 5 must hold
                    ' something convertible to a date; an empty cell stops the copy here, after
                    ' the earlier fields are already set.
                    .TTANGGALKUNJUNG.Value = ThisGridView.Item(4, ThisGridView.CurrentCell.RowIndex).Value
                    .TTANGGALLAHIR.Value = ThisGridView.Item(5, ThisGridView.CurrentCell.RowIndex).Value

                    .TJENISKUNJUNGAN.Text = ThisGridView.Item(10, ThisGridView.CurrentCell.RowIndex).Value
                    .TKAMARINAP.Text = ThisGridView.Item(9, ThisGridView.CurrentCell.RowIndex).Value
                    .TJENISPERAWATAN.Text = ThisGridView.Item(8, ThisGridView.CurrentCell.RowIndex).Value
                    .TJENISPELAYANAN.Text = ThisGridView.Item(11, ThisGridView.CurrentCell.RowIndex).Value
                    .TKELUHAN.Text = ThisGridView.Item(7, ThisGridView.CurrentCell.RowIndex).Value

                    .TPOLIKLINIK.Text = ThisGridView.Item(12, ThisGridView.CurrentCell.RowIndex).Value
                    .TJENISPEKERJAAN.Text = ThisGridView.Item(13, ThisGridView.CurrentCell.RowIndex).Value
                    .TPEKERJAAN.Text = ThisGridView.Item(14, ThisGridView.CurrentCell.RowIndex).Value
                    .CMBJENISKELAMIN.Text = ThisGridView.Item(15, ThisGridView.CurrentCell.RowIndex).Value

                    ' Columns 22–31 carry ids rather than display text. Their positions must stay
                    ' aligned with the loader's column order, in the same way as the text columns
                    ' above.
                    ThisKartuKeluargaId = ThisGridView.Item(22, ThisGridView.CurrentCell.RowIndex).Value
                    ThisJenisPerawatanId = ThisGridView.Item(23, ThisGridView.CurrentCell.RowIndex).Value
                    ThisRuanganId = ThisGridView.Item(24, ThisGridView.CurrentCell.RowIndex).Value
                    ThisJenisKunjunganId = ThisGridView.Item(25, ThisGridView.CurrentCell.RowIndex).Value
                    ThisJenisPelayananId = ThisGridView.Item(26, ThisGridView.CurrentCell.RowIndex).Value
                    ThisDesaId = ThisGridView.Item(27, ThisGridView.CurrentCell.RowIndex).Value
                    ThisStatusKeluargaId = ThisGridView.Item(28, ThisGridView.CurrentCell.RowIndex).Value
                    ThisPoliKlinikId = ThisGridView.Item(29, ThisGridView.CurrentCell.RowIndex).Value
                    ThisPekerjaanJenisId = ThisGridView.Item(30, ThisGridView.CurrentCell.RowIndex).Value
                    ThisPekerjaanId = ThisGridView.Item(31, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "pelayanan" Then
                ' Copies a subset of the row. It also takes the patient id from column 0 into
                ' ThisPasienId, which the "pasien lama" branch does not set.
                With Pelayanan_Popup
                    .TUMUR.Text = ThisGridView.Item(6, ThisGridView.CurrentCell.RowIndex).Value
                    .TNOMORINDEK.Text = ThisGridView.Item(1, ThisGridView.CurrentCell.RowIndex).Value
                    .TNAMALENGKAP.Text = ThisGridView.Item(3, ThisGridView.CurrentCell.RowIndex).Value
                    .TDESA.Text = ThisGridView.Item(19, ThisGridView.CurrentCell.RowIndex).Value
                    .TJENISKUNJUNGAN.Text = ThisGridView.Item(10, ThisGridView.CurrentCell.RowIndex).Value
                    .TREKAMMEDIS.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                    .TJENISPELAYANAN.Text = ThisGridView.Item(11, ThisGridView.CurrentCell.RowIndex).Value
                    .TKELUHAN.Text = ThisGridView.Item(7, ThisGridView.CurrentCell.RowIndex).Value
                    .TPOLIKLINIK.Text = ThisGridView.Item(12, ThisGridView.CurrentCell.RowIndex).Value
                    ThisPoliKlinikId = ThisGridView.Item(29, ThisGridView.CurrentCell.RowIndex).Value
                    ThisPasienId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    ThisPekerjaanId = ThisGridView.Item(31, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "rawat inap" Then
                ' Column 9 is the room column. Here it fills TKAMAR, while the "pasien lama"
                ' branch puts the same column into TKAMARINAP.
                With Rawat_Inap_Popup
                    .TNOMORINDEK.Text = ThisGridView.Item(1, ThisGridView.CurrentCell.RowIndex).Value
                    .TNAMALENGKAP.Text = ThisGridView.Item(3, ThisGridView.CurrentCell.RowIndex).Value
                    .TDESA.Text = ThisGridView.Item(19, ThisGridView.CurrentCell.RowIndex).Value
                    .TKELUHAN.Text = ThisGridView.Item(7, ThisGridView.CurrentCell.RowIndex).Value
                    .TPEKERJAAN.Text = ThisGridView.Item(14, ThisGridView.CurrentCell.RowIndex).Value
                    .TKAMAR.Text = ThisGridView.Item(9, ThisGridView.CurrentCell.RowIndex).Value
                    ThisPasienId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "item rawat inap" Then
                ' Like "rawat inap", but the patient id from column 0 is also written into the
                ' TIDPASIEN text box. The text filters have no "item rawat inap" branch, so in
                ' this mode typing in them clears CreateItemData and reloads nothing.
                With Rawat_Inap_Item
                    .TNOMORINDEK.Text = ThisGridView.Item(1, ThisGridView.CurrentCell.RowIndex).Value
                    .TNAMALENGKAP.Text = ThisGridView.Item(3, ThisGridView.CurrentCell.RowIndex).Value
                    .TDESA.Text = ThisGridView.Item(19, ThisGridView.CurrentCell.RowIndex).Value
                    .TKELUHAN.Text = ThisGridView.Item(7, ThisGridView.CurrentCell.RowIndex).Value
                    .TPEKERJAAN.Text = ThisGridView.Item(14, ThisGridView.CurrentCell.RowIndex).Value
                    .TKAMAR.Text = ThisGridView.Item(9, ThisGridView.CurrentCell.RowIndex).Value
                    ThisPasienId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TIDPASIEN.Text = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                End With
            End If

            ' Reached only when every assignment in the chosen branch succeeded; any exception
            ' skips it and keeps the dialog open.
            Close()
        Catch ex As Exception
            ' The message depends on whether a row is selected: with none, the user sees the
            ' "select first" text; otherwise the exception's own message is shown.
            MsgBox(If(ThisGridView.CurrentCell Is Nothing, "Pilih data dahulu", ex.Message), vbOKOnly + vbInformation, "Sistem Informasi Manajemen Puskesmas")
        End Try
        
    End Sub
   
    ''' <summary>
    ''' SelectionStart is the first day of the calendar's selection, so with a range selected only
    ''' that day is loaded.
    ''' </summary>
    Private Sub ThisCalendar_DateChanged(sender As Object, e As System.Windows.Forms.DateRangeEventArgs) Handles ThisCalendar.DateChanged
        ThisDate = Format(ThisCalendar.SelectionStart.Date, "yyyy-M-dd")

        CreateItemData.Clear()

        ' Every branch here adds "poliklinikid", unlike the load handler. In the second and third
        ' branches, ThisPoliKlinikParam must be "" because the first test failed, so an empty
        ' clinic id is sent.
        If ThisPoliKlinikParam <> "" Or ThisHakAksesParam = "Petugas Poli" Then
            CreateItemData.Add("tanggal", ThisDate)
            CreateItemData.Add("poliklinikid", ThisPoliKlinikParam)
            ThisLoadPasienPerpoli(ThisGridView, Me)
        ElseIf ThisHakAksesParam = "Loket" Then
            CreateItemData.Add("tanggal", ThisDate)
            CreateItemData.Add("poliklinikid", ThisPoliKlinikParam)
            ThisLoadPasienPerpoli(ThisGridView, Me)
        Else
            CreateItemData.Add("tanggal", ThisDate)
            CreateItemData.Add("poliklinikid", ThisPoliKlinikParam)
            ThisLoadPasienPerpoli(ThisGridView, Me)
        End If

    End Sub
    ''' <summary>
    ''' Each keystroke rebuilds the request from this box alone, so text left in the other filter
    ''' boxes is ignored until they change again. Both inner branches are identical, so clearing the
    ''' box still sends the "nama" filter with an empty "param". Setting Text from code also fires
    ''' this.
    ''' </summary>
    Private Sub TNAMAPASIEN_TextChanged(sender As System.Object, e As System.EventArgs) Handles TNAMAPASIEN.TextChanged
        CreateItemData.Clear()

        ' "pelayanan" filters within the clinic and day through ThisLoadPasienFilter. "pasien
        ' lama" and "rawat inap" send no clinic id and use ThisLoadPasienFilterPasienLama. Any
        ' other mode leaves CreateItemData empty and does not reload the grid.
        If ThisforCRUD = "pelayanan" Then
            If TNAMAPASIEN.Text <> "" Then
                CreateItemData.Add("filter", "nama")
                CreateItemData.Add("param", TNAMAPASIEN.Text)
                CreateItemData.Add("tanggal", ThisDate)
                CreateItemData.Add("poliklinikid", ThisPoliKlinikParam)
                ThisLoadPasienFilter(ThisGridView, Me)
            Else
                CreateItemData.Add("filter", "nama")
                CreateItemData.Add("param", TNAMAPASIEN.Text)
                CreateItemData.Add("tanggal", ThisDate)
                CreateItemData.Add("poliklinikid", ThisPoliKlinikParam)
                ThisLoadPasienFilter(ThisGridView, Me)
            End If
        ElseIf ThisforCRUD = "pasien lama" Or ThisforCRUD = "rawat inap" Then
            If TNAMAPASIEN.Text <> "" Then
                CreateItemData.Add("filter", "nama")
                CreateItemData.Add("param", TNAMAPASIEN.Text)
                CreateItemData.Add("tanggal", ThisDate)
                ThisLoadPasienFilterPasienLama(ThisGridView, Me)
            Else
                CreateItemData.Add("filter", "nama")
                CreateItemData.Add("param", TNAMAPASIEN.Text)
                CreateItemData.Add("tanggal", ThisDate)
                ThisLoadPasienFilterPasienLama(ThisGridView, Me)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Same request shape as the name filter, keyed "nomor indek". The grid then shows only the
    ''' index-number match for ThisDate, and the clinic is added in "pelayanan" mode only.
    ''' </summary>
    Private Sub TNOMORINDEK_TextChanged(sender As System.Object, e As System.EventArgs) Handles TNOMORINDEK.TextChanged
        CreateItemData.Clear()
        
        If ThisforCRUD = "pelayanan" Then
            If TNOMORINDEK.Text <> "" Then
                CreateItemData.Add("filter", "nomor indek")
                CreateItemData.Add("param", TNOMORINDEK.Text)
                CreateItemData.Add("tanggal", ThisDate)
                CreateItemData.Add("poliklinikid", ThisPoliKlinikParam)
                ThisLoadPasienFilter(ThisGridView, Me)
            Else
                CreateItemData.Add("filter", "nomor indek")
                CreateItemData.Add("param", TNOMORINDEK.Text)
                CreateItemData.Add("tanggal", ThisDate)
                CreateItemData.Add("poliklinikid", ThisPoliKlinikParam)
                ThisLoadPasienFilter(ThisGridView, Me)
            End If
        ElseIf ThisforCRUD = "pasien lama" Or ThisforCRUD = "rawat inap" Then
            If TNOMORINDEK.Text <> "" Then
                CreateItemData.Add("filter", "nomor indek")
                CreateItemData.Add("param", TNOMORINDEK.Text)
                CreateItemData.Add("tanggal", ThisDate)
                ThisLoadPasienFilterPasienLama(ThisGridView, Me)
            Else
                CreateItemData.Add("filter", "nomor indek")
                CreateItemData.Add("param", TNOMORINDEK.Text)
                CreateItemData.Add("tanggal", ThisDate)
                ThisLoadPasienFilterPasienLama(ThisGridView, Me)
            End If
        End If
       
    End Sub

    ''' <summary>
    ''' Same request shape as the name filter, keyed "desa". Typing a village replaces any earlier
    ''' name or index filter, because the collection is cleared before each request.
    ''' </summary>
    Private Sub TDESA_TextChanged(sender As System.Object, e As System.EventArgs) Handles TDESA.TextChanged
        CreateItemData.Clear()

        If ThisforCRUD = "pelayanan" Then
            If TDESA.Text <> "" Then
                CreateItemData.Add("filter", "desa")
                CreateItemData.Add("param", TDESA.Text)
                CreateItemData.Add("tanggal", ThisDate)
                CreateItemData.Add("poliklinikid", ThisPoliKlinikParam)
                ThisLoadPasienFilter(ThisGridView, Me)
            Else
                CreateItemData.Add("filter", "desa")
                CreateItemData.Add("param", TDESA.Text)
                CreateItemData.Add("tanggal", ThisDate)
                CreateItemData.Add("poliklinikid", ThisPoliKlinikParam)
                ThisLoadPasienFilter(ThisGridView, Me)
            End If
        ElseIf ThisforCRUD = "pasien lama" Or ThisforCRUD = "rawat inap" Then
            If TDESA.Text <> "" Then
                CreateItemData.Add("filter", "desa")
                CreateItemData.Add("param", TDESA.Text)
                CreateItemData.Add("tanggal", ThisDate)
                ThisLoadPasienFilterPasienLama(ThisGridView, Me)
            Else
                CreateItemData.Add("filter", "desa")
                CreateItemData.Add("param", TDESA.Text)
                CreateItemData.Add("tanggal", ThisDate)
                ThisLoadPasienFilterPasienLama(ThisGridView, Me)
            End If
        End If
    End Sub

    
End Class
