''' <summary>
''' Lists ThisLoadPegawai records and edits them through Dokter_Popup. Edit copies the current row's
''' eleven cells: ten go to the popup's controls and to ThisPegawaiId, and ThisJabatanId stays in a
''' shared variable. The popup is then shown modally and the list is reloaded at the current page
''' and search.
''' </summary>
Public Class Dokter_List
    Private Sub Dokter_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadPegawai(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The shared flag is read by the popup to tell a new record from an edit.
        ThisFor = "add"
        Dokter_Popup.ShowDialog()
        ThisLoadPegawai(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' The flag is set before the Try, so it stays "edit" even when no row is selected.
        ThisFor = "edit"
        ' With no current row CurrentCell is Nothing, so the first read throws.
        Try
            With Dokter_Popup
                ' Column indexes follow the property order of ThisDokterField.
                ThisPegawaiId = ThisGridView(0, ThisGridView.CurrentCell.RowIndex).Value
                .TKODE.Text = ThisGridView(1, ThisGridView.CurrentCell.RowIndex).Value
                .TNAMA.Text = ThisGridView(2, ThisGridView.CurrentCell.RowIndex).Value
                .TJABATAN.Text = ThisGridView(3, ThisGridView.CurrentCell.RowIndex).Value
                .CMBJENISKELAMIN.Text = ThisGridView(4, ThisGridView.CurrentCell.RowIndex).Value
                .TTEMPATLAHIR.Text = ThisGridView(5, ThisGridView.CurrentCell.RowIndex).Value
                ' A failed assignment, not only a missing row, ends in the Catch with the same
                ' message.
                .TTANGGALLAHIR.Value = ThisGridView(6, ThisGridView.CurrentCell.RowIndex).Value
                .TTELPON.Text = ThisGridView(7, ThisGridView.CurrentCell.RowIndex).Value
                .TEMAIL.Text = ThisGridView(8, ThisGridView.CurrentCell.RowIndex).Value
                .TALAMAT.Text = ThisGridView(9, ThisGridView.CurrentCell.RowIndex).Value
                ' The position id goes to a shared variable, not a popup control, and keeps its
                ' value after the dialog closes.
                ThisJabatanId = ThisGridView(10, ThisGridView.CurrentCell.RowIndex).Value
                .ShowDialog()
            End With
            ' Because ShowDialog blocks, this reload shows whatever the popup saved.
            ThisLoadPegawai(ThisGridView, txtCari, Me)
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ' Any change to the search text restarts from page 1.
        ThisNumberPage = 1
        ThisNumberGrid = 1
        ThisLoadPegawai(ThisGridView, txtCari, Me)
    End Sub
End Class
