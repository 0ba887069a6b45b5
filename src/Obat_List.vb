''' <summary>
''' Lists medicines in pages of 100 rows and opens Obat_Popup to add or edit one through the shared
''' ThisFor flag. Opening the form and searching reset ThisNumberPage and ThisNumberGrid to 1. Prev
''' and Next move the two values together, so the starting row stays 1 + 100 × (page − 1). For an
''' edit, the selected row is copied into the popup's boxes, ThisObatId and ThisSatuanObatId, and
''' the grid is reloaded after each dialog closes.
''' </summary>
Public Class Obat_List
    Private Sub Obat_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadObat(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ThisFor = "add"
        Obat_Popup.ShowDialog()
        ' Reloads after the modal dialog closes, whether or not anything was saved.
        ThisLoadObat(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ThisFor = "edit"
        ' With no current row CurrentCell is Nothing, so the first read throws.
        Try
            With Obat_Popup
                ' Column indexes follow the property order of ThisObatField.
                ThisObatId = ThisGridView(0, ThisGridView.CurrentCell.RowIndex).Value
                .TKODE.Text = ThisGridView(1, ThisGridView.CurrentCell.RowIndex).Value
                .TNAMA.Text = ThisGridView(2, ThisGridView.CurrentCell.RowIndex).Value
                .TSATUAN.Text = ThisGridView(3, ThisGridView.CurrentCell.RowIndex).Value
                .TKETERANGAN.Text = ThisGridView(4, ThisGridView.CurrentCell.RowIndex).Value
                ' The unit id goes into a shared variable rather than a box.
                ThisSatuanObatId = ThisGridView(5, ThisGridView.CurrentCell.RowIndex).Value
                .ShowDialog()
            End With
            ThisLoadObat(ThisGridView, txtCari, Me)
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ThisNumberPage = 1
        ThisNumberGrid = 1
        ThisLoadObat(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' Stops at the first page; pages are 100 rows apart.
        If ThisNumberPage = 1 Or ThisNumberGrid = 1 Then
            'nothing to do
        Else
            ThisNumberPage = ThisNumberPage - 1
            ' Example: page 2 at row 101 returns to page 1 at row 1.
            ThisNumberGrid = ThisNumberGrid - 100
            ThisLoadObat(ThisGridView, txtCari, Me)
        End If
    End Sub
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Example: page 3 at row 201 moves to page 4 at row 301.
        ThisNumberGrid = ThisNumberGrid + 100
        ThisNumberPage = ThisNumberPage + 1
        ThisLoadObat(ThisGridView, txtCari, Me)
    End Sub
End Class
