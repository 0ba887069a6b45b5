''' <summary>
''' Shows person records (NIK, name, birth data, parents) from ThisLoadAnggotaKeluarga in
''' ThisGridView, 100 rows a page, and opens Anggota_Keluarga_Popup to add or edit one. Each handler
''' first sets the shared paging counters or the ThisFor flag, then reloads, so the grid always
''' follows those counters and txtCari's text. Edit copies the current row into the popup and into
''' shared id variables before showing it modally.
''' </summary>
Public Class Anggota_Keluarga_List
    Private Sub Anggota_Keluarga_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both counters are shared with the other list forms, so each load puts them back to the
        ' first page.
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadAnggotaKeluarga(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ThisFor = "add"
        Anggota_Keluarga_Popup.ShowDialog()
        ' ShowDialog blocks, so this reload runs only after the popup closes, whether or not
        ' anything was saved.
        ThisLoadAnggotaKeluarga(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' The flag is set before the Try, so it stays "edit" even when no row is selected and the
        ' popup never opens.
        ThisFor = "edit"
        ' With no current row CurrentCell is Nothing, so the first read throws.
        Try
            With Anggota_Keluarga_Popup
                ' Column indexes follow the property order of ThisAnggotaKeluargaField.
                ThisAnggotaKeluargaId = ThisGridView(0, ThisGridView.CurrentCell.RowIndex).Value
                .TNOMORKK.Text = ThisGridView(1, ThisGridView.CurrentCell.RowIndex).Value
                .TNOMORINDEK.Text = ThisGridView(2, ThisGridView.CurrentCell.RowIndex).Value
                ' The card's index number, before the relation's suffix, for the relation picker.
                ThisNomorIndek = Split(.TNOMORINDEK.Text, ".")(0)
                .TNIK.Text = ThisGridView(3, ThisGridView.CurrentCell.RowIndex).Value
                .TNAMA.Text = ThisGridView(4, ThisGridView.CurrentCell.RowIndex).Value
                .CMBJENISKELAMIN.Text = ThisGridView(5, ThisGridView.CurrentCell.RowIndex).Value
                .TTEMPATLAHIR.Text = ThisGridView(6, ThisGridView.CurrentCell.RowIndex).Value
                ' Any exception in this block, not only a missing row, lands in the Catch and
                ' shows the same pick-a-row message.
                .TTANGGALLAHIR.Value = ThisGridView(7, ThisGridView.CurrentCell.RowIndex).Value
                .CMBAGAMA.Text = ThisGridView(8, ThisGridView.CurrentCell.RowIndex).Value
                .CMBPENDIDIKAN.Text = ThisGridView(9, ThisGridView.CurrentCell.RowIndex).Value
                .TPEKERJAAN.Text = ThisGridView(10, ThisGridView.CurrentCell.RowIndex).Value
                .CMBSTATUS.Text = ThisGridView(11, ThisGridView.CurrentCell.RowIndex).Value
                .TSTATUSHUBUNGAN.Text = ThisGridView(12, ThisGridView.CurrentCell.RowIndex).Value
                .CMBKEWARGANEGARAAN.Text = ThisGridView(13, ThisGridView.CurrentCell.RowIndex).Value
                .TIBU.Text = ThisGridView(14, ThisGridView.CurrentCell.RowIndex).Value
                .TAYAH.Text = ThisGridView(15, ThisGridView.CurrentCell.RowIndex).Value
                ' These three ids go to shared variables, not popup controls, and keep their
                ' values after the dialog closes.
                ThisKartuKeluargaId = ThisGridView(16, ThisGridView.CurrentCell.RowIndex).Value
                ThisPekerjaanId = ThisGridView(17, ThisGridView.CurrentCell.RowIndex).Value
                ThisStatusKeluargaId = ThisGridView(18, ThisGridView.CurrentCell.RowIndex).Value
                .ShowDialog()
            End With
            ThisLoadAnggotaKeluarga(ThisGridView, txtCari, Me)
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ' Each keystroke reloads from page 1, so a new search is not read at the old search's page
        ' offset.
        ThisNumberPage = 1
        ThisNumberGrid = 1
        ThisLoadAnggotaKeluarga(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' Stops at the first page; pages are 100 rows apart.
        If ThisNumberPage = 1 Or ThisNumberGrid = 1 Then
            'nothing to do
        Else
            ' Both counters move together: page 3 (grid 201) steps back to page 2 (grid 101).
            ThisNumberPage = ThisNumberPage - 1
            ThisNumberGrid = ThisNumberGrid - 100
            ThisLoadAnggotaKeluarga(ThisGridView, txtCari, Me)
        End If
    End Sub
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' From page 1 (grid 1), one click gives page 2 (grid 101).
        ThisNumberGrid = ThisNumberGrid + 100
        ThisNumberPage = ThisNumberPage + 1
        ThisLoadAnggotaKeluarga(ThisGridView, txtCari, Me)
    End Sub
End Class
