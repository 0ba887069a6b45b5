''' <summary>
''' Lists service tariffs and opens Tarif_Pelayanan_Popup to add or edit one. It sets the shared
''' ThisFor flag first and reloads the grid when the dialog closes.
''' </summary>
Public Class Tarif_Pelayanan_List
    Private Sub Tarif_Pelayanan_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadTarifPelayanan(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ThisFor = "add"
        Tarif_Pelayanan_Popup.ShowDialog()
        ThisLoadTarifPelayanan(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ThisFor = "edit"
        ' With no current row CurrentCell is Nothing, so the first read throws.
        Try
            ' Edit prefills every popup box from the current row and sets two shared ids, the
            ' tariff's own and its tariff type's, before showing the dialog.
            With Tarif_Pelayanan_Popup
                ' Column indexes follow the property order of ThisTarifPelayananField.
                ThisTarifPelayanaId = ThisGridView(0, ThisGridView.CurrentCell.RowIndex).Value
                .TKODE.Text = ThisGridView(1, ThisGridView.CurrentCell.RowIndex).Value
                .TNAMA.Text = ThisGridView(2, ThisGridView.CurrentCell.RowIndex).Value
                .TJENISTARIF.Text = ThisGridView(3, ThisGridView.CurrentCell.RowIndex).Value
                .TSARANA.Text = ThisGridView(4, ThisGridView.CurrentCell.RowIndex).Value
                .TPERALATAN.Text = ThisGridView(5, ThisGridView.CurrentCell.RowIndex).Value
                ' Column 6 is the harga property, shown under the Total header.
                .THARGA.Text = ThisGridView(6, ThisGridView.CurrentCell.RowIndex).Value
                .TKETERANGAN.Text = ThisGridView(7, ThisGridView.CurrentCell.RowIndex).Value
                ' Column 8 is the hidden tarif_jenis_id. Keeping it in ThisTarifJenisId means the
                ' type stays as it was unless the user picks another in Tarif_Jenis_Select_List,
                ' which sets both the id and TJENISTARIF.
                ThisTarifJenisId = ThisGridView(8, ThisGridView.CurrentCell.RowIndex).Value
                .ShowDialog()
            End With
            ThisLoadTarifPelayanan(ThisGridView, txtCari, Me)
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ThisNumberPage = 1
        ThisNumberGrid = 1
        ThisLoadTarifPelayanan(ThisGridView, txtCari, Me)
    End Sub
End Class
