''' <summary>
''' Shows prescription records in ThisGridView and lets the user add, delete, print and page through
''' them. Load, add, delete and paging reload the grid through ThisLoadResep with the search text
''' from txtCari. Paging moves the shared counters ThisNumberGrid and ThisNumberPage in steps of 100
''' and 1, and Load resets both to 1.
''' </summary>
Public Class Resep_Pasien_List

    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        Resep_Pasien_Popup.ShowDialog()
        ' Runs only after the modal popup closes, so the reload shows what it added.
        Call ThisLoadResep(ThisGridView, txtCari, Me)
    End Sub




    Private Sub Resep_Pasien_List_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        Call ThisLoadResep(ThisGridView, txtCari, Me)
    End Sub


    Private Sub btnHapus_Click(sender As System.Object, e As System.EventArgs) Handles btnHapus.Click
        Try
            Call DeleteItemData(ThisGridView, "http://" & ThisServer & "/AppPuskesmasli/resep.php?aksi=delete", Me)
            Call ThisLoadResep(ThisGridView, txtCari, Me)
        Catch ex As Exception
            ' Any exception from the delete or the reload ends here with this prompt.
            MsgBox("Pilih data yang akan dihapus", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End Try
    End Sub

    Private Sub btnCetakResep_Click(sender As System.Object, e As System.EventArgs) Handles btnCetakResep.Click
        Try
            ' Column 8 of the current row holds the id; with no current cell, CurrentCell is
            ' Nothing and the Catch prompts instead.
            ThisPelayananId = ThisGridView.Item(8, ThisGridView.CurrentCell.RowIndex).Value
            CreateItemData.Clear()
            CreateItemData.Add("pelayananid", ThisPelayananId)

            With Resep_Pasien_Preview
                ThisLoadPelaporan(.ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/previewresep.php?aksi=hasilresep", Me)
                .ShowDialog()
            End With

        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End Try
    End Sub

    Private Sub btnNext_Click(sender As System.Object, e As System.EventArgs) Handles btnNext.Click
        ThisNumberGrid = ThisNumberGrid + 100
        ThisNumberPage = ThisNumberPage + 1
        Call ThisLoadResep(ThisGridView, txtCari, Me)
    End Sub

    Private Sub btnPrev_Click(sender As System.Object, e As System.EventArgs) Handles btnPrev.Click
        ' For example, page 2 with grid 101 steps back to page 1 with grid 1; on page 1 nothing
        ' reloads.
        If ThisNumberPage = 1 Or ThisNumberGrid = 1 Then
            Exit Sub
        Else
            ThisNumberPage = ThisNumberPage - 1
            ThisNumberGrid = ThisNumberGrid - 100
            Call ThisLoadResep(ThisGridView, txtCari, Me)
        End If

    End Sub

End Class
