''' <summary>
''' A form that lists records in ThisGridView, filtered by txtCari and paged by the shared counters
''' ThisNumberPage and ThisNumberGrid. Every refresh goes through ThisLoadPasienLama. Add and edit
''' both open Pasien_Lama_Popup as a modal dialog. Before edit opens it, the selected row is copied
''' into the popup's controls and into shared Id variables. Delete, history and the card preview
''' also act on the row of the current cell. Because ShowDialog blocks, each reload that follows a
''' dialog runs only after the user closes it.
''' </summary>
Public Class Pasien_Lama_List

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' ThisFor is set before the modal popup opens, so the value is already in place for as
        ' long as the popup runs.
        ThisFor = "add"
        Pasien_Lama_Popup.ShowDialog()
        ThisLoadPasienLama(ThisGridView, txtCari, Me)
    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ThisFor = "edit"
        ' Any exception while filling the popup ends here and the popup is not shown: with no
        ' current cell the "select data first" message, otherwise the exception's own text.
        Try
            With Pasien_Lama_Popup
                ' Every value is read by column position from the row of the current cell. Column
                ' 0 and columns 23–32 go into shared variables, and columns 1–3 and 5–22 go into
                ' popup controls; column 4 is never read. If the grid's column order changes, each
                ' of these indices must change with it.
                ThisPasienId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                .TNOMORINDEK.Text = ThisGridView.Item(1, ThisGridView.CurrentCell.RowIndex).Value
                .TREKAMMEDIS.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                .TNAMALENGKAP.Text = ThisGridView.Item(3, ThisGridView.CurrentCell.RowIndex).Value
                .TTANGGALKUNJUNG.Value = ThisGridView.Item(5, ThisGridView.CurrentCell.RowIndex).Value
                .TTANGGALLAHIR.Value = ThisGridView.Item(6, ThisGridView.CurrentCell.RowIndex).Value
                .TUMUR.Text = ThisGridView.Item(7, ThisGridView.CurrentCell.RowIndex).Value
                .TKELUHAN.Text = ThisGridView.Item(8, ThisGridView.CurrentCell.RowIndex).Value
                .TJENISPERAWATAN.Text = ThisGridView.Item(9, ThisGridView.CurrentCell.RowIndex).Value
                .TKAMARINAP.Text = ThisGridView.Item(10, ThisGridView.CurrentCell.RowIndex).Value
                .TJENISKUNJUNGAN.Text = ThisGridView.Item(11, ThisGridView.CurrentCell.RowIndex).Value
                .TJENISPELAYANAN.Text = ThisGridView.Item(12, ThisGridView.CurrentCell.RowIndex).Value
                .TPOLIKLINIK.Text = ThisGridView.Item(13, ThisGridView.CurrentCell.RowIndex).Value
                .TJENISPEKERJAAN.Text = ThisGridView.Item(14, ThisGridView.CurrentCell.RowIndex).Value
                .TPEKERJAAN.Text = ThisGridView.Item(15, ThisGridView.CurrentCell.RowIndex).Value
                .CMBJENISKELAMIN.Text = ThisGridView.Item(16, ThisGridView.CurrentCell.RowIndex).Value
                .TSTATUSHUBUNGAN.Text = ThisGridView.Item(17, ThisGridView.CurrentCell.RowIndex).Value
                .TNAMAKEPALAKELUARGA.Text = ThisGridView.Item(18, ThisGridView.CurrentCell.RowIndex).Value
                .TNOMORKARTUKELUARGA.Text = ThisGridView.Item(19, ThisGridView.CurrentCell.RowIndex).Value
                .TDESA.Text = ThisGridView.Item(20, ThisGridView.CurrentCell.RowIndex).Value
                .TRT.Text = ThisGridView.Item(21, ThisGridView.CurrentCell.RowIndex).Value
                .TRW.Text = ThisGridView.Item(22, ThisGridView.CurrentCell.RowIndex).Value
                ThisKartuKeluargaId = ThisGridView.Item(23, ThisGridView.CurrentCell.RowIndex).Value
                ThisJenisPerawatanId = ThisGridView.Item(24, ThisGridView.CurrentCell.RowIndex).Value
                ThisRuanganId = ThisGridView.Item(25, ThisGridView.CurrentCell.RowIndex).Value
                ThisJenisKunjunganId = ThisGridView.Item(26, ThisGridView.CurrentCell.RowIndex).Value
                ThisJenisPelayananId = ThisGridView.Item(27, ThisGridView.CurrentCell.RowIndex).Value
                ThisDesaId = ThisGridView.Item(28, ThisGridView.CurrentCell.RowIndex).Value
                ThisStatusKeluargaId = ThisGridView.Item(29, ThisGridView.CurrentCell.RowIndex).Value
                ThisPoliKlinikId = ThisGridView.Item(30, ThisGridView.CurrentCell.RowIndex).Value
                ThisPekerjaanJenisId = ThisGridView.Item(31, ThisGridView.CurrentCell.RowIndex).Value
                ThisPekerjaanId = ThisGridView.Item(32, ThisGridView.CurrentCell.RowIndex).Value
                ' This must come after TNOMORINDEK is filled, because the popup's own grid is
                ' loaded using that textbox.
                ThisLoadHistoriPasien(.ThisGridView, .TNOMORINDEK, Me)
                .ShowDialog()
            End With
            ' If filling the popup throws, this reload is skipped.
            ThisLoadPasienLama(ThisGridView, txtCari, Me)
        Catch ex As Exception
            MsgBox(If(ThisGridView.CurrentCell Is Nothing, "Pilih data dahulu", ex.Message), MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub

    
    Private Sub Pasien_Lama_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ThisNumberGrid moves in steps of 100 per page while ThisNumberPage moves by 1, and both
        ' start at 1. For example, page 3 pairs with grid value 201.
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadPasienLama(ThisGridView, txtCari, Me)
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Try
            ' Without a current row the delete throws and the "select data" message is shown.
            Call DeleteItemData(ThisGridView, "http://" & ThisServer & "/AppPuskesmasli/pasienlama.php?aksi=delete", Me)
            ThisLoadPasienLama(ThisGridView, txtCari, Me)
        Catch ex As Exception
            MsgBox("Pilih data yang akan dihapus", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub

    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ' Both branches do the same thing. Any change to the search text, including clearing it,
        ' returns the list to page 1 and reloads it.
        If txtCari.Text <> "" Then
            ThisNumberPage = 1
            ThisNumberGrid = 1
            ThisLoadPasienLama(ThisGridView, txtCari, Me)
        Else
            ThisNumberGrid = 1
            ThisNumberPage = 1
            ThisLoadPasienLama(ThisGridView, txtCari, Me)
        End If
    End Sub

    Private Sub btnHistori_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHistori.Click
        Try
            With Pasien_Riwayat
                .TNOMORINDEK.Text = ThisGridView.Item(1, ThisGridView.CurrentCell.RowIndex).Value
                ' The history grid is loaded only when the selected row's column 1 is not empty.
                ' The dialog is shown either way.
                If .TNOMORINDEK.Text <> "" Then
                    ThisLoadPasien(.ThisGridView, .TNOMORINDEK, Me)
                End If
                .ShowDialog()
            End With
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub

    Private Sub btnKartuRwatJalan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKartuRwatJalan.Click
        Try
            ' Reading CurrentCell.RowIndex with no current cell throws, which leads to the "Pilih
            ' data dulu" message.
            Dim ThisCode As String = ThisGridView.Item(1, ThisGridView.CurrentCell.RowIndex).Value
            ' CreateItemData is cleared and then given only the "nomor" entry before
            ' ThisLoadPelaporan runs, so no entry from an earlier call carries over.
            CreateItemData.Clear()
            CreateItemData.Add("nomor", ThisCode)
            With Pasien_Preview_Popup
                ThisLoadPelaporan(.ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/karturawatjalan.php?aksi=riwayatpasien", Me)
                .ShowDialog()
            End With
        Catch ex As Exception
            MsgBox("Pilih data dulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")

        End Try
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click

        ' A value of 1 in either counter counts as the first page, and then nothing happens. From
        ' page 2 (grid 101), the else branch gives page 1 and grid 1.
        If ThisNumberPage = 1 Or ThisNumberGrid = 1 Then

        Else
            ThisNumberPage = ThisNumberPage - 1
            ThisNumberGrid = ThisNumberGrid - 100
            ThisLoadPasienLama(ThisGridView, txtCari, Me)
        End If
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Both counters advance together, keeping ThisNumberGrid equal to 100 × (ThisNumberPage −
        ' 1) + 1. For example, page 1 and grid 1 become page 2 and grid 101. There is no upper
        ' limit here, so what a page past the data shows depends on ThisLoadPasienLama.
        ThisNumberGrid = ThisNumberGrid + 100
        ThisNumberPage = ThisNumberPage + 1
        ThisLoadPasienLama(ThisGridView, txtCari, Me)
    End Sub
End Class
