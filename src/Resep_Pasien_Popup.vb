''' <summary>
''' Builds a prescription for a service. The user picks the service, a doctor and drugs through
''' select lists. Each drug is posted to resep.php as its own item at once, and the item grid is
''' reloaded. Simpan then posts the prescription itself with the service and doctor ids. The picked
''' ids live in shared variables, which the load handler resets.
''' </summary>
Public Class Resep_Pasien_Popup

    Private Sub Resep_Pasien_Popup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearTeksBox(Me)
        ThisGridView.DataSource = Nothing
        ' Without this reset, ids picked before the form last closed would be sent with the new
        ' prescription.
        ThisPelayananId = "" : ThisPegawaiId = "" : ThisObatId = ""
    End Sub

    ' Pelayanan_Select_List fills the service boxes; the drugs already added to it are listed.
    Private Sub btnCariPelayanan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariPelayanan.Click
        ThisforCRUD = "resep pasien"
        Pelayanan_Select_List.ShowDialog()
        ' The item grid loads only once a service has been picked; closing the select list without
        ' a pick leaves the grid empty.
        If TIDPELAYANAN.Text <> "" Then ThisLoadDetailResep(ThisGridView, TIDPELAYANAN, Me)
    End Sub

    Private Sub btnCariDokter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariDokter.Click
        ThisforCRUD = "resep pasien"
        Dokter_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariObat_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariObat.Click
        Obat_Select_List.ShowDialog()
    End Sub

    Private Sub btnAddItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddItem.Click
        ' The drug is checked by its name box, which is cleared after each add, so every item
        ' needs a fresh drug pick. The doctor, amount and rule boxes may be empty.
        If TIDPELAYANAN.Text = "" Or TNAMAOBAT.Text = "" Then
            MsgBox("Pilih pelayanan dan obat dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End If
        ' CreateItemData is shared, so it is emptied before this item's fields go in.
        CreateItemData.Clear()
        CreateItemData.Add("pelayananid", TIDPELAYANAN.Text)
        CreateItemData.Add("obatid", ThisObatId)
        CreateItemData.Add("pegawaiid", ThisPegawaiId)
        CreateItemData.Add("jumlah", TJUMLAH.Text)
        CreateItemData.Add("aturan", TATURAN.Text)
        SaveDataFormWithoutNotification(Me, "http://" & ThisServer & "/AppPuskesmasli/resep.php?aksi=createitem")
        ThisLoadDetailResep(ThisGridView, TIDPELAYANAN, Me)
        TKODEOBAT.Text = "" : TNAMAOBAT.Text = "" : TSATUANOBAT.Text = "" : TJUMLAH.Text = "" : TATURAN.Text = ""
    End Sub

    Private Sub btnHapusItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHapusItem.Click
        Try
            DeleteItemData(ThisGridView, "http://" & ThisServer & "/AppPuskesmasli/resep.php?aksi=deleteitem", Me)
            ThisLoadDetailResep(ThisGridView, TIDPELAYANAN, Me)
        Catch ex As Exception
            MsgBox("Pilih data yang akan dihapus", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        If TIDPELAYANAN.Text = "" Then
            MsgBox("Pilih pelayanan dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End If
        CreateItemData.Clear()
        CreateItemData.Add("pelayananid", TIDPELAYANAN.Text)
        CreateItemData.Add("pegawaiid", ThisPegawaiId)
        SaveDataForm(Me, "http://" & ThisServer & "/AppPuskesmasli/resep.php?aksi=create")
    End Sub
End Class
