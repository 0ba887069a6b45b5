' Shows a selectable list of service visits for one day and copies the chosen row into another
' form. Load and calendar changes put a date and a clinic id into the shared CreateItemData and
' call a loader that fills ThisGridView. The three search boxes do the same with a filter name and
' the typed text. The shared ThisforCRUD value picks both the loader used at Load and the form
' that btnSelect fills. CreateItemData must be cleared and refilled before each loader call.
Imports Microsoft.VisualBasic.FileIO
Imports System.Drawing.Image
Imports System.Drawing.Printing
Imports System.Drawing.Text

Public Class Pelayanan_Select_List
    ''' <summary>
    ''' Day sent as "tanggal". Load sets it to today and the calendar replaces it, so every later
    ''' search stays within that same day.
    ''' </summary>
    Private ThisDate As String

    Private Sub TNAMAPASIEN_TextChanged(sender As System.Object, e As System.EventArgs) Handles TNAMAPASIEN.TextChanged
        ' Clearing first means the loader sees only this call's keys, not a date or filter left
        ' over from an earlier event.
        CreateItemData.Clear()
        ' Both branches send the same keys, so emptying the box reloads the day unfiltered rather
        ' than leaving the last results on screen.
        If TNAMAPASIEN.Text <> "" Then
            CreateItemData.Add("filter", "nama")
            CreateItemData.Add("param", TNAMAPASIEN.Text)
            CreateItemData.Add("tanggal", ThisDate)
            CreateItemData.Add("poliklinikid", Dorrezo_Login.ThisPoliKlinikParam)
            ThisLoadPelayananFilter(ThisGridView, Me)
        Else
            CreateItemData.Add("filter", "nama")
            CreateItemData.Add("param", TNAMAPASIEN.Text)
            CreateItemData.Add("tanggal", ThisDate)
            CreateItemData.Add("poliklinikid", Dorrezo_Login.ThisPoliKlinikParam)
            ThisLoadPelayananFilter(ThisGridView, Me)
        End If
    End Sub

    Private Sub Pelayanan_Select_List_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter selects the current row through the button's own handler, so the same error
        ' handling applies; Escape closes without copying anything.
        Select Case e.KeyCode
            Case Keys.Enter
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Pelayanan_Select_List_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ThisNumberGrid = 1
        ' The format has no leading zero on the month but two digits for the day, so month 3, day
        ' 5 ends in "-3-05".
        ThisDate = Format(Now(), "yyyy-M-dd")
        CreateItemData.Clear()
        ' Prescription mode is the only case that uses the separate resep loader. Every other case
        ' uses the per-clinic loader.
        If ThisforCRUD = "resep pasien" Then
            CreateItemData.Add("tanggal", ThisDate)
            CreateItemData.Add("poliklinikid", Dorrezo_Login.ThisPoliKlinikParam)
            ThisLoadPelayananForResep(ThisGridView, Me)
        Else
            ' All three branches add the same two keys and call the same loader, so the grid
            ' depends only on the date and the clinic id, not on the access role.
            If Dorrezo_Login.ThisPoliKlinikParam <> "" Or Dorrezo_Login.ThisHakAksesParam = "Petugas Poli" Then
                CreateItemData.Add("tanggal", ThisDate)
                CreateItemData.Add("poliklinikid", Dorrezo_Login.ThisPoliKlinikParam)
                ThisLoadPelayananPerPoli(ThisGridView, Me)
            ElseIf Dorrezo_Login.ThisHakAksesParam = "Loket" Then
                CreateItemData.Add("tanggal", ThisDate)
                CreateItemData.Add("poliklinikid", Dorrezo_Login.ThisPoliKlinikParam)
                ThisLoadPelayananPerPoli(ThisGridView, Me)
            Else
                CreateItemData.Add("tanggal", ThisDate)
                CreateItemData.Add("poliklinikid", Dorrezo_Login.ThisPoliKlinikParam)
                ThisLoadPelayananPerPoli(ThisGridView, Me)
            End If
        End If
    End Sub

    Private Sub btnSelect_Click(sender As System.Object, e As System.EventArgs) Handles btnSelect.Click
        Try
            ' Each mode copies its own set of grid columns into its own target form. Columns 7 and
            ' 10 are never read, and only the detail mode reads column 5 for age and column 13 for
            ' the patient id. A ThisforCRUD value outside these three copies nothing and just
            ' closes the list.
            If ThisforCRUD = "detail pelayanan" Then
                With Pelayanan_Detail_Popup
                    ' The shared ThisPelayananId is set together with the visible id box, both
                    ' from column 0.
                    ThisPelayananId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TIDPELAYANAN.Text = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TNOMORPELAYANAN.Text = ThisGridView.Item(1, ThisGridView.CurrentCell.RowIndex).Value
                    .TNOMORINDEK.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                    .TNAMAPASIEN.Text = ThisGridView.Item(3, ThisGridView.CurrentCell.RowIndex).Value
                    .TREKAMMEDIS.Text = ThisGridView.Item(4, ThisGridView.CurrentCell.RowIndex).Value
                    .TKELUHAN.Text = ThisGridView.Item(6, ThisGridView.CurrentCell.RowIndex).Value
                    .TJENISPELAYANAN.Text = ThisGridView.Item(8, ThisGridView.CurrentCell.RowIndex).Value
                    .TJENISKUNUNGAN.Text = ThisGridView.Item(9, ThisGridView.CurrentCell.RowIndex).Value
                    .TDESA.Text = ThisGridView.Item(11, ThisGridView.CurrentCell.RowIndex).Value
                    .TKECAMATAN.Text = ThisGridView.Item(12, ThisGridView.CurrentCell.RowIndex).Value
                    .TUMUR.Text = ThisGridView.Item(5, ThisGridView.CurrentCell.RowIndex).Value
                    ThisPasienId = ThisGridView.Item(13, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "pembayaran" Then
                With Pelayanan_Pembayaran
                    ThisPelayananId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TIDPELAYANAN.Text = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TNOMORPELAYANAN.Text = ThisGridView.Item(1, ThisGridView.CurrentCell.RowIndex).Value
                    .TNOMORINDEK.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                    .TNAMALENGKAP.Text = ThisGridView.Item(3, ThisGridView.CurrentCell.RowIndex).Value
                    .TREKAMMEDIS.Text = ThisGridView.Item(4, ThisGridView.CurrentCell.RowIndex).Value
                    .TDESA.Text = ThisGridView.Item(11, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "resep pasien" Then
                With Resep_Pasien_Popup
                    ThisPelayananId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TIDPELAYANAN.Text = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TNOMORPELAYANAN.Text = ThisGridView.Item(1, ThisGridView.CurrentCell.RowIndex).Value
                    .TNOMORINDEK.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                    .TNAMALENGKAP.Text = ThisGridView.Item(3, ThisGridView.CurrentCell.RowIndex).Value
                    .TREKAMMEDIS.Text = ThisGridView.Item(4, ThisGridView.CurrentCell.RowIndex).Value
                    .TDESA.Text = ThisGridView.Item(11, ThisGridView.CurrentCell.RowIndex).Value
                    .TKELUHAN.Text = ThisGridView.Item(6, ThisGridView.CurrentCell.RowIndex).Value
                End With
            End If
            ' Close runs only after the copy succeeds. A failure jumps to the Catch block and
            ' leaves the list open.
            Me.Close()
        Catch ex As Exception
            ' If no row is current, CurrentCell is Nothing and reading RowIndex throws, which ends
            ' up here. The user is asked to pick a row first.
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub

    Private Sub ThisCalendar_DateChanged(sender As System.Object, e As System.Windows.Forms.DateRangeEventArgs) Handles ThisCalendar.DateChanged
        ' SelectionStart.Date drops the time part, and the result uses the same format as Load, so
        ' both paths produce the same kind of date text.
        ThisDate = Format(ThisCalendar.SelectionStart.Date, "yyyy-M-dd")
        CreateItemData.Clear()
        ' Changing the date always reloads with the per-clinic loader, even when the form was
        ' opened in prescription mode.
        If Dorrezo_Login.ThisPoliKlinikParam <> "" Or Dorrezo_Login.ThisHakAksesParam = "Petugas Poli" Then
            CreateItemData.Add("tanggal", ThisDate)
            CreateItemData.Add("poliklinikid", Dorrezo_Login.ThisPoliKlinikParam)
            ThisLoadPelayananPerPoli(ThisGridView, Me)
        ElseIf Dorrezo_Login.ThisHakAksesParam = "Loket" Then
            CreateItemData.Add("tanggal", ThisDate)
            CreateItemData.Add("poliklinikid", Dorrezo_Login.ThisPoliKlinikParam)
            ThisLoadPelayananPerPoli(ThisGridView, Me)
        Else
            CreateItemData.Add("tanggal", ThisDate)
            CreateItemData.Add("poliklinikid", Dorrezo_Login.ThisPoliKlinikParam)
            ThisLoadPelayananPerPoli(ThisGridView, Me)
        End If
    End Sub

    Private Sub TNOMORINDEK_TextChanged(sender As System.Object, e As System.EventArgs) Handles TNOMORINDEK.TextChanged
        CreateItemData.Clear()
        ' Unlike the name box, the keys are added once before the branch. The two branches make
        ' the same call, so an empty box reloads the whole day.
        CreateItemData.Add("filter", "nomor indek")
        CreateItemData.Add("param", TNOMORINDEK.Text)
        CreateItemData.Add("tanggal", ThisDate)
        CreateItemData.Add("poliklinikid", Dorrezo_Login.ThisPoliKlinikParam)
        If TNOMORINDEK.Text <> "" Then
            ThisLoadPelayananFilter(ThisGridView, Me)
        Else
            ThisLoadPelayananFilter(ThisGridView, Me)
        End If
    End Sub

    Private Sub TTEMPATTINGGAL_TextChanged(sender As System.Object, e As System.EventArgs) Handles TTEMPATTINGGAL.TextChanged
        CreateItemData.Clear()
        ' Searches by village through the "desa" filter, using the same day and clinic as the
        ' other searches. Clearing the text reloads the unfiltered list.
        CreateItemData.Add("filter", "desa")
        CreateItemData.Add("param", TTEMPATTINGGAL.Text)
        CreateItemData.Add("tanggal", ThisDate)
        CreateItemData.Add("poliklinikid", Dorrezo_Login.ThisPoliKlinikParam)
        If TTEMPATTINGGAL.Text <> "" Then
            ThisLoadPelayananFilter(ThisGridView, Me)
        Else
            ThisLoadPelayananFilter(ThisGridView, Me)
        End If
    End Sub
End Class
