''' <summary>
''' Records the items of a service. Picking the service loads its items and the patient's earlier
''' diagnoses. The doctor, tariff and diagnosis pickers fill shared ids, which Tambah posts as one
''' item to pelayanandetail.php. Hapus deletes the selected item, and both Tambah and Hapus reload
''' the item grid from the server. The two referral buttons need a picked service, and each opens
''' its own popup.
''' </summary>
Public Class Pelayanan_Detail_Popup

    Private Sub Pelayanan_Detail_Popup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every load starts empty, including the five shared ids this form posts or carries.
        ClearTeksBox(Me)
        ThisGridView.DataSource = Nothing
        ThisGridHistori.DataSource = Nothing
        ThisPelayananId = "" : ThisPasienId = "" : ThisPegawaiId = "" : ThisTarifPelayanaId = "" : ThisDiagnosaId = ""
    End Sub

    ''' <summary>
    ''' Pelayanan_Select_List fills the service and patient; then its items and the patient's earlier
    ''' diagnoses are loaded.
    ''' </summary>
    Private Sub btnCariPelayanan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariPelayanan.Click
        ThisforCRUD = "detail pelayanan"
        Pelayanan_Select_List.ShowDialog()
        If TIDPELAYANAN.Text <> "" Then
            ' Items are keyed by the service id box, while the history uses the patient's index
            ' box.
            ThisLoadDetailPelayanan(ThisGridView, TIDPELAYANAN, Me)
            ThisLoadPelayananHistori(ThisGridHistori, TNOMORINDEK, Me)
        End If
    End Sub

    Private Sub btnCariDokter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariDokter.Click
        ThisforCRUD = "detail pelayanan"
        Dokter_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariTarif_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariTarif.Click
        ThisforCRUD = "detail pelayanan"
        Tarif_Pelayanan_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariDiagnosa_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariDiagnosa.Click
        ThisforCRUD = "detail pelayanan"
        Diagnosa_Select_List.ShowDialog()
    End Sub

    Private Sub btnTambahItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTambahItem.Click
        ' Only the service and doctor boxes are checked; the tariff and diagnosis ids are sent as
        ' they stand.
        If TIDPELAYANAN.Text = "" Or TPELAYANAN.Text = "" Or TNAMADOKTER.Text = "" Then
            MsgBox("Lengkapi data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End If
        CreateItemData.Clear()
        CreateItemData.Add("pelayananid", TIDPELAYANAN.Text)
        CreateItemData.Add("tarifid", ThisTarifPelayanaId)
        CreateItemData.Add("diagnosaid", ThisDiagnosaId)
        CreateItemData.Add("pegawaiid", ThisPegawaiId)
        ' Posts without a success message; the reload below shows the new item.
        SaveDataFormWithoutNotification(Me, "http://" & ThisServer & "/AppPuskesmasli/pelayanandetail.php?aksi=create")
        ' The reload from the server shows the stored items rather than a local copy.
        ThisLoadDetailPelayanan(ThisGridView, TIDPELAYANAN, Me)
    End Sub

    Private Sub btnHapusItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHapusItem.Click
        Try
            ' Any exception from the delete or from the reload shows the selection message.
            DeleteItemData(ThisGridView, "http://" & ThisServer & "/AppPuskesmasli/pelayanandetail.php?aksi=delete", Me)
            ThisLoadDetailPelayanan(ThisGridView, TIDPELAYANAN, Me)
        Catch ex As Exception
            MsgBox("Pilih data yang akan dihapus", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub

    ''' <summary>
    ''' The referral popups pick their own diagnosis (and the BPJS one its doctor) through the same
    ''' shared ids, so this service's picks are put back afterwards.
    ''' </summary>
    Private Sub btnRujukan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRujukan.Click
        If TIDPELAYANAN.Text = "" Then
            MsgBox("Pilih data pasien dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End If
        Dim DiagnosaId As String = ThisDiagnosaId
        Rujukan_Popup.ShowDialog()
        ThisDiagnosaId = DiagnosaId
    End Sub

    Private Sub btnRujukanBPJS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRujukanBPJS.Click
        If TIDPELAYANAN.Text = "" Then
            MsgBox("Pilih data pasien dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End If
        Dim DiagnosaId As String = ThisDiagnosaId, PegawaiId As String = ThisPegawaiId
        With Rujuakan_BPJS_Popup
            ' The popup receives display text only; the ids stay in the shared variables copied
            ' above.
            .TNAMAPASIEN.Text = TNAMAPASIEN.Text
            .TUMUR.Text = TUMUR.Text
            .TNAMADOKTER.Text = TNAMADOKTER.Text
            .TDIAGNOSA.Text = TDIAGNOSA.Text
            .ShowDialog()
        End With
        ' Restored whether the popup saved or was cancelled.
        ThisDiagnosaId = DiagnosaId
        ThisPegawaiId = PegawaiId
    End Sub
End Class
