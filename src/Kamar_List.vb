''' <summary>
''' Lists rooms and opens Kamar_Popup to add or edit one, steering the popup through the shared
''' ThisFor flag. For an edit, the selected row is copied into the popup's boxes and the shared ids
''' before the popup is shown. Each time a dialog closes, the grid is reloaded with the current
''' search.
''' </summary>
Public Class Kamar_List
    Private Sub Kamar_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadRuangan(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' ThisFor is read by the popup, so it must be set before ShowDialog.
        ThisFor = "add"
        Kamar_Popup.ShowDialog()
        ' Runs after the modal dialog closes, whether or not anything was saved.
        ThisLoadRuangan(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ThisFor = "edit"
        ' With no current row CurrentCell is Nothing, so the first read throws.
        Try
            With Kamar_Popup
                ' Column indexes follow the property order of ThisRuanganField.
                ThisRuanganId = ThisGridView(0, ThisGridView.CurrentCell.RowIndex).Value
                .TKODE.Text = ThisGridView(1, ThisGridView.CurrentCell.RowIndex).Value
                .TNAMA.Text = ThisGridView(2, ThisGridView.CurrentCell.RowIndex).Value
                .TGRUPKAMAR.Text = ThisGridView(3, ThisGridView.CurrentCell.RowIndex).Value
                .TKELASKAMAR.Text = ThisGridView(4, ThisGridView.CurrentCell.RowIndex).Value
                .TKETERANGAN.Text = ThisGridView(5, ThisGridView.CurrentCell.RowIndex).Value
                ' The group and class ids go into shared variables rather than boxes;
                ' ThisLoadRuangan gives columns 6 and 7 no caption.
                ThisKamarGrupId = ThisGridView(6, ThisGridView.CurrentCell.RowIndex).Value
                ThisKamarKelasId = ThisGridView(7, ThisGridView.CurrentCell.RowIndex).Value
                .ShowDialog()
            End With
            ThisLoadRuangan(ThisGridView, txtCari, Me)
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ThisNumberPage = 1
        ThisNumberGrid = 1
        ThisLoadRuangan(ThisGridView, txtCari, Me)
    End Sub
End Class
