''' <summary>
''' Shows family card records in a grid from which one row is picked to fill another form. Loading,
''' every search edit and paging all call ThisLoadKartuKeluarga with the grid, search box and form.
''' Paging works through the shared ThisNumberGrid and ThisNumberPage counters. Selecting copies
''' cells of the current row into Pasien_Baru_Popup or Anggota_Keluarga_Popup, chosen by the shared
''' ThisforCRUD value, and into shared id variables, then closes the form. Enter selects a row and
''' Escape closes the form.
''' </summary>
Public Class Kartu_Keluarga_Select_List

    Private Sub Kartu_Keluarga_Select_List_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter : btnSelect.PerformClick()
            Case Keys.Escape : Me.Close()
        End Select
    End Sub

    Private Sub Kartu_Keluarga_Select_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Paging resets to the first page on each load, so counters left over from an earlier use
        ' don't open the form on a later page.
        ThisNumberGrid = 1 : ThisNumberPage = 1
        ThisLoadKartuKeluarga(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub TSEARCH_TextChanged(sender As Object, e As EventArgs) Handles TSEARCH.TextChanged
        ' Both branches make the same call, so every edit, including clearing the box, reloads the
        ' grid.
        If Not TSEARCH.Text = "" Then
            ThisLoadKartuKeluarga(ThisGridView, TSEARCH, Me)
        Else
            ThisLoadKartuKeluarga(ThisGridView, TSEARCH, Me)
        End If
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try
            ' If ThisforCRUD matches neither value, nothing is copied but the form still closes.
            If ThisforCRUD = "pasien baru" Then
                With Pasien_Baru_Popup
                    ' Cells are read by fixed column index, so these indexes must match the grid's
                    ' column order.
                    ThisKartuKeluargaId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    ThisDesaId = ThisGridView.Item(11, ThisGridView.CurrentCell.RowIndex).Value
                    .TNOMORKARTUKELUARGA.Text = ThisGridView.Item(1, ThisGridView.CurrentCell.RowIndex).Value
                    ThisNomorIndek = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                    .TNOMORINDEK.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                    .TNAMAKEPALAKELUARGA.Text = ThisGridView.Item(3, ThisGridView.CurrentCell.RowIndex).Value
                    .TDESA.Text = ThisGridView.Item(5, ThisGridView.CurrentCell.RowIndex).Value
                    .TRT.Text = ThisGridView.Item(6, ThisGridView.CurrentCell.RowIndex).Value
                    .TRW.Text = ThisGridView.Item(7, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "anggota" Then
                With Anggota_Keluarga_Popup
                    ThisKartuKeluargaId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TNOMORKK.Text = ThisGridView.Item(1, ThisGridView.CurrentCell.RowIndex).Value
                    ThisNomorIndek = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                    .TNOMORINDEK.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            End If
            Me.Close()
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")

        End Try
    End Sub

    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click
        ' On the first page nothing changes; otherwise, for example, page 3 with grid counter 201
        ' steps back to page 2 with 101.
        If ThisNumberPage = 1 Or ThisNumberGrid = 1 Then
            Exit Sub
        End If
        ThisNumberPage -= 1
        ThisNumberGrid -= 100
        ThisLoadKartuKeluarga(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub btnNExt_Click(sender As Object, e As EventArgs) Handles btnNExt.Click

        ' Each page moves the grid counter by 100, for example from 1 on page 1 to 101 on page 2.
        ThisNumberGrid += 100
        ThisNumberPage += 1
        ThisLoadKartuKeluarga(ThisGridView, TSEARCH, Me)
    End Sub
End Class
