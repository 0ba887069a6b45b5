' Opens a modal print preview of the history report for the patient in the selected grid row. The
' row's column 1 value is stored under "nomor" in CreateItemData before the report loads, so the
' load must follow that step.
Imports GALVETEC.Dorrezo_Module_CRUD
Imports GALVETEC.Dorrezo_Login

Public Class Pasien_Riwayat
    Private Sub btnCetak_Click(sender As Object, e As EventArgs) Handles btnCetak.Click
        Try
            ' With no selected cell, CurrentCell.RowIndex throws here, and control jumps to the
            ' Catch block.
            Dim _NOMOR_INDEK As String = ThisGridView.Item(1, ThisGridView.CurrentCell.RowIndex).Value
            CreateItemData.Clear()
            CreateItemData.Add("nomor", _NOMOR_INDEK)

            Dorrezo_All_Pelaporan.ThisLoadPelaporan(Pasien_Preview_Popup.ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/karturawatjalan.php?aksi=riwayatpasien", Me)
            Pasien_Preview_Popup.ShowDialog()
        Catch ex As Exception
            ' A missing selection shows the "Pilih data dulu" prompt instead of the exception
            ' text.
            MsgBox(If(ThisGridView.CurrentCell Is Nothing, "Pilih data dulu", ex.Message), MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
End Class
