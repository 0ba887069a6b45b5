''' <summary>
''' Lists new patients in a grid and runs add, edit, delete, history and outpatient-card actions on
''' it, passing data through shared variables rather than parameters. Paging lives in ThisNumberPage
''' and ThisNumberGrid, which the load, search, previous and next handlers reset or step together,
''' the page by 1 and the grid by 100, before each call to ThisLoadPasienBaru with the grid, the
''' search box and this form. Add and edit set ThisFor and then open the same Pasien_Baru_Popup
''' modally. After add, edit and delete the list is loaded again, so changes made in the dialog show
''' up in the grid.
''' </summary>
Public Class Pasien_Baru_List
    Private Sub Pasien_Baru_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Paging starts at page 1 and grid offset 1, the same values that a search change resets
        ' to.
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadPasienBaru(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' ThisFor tells the shared popup which mode to run in, so it has to be set before
        ' ShowDialog.
        ThisFor = "add"
        Pasien_Baru_Popup.ShowDialog()
        ' ShowDialog blocks until the popup closes, so this reload runs only after the dialog has
        ' finished.
        ThisLoadPasienBaru(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ThisFor = "edit"
        ' With no current cell, CurrentCell is Nothing, the first read throws and the "select data
        ' first" message is shown; any other exception in this block shows its own text.
        Try
            With Pasien_Baru_Popup
                ' Each column index is tied to the grid's column order, not to the order of the
                ' popup's fields: for example, column 18 fills the family card number box. Columns
                ' 0 and 22 to 31 go into shared variables rather than popup controls, so
                ' reordering the grid's columns silently swaps the values.
                ThisPasienId = ThisGridView(0, ThisGridView.CurrentCell.RowIndex).Value
                .TNOMORINDEK.Text = ThisGridView(1, ThisGridView.CurrentCell.RowIndex).Value
                .TREKAMMEDIS.Text = ThisGridView(2, ThisGridView.CurrentCell.RowIndex).Value
                .TNOMORKARTUKELUARGA.Text = ThisGridView(18, ThisGridView.CurrentCell.RowIndex).Value
                .TNAMAKEPALAKELUARGA.Text = ThisGridView(17, ThisGridView.CurrentCell.RowIndex).Value
                .TNAMALENGKAP.Text = ThisGridView(3, ThisGridView.CurrentCell.RowIndex).Value
                .TDESA.Text = ThisGridView(19, ThisGridView.CurrentCell.RowIndex).Value
                .TRT.Text = ThisGridView(20, ThisGridView.CurrentCell.RowIndex).Value
                .TRW.Text = ThisGridView(21, ThisGridView.CurrentCell.RowIndex).Value
                .TSTATUSHUBUNGAN.Text = ThisGridView(16, ThisGridView.CurrentCell.RowIndex).Value
                .TUMUR.Text = ThisGridView(6, ThisGridView.CurrentCell.RowIndex).Value
                ' A cell value that cannot be assigned to the date control throws here, and
                ' because a cell is selected the catch shows the exception's own text.
                .TTANGGALKUNJUNG.Value = ThisGridView(4, ThisGridView.CurrentCell.RowIndex).Value
                .TTANGGALLAHIR.Value = ThisGridView(5, ThisGridView.CurrentCell.RowIndex).Value
                .TJENISKUNJUNGAN.Text = ThisGridView(10, ThisGridView.CurrentCell.RowIndex).Value
                .TKAMARINAP.Text = ThisGridView(9, ThisGridView.CurrentCell.RowIndex).Value
                .TJENISPERAWATAN.Text = ThisGridView(8, ThisGridView.CurrentCell.RowIndex).Value
                .TJENISPELAYANAN.Text = ThisGridView(11, ThisGridView.CurrentCell.RowIndex).Value
                .TKELUHAN.Text = ThisGridView(7, ThisGridView.CurrentCell.RowIndex).Value
                .TPOLIKLINIK.Text = ThisGridView(12, ThisGridView.CurrentCell.RowIndex).Value
                .TJENISPEKERJAAN.Text = ThisGridView(13, ThisGridView.CurrentCell.RowIndex).Value
                .TPEKERJAAN.Text = ThisGridView(14, ThisGridView.CurrentCell.RowIndex).Value
                .CMBJENISKELAMIN.Text = ThisGridView(15, ThisGridView.CurrentCell.RowIndex).Value
                ThisKartuKeluargaId = ThisGridView(22, ThisGridView.CurrentCell.RowIndex).Value
                ThisJenisPerawatanId = ThisGridView(23, ThisGridView.CurrentCell.RowIndex).Value
                ThisRuanganId = ThisGridView(24, ThisGridView.CurrentCell.RowIndex).Value
                ThisJenisKunjunganId = ThisGridView(25, ThisGridView.CurrentCell.RowIndex).Value
                ThisJenisPelayananId = ThisGridView(26, ThisGridView.CurrentCell.RowIndex).Value
                ThisDesaId = ThisGridView(27, ThisGridView.CurrentCell.RowIndex).Value
                ThisStatusKeluargaId = ThisGridView(28, ThisGridView.CurrentCell.RowIndex).Value
                ThisPoliKlinikId = ThisGridView(29, ThisGridView.CurrentCell.RowIndex).Value
                ThisPekerjaanJenisId = ThisGridView(30, ThisGridView.CurrentCell.RowIndex).Value
                ThisPekerjaanId = ThisGridView(31, ThisGridView.CurrentCell.RowIndex).Value
                .ShowDialog()
            End With
            ThisLoadPasienBaru(ThisGridView, txtCari, Me)
        Catch ex As Exception
            MsgBox(If(ThisGridView.CurrentCell Is Nothing, "Pilih data dahulu", ex.Message), MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' Without a current row the delete throws, the reload is skipped and a "choose data"
            ' message is shown.
            DeleteItemData(ThisGridView, "http://" & Dorrezo_Login.ThisServer + "/AppPuskesmasli/pasien.php?aksi=delete", Me)
            ThisLoadPasienBaru(ThisGridView, txtCari, Me)
        Catch ex As Exception
            MsgBox("Pilih data yang akan dihapus", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ' Both branches do the same thing, so every text change, including clearing the box, goes
        ' back to page 1 and reloads with the current search text.
        If Not txtCari.Text = "" Then
            ThisNumberPage = 1
            ThisNumberGrid = 1
            ThisLoadPasienBaru(ThisGridView, txtCari, Me)
        Else
            ThisNumberPage = 1
            ThisNumberGrid = 1
            ThisLoadPasienBaru(ThisGridView, txtCari, Me)
        End If
    End Sub
    Private Sub btnHistori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistori.Click
        Try
            With Pasien_Riwayat
                ' The row's column 1 value is the key for the history form. Its grid is filled
                ' only when that value is non-empty, but the dialog opens either way.
                .TNOMORINDEK.Text = ThisGridView(1, ThisGridView.CurrentCell.RowIndex).Value
                If Not .TNOMORINDEK.Text = "" Then
                    ThisLoadPasien(.ThisGridView, .TNOMORINDEK, Me)
                End If
                .ShowDialog()
            End With
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
    Private Sub btnBuatKartuRwatJalan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuatKartuRwatJalan.Click
        Try
            Dim ThisReference As String = ThisGridView(1, ThisGridView.CurrentCell.RowIndex).Value
            ' Clearing first leaves the row's column 1 value as the only "nomor" entry that
            ' ThisLoadPelaporan can send with the card request.
            CreateItemData.Clear()
            CreateItemData.Add("nomor", ThisReference)
            With Pasien_Preview_Popup
                ThisLoadPelaporan(.ThisPreview, "http://" & Dorrezo_Login.ThisServer + "/AppPuskesmasli/karturawatjalan.php?aksi=karturawatjalan", Me)
                .ShowDialog()
            End With
        Catch ex As Exception
            MsgBox("Pilih data dulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' Because the test uses Or, nothing happens if either counter is at its start. Otherwise,
        ' for example, page 3 with grid 201 becomes page 2 with grid 101.
        If ThisNumberPage = 1 Or ThisNumberGrid = 1 Then
            'nothing to do
        Else
            ThisNumberPage = ThisNumberPage - 1
            ThisNumberGrid = ThisNumberGrid - 100
            ThisLoadPasienBaru(ThisGridView, txtCari, Me)
        End If
    End Sub
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' There is no upper limit here, so Next always advances both counters and reloads, even
        ' past the last page.
        ThisNumberGrid = ThisNumberGrid + 100
        ThisNumberPage = ThisNumberPage + 1
        ThisLoadPasienBaru(ThisGridView, txtCari, Me)
    End Sub
End Class
