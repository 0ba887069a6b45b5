''' <summary>
''' Lists family cards in pages of 100 rows and opens Kartu_Keluarga_Popup to add or edit a card, or
''' Kartu_Keluarga_Anggota_Popup to show a card's members. The shared ThisNumberPage and
''' ThisNumberGrid hold the position. Opening the form and searching reset both to 1, while Prev and
''' Next move them together, so ThisNumberGrid stays 1 + 100 × (ThisNumberPage − 1). For an edit,
''' the selected row and its region ids are copied into the popup and the shared ids before the
''' dialog shows, and the grid is reloaded after each dialog closes.
''' </summary>
Public Class Kartu_Keluarga_List
    Private Sub Kartu_Keluarga_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadKartuKeluarga(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ThisFor = "add"
        Kartu_Keluarga_Popup.ShowDialog()
        ' The list is reloaded after the modal dialog closes, saved or not.
        ThisLoadKartuKeluarga(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ThisFor = "edit"
        ' Names this list as the caller, so a "pasien baru" left by the patient screens does not
        ' make the popup create.
        ThisforCRUD = "kartu keluarga"
        ' With no current row CurrentCell is Nothing, so the first read throws.
        Try
            With Kartu_Keluarga_Popup
                ' Column indexes follow the property order of ThisKartuKeluargaField.
                ThisKartuKeluargaId = ThisGridView(0, ThisGridView.CurrentCell.RowIndex).Value
                .TNOMORKARTUKELUARGA.Text = ThisGridView(1, ThisGridView.CurrentCell.RowIndex).Value
                .TNOMORINDEK.Text = ThisGridView(2, ThisGridView.CurrentCell.RowIndex).Value
                .TNAMAKEPALAKELUARGA.Text = ThisGridView(3, ThisGridView.CurrentCell.RowIndex).Value
                .TKODEPOS.Text = ThisGridView(4, ThisGridView.CurrentCell.RowIndex).Value
                .TDESA.Text = ThisGridView(5, ThisGridView.CurrentCell.RowIndex).Value
                .TRT.Text = ThisGridView(6, ThisGridView.CurrentCell.RowIndex).Value
                .TRW.Text = ThisGridView(7, ThisGridView.CurrentCell.RowIndex).Value
                .TKECAMATAN.Text = ThisGridView(8, ThisGridView.CurrentCell.RowIndex).Value
                .TKABUPATEN.Text = ThisGridView(9, ThisGridView.CurrentCell.RowIndex).Value
                .TPROPINSI.Text = ThisGridView(10, ThisGridView.CurrentCell.RowIndex).Value
                ' Columns 11 to 14 hold the village, district, regency and province ids, which go
                ' into shared variables rather than boxes.
                ThisDesaId = ThisGridView(11, ThisGridView.CurrentCell.RowIndex).Value
                ThisKecamatanId = ThisGridView(12, ThisGridView.CurrentCell.RowIndex).Value
                ThisKabupatenId = ThisGridView(13, ThisGridView.CurrentCell.RowIndex).Value
                ThisPropinsiId = ThisGridView(14, ThisGridView.CurrentCell.RowIndex).Value
                .ShowDialog()
            End With
            ThisLoadKartuKeluarga(ThisGridView, txtCari, Me)
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
    Private Sub btnAnggota_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAnggota.Click
        Try
            With Kartu_Keluarga_Anggota_Popup
                ' The card id in column 0 is the search value for the members load below, so it
                ' must be set first.
                .TIDKARTU.Text = ThisGridView(0, ThisGridView.CurrentCell.RowIndex).Value
                ' The members of one card fit on the first page; the list keeps its own page.
                Dim ThisPage As Double = ThisNumberPage
                ThisNumberPage = 1
                ' Fills the popup's grid before the popup opens, using the card id box as the
                ' search and this list as the form.
                ThisLoadAnggotaKartuKeluarga(.ThisGridView, .TIDKARTU, Me)
                ' Restoring the page keeps this list's Prev and Next in step; ThisNumberGrid is
                ' not changed here.
                ThisNumberPage = ThisPage
                .ShowDialog()
            End With
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ThisNumberPage = 1
        ThisNumberGrid = 1
        ThisLoadKartuKeluarga(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' Stops at the first page; pages are 100 rows apart.
        If ThisNumberPage = 1 Or ThisNumberGrid = 1 Then
            'nothing to do
        Else
            ThisNumberPage = ThisNumberPage - 1
            ' Example: page 3 at row 201 steps back to page 2 at row 101.
            ThisNumberGrid = ThisNumberGrid - 100
            ThisLoadKartuKeluarga(ThisGridView, txtCari, Me)
        End If
    End Sub
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Example: page 1 at row 1 becomes page 2 at row 101, keeping both values in step.
        ThisNumberGrid = ThisNumberGrid + 100
        ThisNumberPage = ThisNumberPage + 1
        ThisLoadKartuKeluarga(ThisGridView, txtCari, Me)
    End Sub
End Class
