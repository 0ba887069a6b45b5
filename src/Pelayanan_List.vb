''' <summary>
''' Lists service records in a paged grid and reloads it after adding, deleting, paging or
''' searching. When ThisPoliKlinikParam is set and ThisHakAksesParam is "Petugas Poli", each reload
''' sends CreateItemData with today's date and the clinic id to a per-clinic loader instead of the
''' paged one. Paging state lives in the shared ThisNumberPage and ThisNumberGrid, which load and
''' search reset to 1 and the prev and next buttons move together in steps of 100 rows. The history
''' button copies the selected row into Pelayanan_Detail_View_Histori, loads its details and adds up
''' a total before showing it.
''' </summary>
Public Class Pelayanan_List
    Dim ThisItemTotal As Double
    Dim ThisDate As String

    Private Sub btnTambah_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ThisFor = "add"
        Call Pelayanan_Popup.ShowDialog()
        ' ShowDialog blocks, so this reload runs only after the popup closes, and the "add" mode
        ' in ThisFor is set before it opens.
        ThisDate = Format(Now(), "yyyy-M-dd")
        If ThisPoliKlinikParam <> "" And ThisHakAksesParam = "Petugas Poli" Then
            ' The shared request data is cleared first so keys from an earlier search, such as
            ' filter and param, are not sent with this request.
            Call CreateItemData.Clear()
            Call CreateItemData.Add("tanggal", ThisDate)
            Call CreateItemData.Add("poliklinikid", ThisPoliKlinikParam)
            Call ThisLoadPelayananPerPoli(ThisGridView, Me)
        Else
            Call ThisLoadPelayanan(ThisGridView, txtCari, Me)
        End If
    End Sub

    Private Sub Pelayanan_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ' Month is written without padding and day with two digits; txtCari_TextChanged reuses
        ' this stored date, so a search sends the date of the last reload.
        ThisDate = Format(Now(), "yyyy-M-dd")
        If ThisPoliKlinikParam <> "" And ThisHakAksesParam = "Petugas Poli" Then
            Call CreateItemData.Clear()
            Call CreateItemData.Add("tanggal", ThisDate)
            Call CreateItemData.Add("poliklinikid", ThisPoliKlinikParam)
            Call ThisLoadPelayananPerPoli(ThisGridView, Me)
        Else
            Call ThisLoadPelayanan(ThisGridView, txtCari, Me)
        End If

    End Sub

    Private Sub btnHistoriDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistoriDetail.Click
        Try

            With Pelayanan_Detail_View_Histori
                ' With no current cell, CurrentCell is Nothing and this line throws, which ends in
                ' the "select data" message below; any other failure in the block shows the same
                ' message.
                ThisPelayananId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                .TIDPELAYANAN.Text = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                .TNOMORPELAYANAN.Text = ThisGridView.Item(1, ThisGridView.CurrentCell.RowIndex).Value
                .TNOMORINDEK.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                .TNAMAPASIEN.Text = ThisGridView.Item(3, ThisGridView.CurrentCell.RowIndex).Value
                .TREKAMMEDIS.Text = ThisGridView.Item(4, ThisGridView.CurrentCell.RowIndex).Value
                ' Grid columns 5, 7 and 10 are skipped; the rest map by position, so changing the
                ' grid's column order breaks this copy.
                .TKELUHAN.Text = ThisGridView.Item(6, ThisGridView.CurrentCell.RowIndex).Value
                .TJENISPELAYANAN.Text = ThisGridView.Item(8, ThisGridView.CurrentCell.RowIndex).Value
                .TJENISKUNUNGAN.Text = ThisGridView.Item(9, ThisGridView.CurrentCell.RowIndex).Value
                .TDESA.Text = ThisGridView.Item(11, ThisGridView.CurrentCell.RowIndex).Value
                .TKECAMATAN.Text = ThisGridView.Item(12, ThisGridView.CurrentCell.RowIndex).Value
                Call ThisLoadDetailPelayanan(.ThisGridView, .TIDPELAYANAN, Me)

                ' The field keeps the last sum, so it is reset before each dialog. Column 3 of the
                ' detail grid is summed: rows of 5000 and 2500 give 7500.
                ThisItemTotal = 0
                For i As Integer = 0 To .ThisGridView.Rows.Count - 1
                    ThisItemTotal = ThisItemTotal + .ThisGridView.Rows(i).Cells(3).Value
                Next
                .TTOTAL.Text = ThisItemTotal
                Call .ShowDialog()
            End With

        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Without a current row the delete throws and the "select data" message is shown.
        Try
            ' The delete URL is built from ThisServer on each click.
            Call DeleteItemData(ThisGridView, "http://" & ThisServer & "/AppPuskesmasli/pelayanan.php?aksi=delete", Me)

            '----------------- RESET WHEN NOT EXIST DATA PADA GRID -------------------
            ThisDate = Format(Now(), "yyyy-M-dd")
            If ThisPoliKlinikParam <> "" And ThisHakAksesParam = "Petugas Poli" Then
                Call CreateItemData.Clear()
                Call CreateItemData.Add("tanggal", ThisDate)
                Call CreateItemData.Add("poliklinikid", ThisPoliKlinikParam)
                Call ThisLoadPelayananPerPoli(ThisGridView, Me)
            Else
                Call ThisLoadPelayanan(ThisGridView, txtCari, Me)
            End If

        Catch ex As Exception
            MsgBox("Pilih data yang akan dihapus", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' Page 1 or row offset 1 means the first page, so nothing happens.
        If ThisNumberPage = 1 Or ThisNumberGrid = 1 Then
        Else
            ThisNumberPage = ThisNumberPage - 1
            ' Going back from page 3 with offset 201 gives page 2 with offset 101, undoing one
            ' step of btnNext.
            ThisNumberGrid = ThisNumberGrid - 100
            Call ThisLoadPelayanan(ThisGridView, txtCari, Me)
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Clinic staff have one unpaged list of their clinic's day.
        If ThisPoliKlinikParam <> "" And ThisHakAksesParam = "Petugas Poli" Then Exit Sub
        ' From page 1 with offset 1 this gives page 2 with offset 101.
        ThisNumberGrid = ThisNumberGrid + 100
        ThisNumberPage = ThisNumberPage + 1
        Call ThisLoadPelayanan(ThisGridView, txtCari, Me)
    End Sub

    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ' A search starts again at page 1; clinic staff search their clinic's day by patient name.
        ThisNumberGrid = 1
        ThisNumberPage = 1
        If ThisPoliKlinikParam <> "" And ThisHakAksesParam = "Petugas Poli" Then
            Call CreateItemData.Clear()
            Call CreateItemData.Add("filter", "nama")
            Call CreateItemData.Add("param", txtCari.Text)
            Call CreateItemData.Add("tanggal", ThisDate)
            Call CreateItemData.Add("poliklinikid", ThisPoliKlinikParam)
            Call ThisLoadPelayananFilter(ThisGridView, Me)
        ElseIf txtCari.Text <> "" Then
            Call ThisLoadPelayanan(ThisGridView, txtCari, Me)
        Else
            Call ThisLoadPelayanan(ThisGridView, txtCari, Me)
        End If

    End Sub

End Class
