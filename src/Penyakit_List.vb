''' <summary>
''' Lists diseases in pages of 100 rows and opens Penyakit_Popup to add or edit one through the
''' shared ThisFor flag. Opening the form and searching reset ThisNumberPage and ThisNumberGrid to
''' 1. Prev and Next move the two values together, so the starting row stays 1 + 100 × (page − 1).
''' For an edit, the selected row is copied into the popup's boxes, ThisPenyakitId and
''' ThisJenisPenyakitId, and the grid is reloaded with the current search after each dialog closes.
''' </summary>
Public Class Penyakit_List
    Private Sub Penyakit_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadPenyakit(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ThisFor = "add"
        Penyakit_Popup.ShowDialog()
        ' Reloads after the modal dialog closes, saved or not.
        ThisLoadPenyakit(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ThisFor = "edit"
        ' With no current row CurrentCell is Nothing, so the first read throws.
        Try
            With Penyakit_Popup
                ' Column indexes follow the property order of ThisPenyakitField.
                ThisPenyakitId = ThisGridView(0, ThisGridView.CurrentCell.RowIndex).Value
                .TKODE.Text = ThisGridView(1, ThisGridView.CurrentCell.RowIndex).Value
                .TNAMA.Text = ThisGridView(2, ThisGridView.CurrentCell.RowIndex).Value
                .TJENISPENYAKIT.Text = ThisGridView(3, ThisGridView.CurrentCell.RowIndex).Value
                .TCIRI.Text = ThisGridView(4, ThisGridView.CurrentCell.RowIndex).Value
                .TKETERANGAN.Text = ThisGridView(5, ThisGridView.CurrentCell.RowIndex).Value
                ' The disease-type id in column 6 goes into a shared variable, not a box.
                ThisJenisPenyakitId = ThisGridView(6, ThisGridView.CurrentCell.RowIndex).Value
                .ShowDialog()
            End With
            ThisLoadPenyakit(ThisGridView, txtCari, Me)
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ThisNumberPage = 1
        ThisNumberGrid = 1
        ThisLoadPenyakit(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' Stops at the first page; pages are 100 rows apart.
        If ThisNumberPage = 1 Or ThisNumberGrid = 1 Then
            'nothing to do
        Else
            ' Example: page 4 at row 301 returns to page 3 at row 201; at page 1 the check above
            ' leaves both values alone.
            ThisNumberPage = ThisNumberPage - 1
            ThisNumberGrid = ThisNumberGrid - 100
            ThisLoadPenyakit(ThisGridView, txtCari, Me)
        End If
    End Sub
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Example: page 1 at row 1 moves to page 2 at row 101.
        ThisNumberGrid = ThisNumberGrid + 100
        ThisNumberPage = ThisNumberPage + 1
        ThisLoadPenyakit(ThisGridView, txtCari, Me)
    End Sub
End Class
