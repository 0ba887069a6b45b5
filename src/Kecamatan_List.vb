''' <summary>
''' Lists districts and opens Kecamatan_Popup to add or edit one; when the popup saves, it uses the
''' shared ThisFor set here to choose between create and update. For an edit, the selected row is
''' copied into the popup's boxes, ThisKecamatanId and ThisKabupatenId before the popup is shown.
''' The grid is reloaded after each dialog closes.
''' </summary>
Public Class Kecamatan_List
    Private Sub Kecamatan_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadKecamatan(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ThisFor = "add"
        ' In add mode the popup clears its boxes when it loads.
        Kecamatan_Popup.ShowDialog()
        ThisLoadKecamatan(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ThisFor = "edit"
        ' With no current row CurrentCell is Nothing, so the first read throws.
        Try
            With Kecamatan_Popup
                ' Column indexes follow the property order of ThisKecamatanField.
                ThisKecamatanId = ThisGridView(0, ThisGridView.CurrentCell.RowIndex).Value
                .TKODE.Text = ThisGridView(1, ThisGridView.CurrentCell.RowIndex).Value
                .TNAMA.Text = ThisGridView(2, ThisGridView.CurrentCell.RowIndex).Value
                .TKABUPATEN.Text = ThisGridView(3, ThisGridView.CurrentCell.RowIndex).Value
                ' The popup sends ThisKabupatenId as kabupatenid, so an edit saved without a new
                ' regency pick keeps this regency.
                ThisKabupatenId = ThisGridView(4, ThisGridView.CurrentCell.RowIndex).Value
                .ShowDialog()
            End With
            ThisLoadKecamatan(ThisGridView, txtCari, Me)
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ThisNumberPage = 1
        ThisNumberGrid = 1
        ThisLoadKecamatan(ThisGridView, txtCari, Me)
    End Sub
End Class
