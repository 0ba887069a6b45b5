''' <summary>
''' Lists jenispelayanan.php records and opens Jenis_Pelayanan_Popup modally to add or edit one.
''' Edit copies the current row's id into ThisJenisPelayananId and the code, name and note into the
''' popup, using the shared ThisFor flag to mark the mode. Every path ends with a reload at the
''' current page and search.
''' </summary>
Public Class Jenis_Pelayanan_List
    Private Sub Jenis_Pelayanan_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadJenisPelayanan(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The popup reads this shared flag to tell a new record from an edit.
        ThisFor = "add"
        Jenis_Pelayanan_Popup.ShowDialog()
        ThisLoadJenisPelayanan(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' The flag is set before the Try, so it stays "edit" even when no row is selected.
        ThisFor = "edit"
        ' With no current row CurrentCell is Nothing, so the first read throws.
        Try
            With Jenis_Pelayanan_Popup
                ' Column indexes follow the property order of ThisJenisPelayananField.
                ThisJenisPelayananId = ThisGridView(0, ThisGridView.CurrentCell.RowIndex).Value
                .TKODE.Text = ThisGridView(1, ThisGridView.CurrentCell.RowIndex).Value
                .TNAMA.Text = ThisGridView(2, ThisGridView.CurrentCell.RowIndex).Value
                .TKETERANGAN.Text = ThisGridView(3, ThisGridView.CurrentCell.RowIndex).Value
                .ShowDialog()
            End With
            ' Because ShowDialog blocks, this reload runs after the popup closes.
            ThisLoadJenisPelayanan(ThisGridView, txtCari, Me)
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ' Each keystroke restarts from page 1.
        ThisNumberPage = 1
        ThisNumberGrid = 1
        ThisLoadJenisPelayanan(ThisGridView, txtCari, Me)
    End Sub
End Class
