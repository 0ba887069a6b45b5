''' <summary>
''' Loads one company record from the server into the form's text boxes and into shared id
''' variables, and posts the edited record back on save. The load and the save both reuse the shared
''' CreateItemData collection, clearing it first. Ids for the region and the head are kept in
''' variables, not text boxes, so they survive from load until save. Each search button sets
''' ThisforCRUD to "compani" before opening its selection dialog modally.
''' </summary>
Public Class Compani_Popup

    Private Sub Compani_Popup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim response_data As String
        Dim uri As New Uri("http://" + Dorrezo_Login.ThisServer + "/AppPuskesmasli/compani.php?aksi=loaddata")

        ' Clearing gives an empty POST body, so no fields left from an earlier save go out with
        ' the loaddata request.
        CreateItemData.Clear()
        Dim response As Byte() = ThisAksesRole.UploadValues(uri, "POST", CreateItemData)
        response_data = System.Text.Encoding.UTF8.GetString(response)
        Dim compani_data As List(Of ThisCompaniField) = JSS.Deserialize(Of List(Of ThisCompaniField))(response_data)

        ' Only the first record is read, and an empty list from the server makes this index throw.
        ThisDesaId = compani_data(0).desa_id
        ThisKecamatanId = compani_data(0).kecamatan_id
        ThisKabupatenId = compani_data(0).kabupaten_id
        ThisPropinsiId = compani_data(0).propinsi_id
        ThisPegawaiId = compani_data(0).pegawai_id

        TKODE.Text = compani_data(0).compani_kode
        TNAMA.Text = compani_data(0).compani_nama
        TALAMAT.Text = compani_data(0).compani_alamat
        TDESA.Text = compani_data(0).desa_nama
        TKECAMATAN.Text = compani_data(0).kecamatan_nama
        TKABUPATEN.Text = compani_data(0).kabupaten_nama
        TPROPINSI.Text = compani_data(0).propinsi_nama
        TKODEPOS.Text = compani_data(0).compani_kode_pos
        TNAMAKEPALA.Text = compani_data(0).pegawai_nama

    End Sub

    Private Sub btnCariPropinsi_Click(sender As Object, e As EventArgs) Handles btnCariPropinsi.Click
        ' The flag is set before ShowDialog, so it is already in place while the modal dialog
        ' runs.
        ThisforCRUD = "compani"
        Propinsi_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariKabupaten_Click(sender As Object, e As EventArgs) Handles btnCariKabupaten.Click
        ThisforCRUD = "compani"
        Kabupaten_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariKecamatan_Click(sender As Object, e As EventArgs) Handles btnCariKecamatan.Click
        ThisforCRUD = "compani"
        Kecamatan_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariDesa_Click(sender As Object, e As EventArgs) Handles btnCariDesa.Click
        ThisforCRUD = "compani"
        Desa_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariDokter_Click(sender As Object, e As EventArgs) Handles btnCariDokter.Click
        ThisforCRUD = "compani"
        Dokter_Select_List.ShowDialog()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        ' UploadValues takes a NameValueCollection, whose Add appends to an existing key, so
        ' without Clear a second save would send "5,5" for desaid 5.
        CreateItemData.Clear()
        CreateItemData.Add("propinsiid", ThisPropinsiId)
        CreateItemData.Add("kabupatenid", ThisKabupatenId)
        CreateItemData.Add("kecamatanid", ThisKecamatanId)
        CreateItemData.Add("desaid", ThisDesaId)
        CreateItemData.Add("pegawaiid", ThisPegawaiId)
        CreateItemData.Add("kode", TKODE.Text)
        CreateItemData.Add("nama", TNAMA.Text)
        CreateItemData.Add("alamat", TALAMAT.Text)
        CreateItemData.Add("kodepos", TKODEPOS.Text)

        ' The URL differs from the load one only in aksi=update.
        SaveDataForm(Me, "http://" + Dorrezo_Login.ThisServer + "/AppPuskesmasli/compani.php?aksi=update")
    End Sub

End Class
