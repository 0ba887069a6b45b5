''' <summary>
''' Lists kabupaten.php records and opens Kabupaten_Popup modally to add or edit one.
''' Kabupaten_Popup reads the shared ThisFor flag: "add" clears its boxes and posts a create, while
''' "edit" keeps the prefilled boxes and posts an update with ThisKabupatenId. Either way it sends
''' ThisPropinsiId as propinsiid.
''' </summary>
Public Class Kabupaten_List
    Private Sub Kabupaten_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadKabupaten(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' Kabupaten_Popup's Load clears its boxes when this flag is "add".
        ThisFor = "add"
        Kabupaten_Popup.ShowDialog()
        ThisLoadKabupaten(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ThisFor = "edit"
        ' With no current row CurrentCell is Nothing, so the first read throws.
        Try
            With Kabupaten_Popup
                ' Column indexes follow the property order of ThisKabupatenField.
                ThisKabupatenId = ThisGridView(0, ThisGridView.CurrentCell.RowIndex).Value
                .TKODE.Text = ThisGridView(1, ThisGridView.CurrentCell.RowIndex).Value
                .TNAMA.Text = ThisGridView(2, ThisGridView.CurrentCell.RowIndex).Value
                .TPROPINSI.Text = ThisGridView(3, ThisGridView.CurrentCell.RowIndex).Value
                ' The popup posts this id as propinsiid, so the row's province is kept unless the
                ' user picks another through Propinsi_Select_List.
                ThisPropinsiId = ThisGridView(4, ThisGridView.CurrentCell.RowIndex).Value
                .ShowDialog()
            End With
            ThisLoadKabupaten(ThisGridView, txtCari, Me)
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ' Paging restarts at 1 on every keystroke.
        ThisNumberPage = 1
        ThisNumberGrid = 1
        ThisLoadKabupaten(ThisGridView, txtCari, Me)
    End Sub
End Class
