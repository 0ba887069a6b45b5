''' <summary>
''' Opens a new service for a patient. Pasien_Select_List and Poli_Klinik_Select_List fill the boxes
''' and shared ids, and Save posts those ids with the complaint to pelayanan.php.
''' </summary>
Public Class Pelayanan_Popup

    Private Sub Pelayanan_Popup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearTeksBox(Me)
        ' Clearing these ids on each load keeps an earlier patient's ids out of the post.
        ThisPasienId = "" : ThisPoliKlinikId = "" : ThisPekerjaanId = ""
    End Sub

    ' Pasien_Select_List fills the patient's boxes, ThisPasienId, ThisPoliKlinikId and ThisPekerjaanId.
    Private Sub btnCariPasien_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariPasien.Click
        ThisforCRUD = "pelayanan"
        Pasien_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariPoliKlinik_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariPoliKlinik.Click
        ThisforCRUD = "pelayanan"
        Poli_Klinik_Select_List.ShowDialog()
    End Sub

    ''' <summary>
    ''' The server gives the service its number.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' The boxes are checked, not the ids; the ids are posted as they stand, and the complaint
        ' may be empty.
        If TNOMORINDEK.Text = "" Or TPOLIKLINIK.Text = "" Then
            MsgBox("Pasien dan Poli Klinik Tidak Boleh Kosong", MsgBoxStyle.Critical, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End If
        CreateItemData.Clear()
        CreateItemData.Add("pasienid", ThisPasienId)
        CreateItemData.Add("poliklinikid", ThisPoliKlinikId)
        CreateItemData.Add("pekerjaanid", ThisPekerjaanId)
        CreateItemData.Add("keluhan", TKELUHAN.Text)
        ' SaveDataForm receives the full create URL built from ThisServer.
        SaveDataForm(Me, "http://" & ThisServer & "/AppPuskesmasli/pelayanan.php?aksi=create")
    End Sub
End Class
