''' <summary>
''' Posts a code, name and regency id to kecamatan.php, creating when ThisFor or ThisForForm is
''' "add" and updating when ThisFor is "edit"; the search button marks ThisforCRUD and shows
''' Kabupaten_Select_List modally.
''' </summary>
Public Class Kecamatan_Popup

    Private Sub btnCari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCari.Click
        ThisforCRUD = "kecamatan"
        Kabupaten_Select_List.ShowDialog()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' True when the regency, code or name is empty, which stops the save.
        Dim Valid As Boolean = (TKABUPATEN.Text = "" Or TKODE.Text = "" Or TNAMA.Text = "")

        If Valid = True Then
            MsgBox("Kabupaten, Kode dan Nama Tidak Boleh Kosong", MsgBoxStyle.Critical, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End If

        CreateItemData.Clear()
        CreateItemData.Add("kode", TKODE.Text)
        CreateItemData.Add("nama", TNAMA.Text)
        ' The regency id comes from the shared ThisKabupatenId, so TKABUPATEN is checked for
        ' emptiness but never posted.
        CreateItemData.Add("kabupatenid", ThisKabupatenId)

        If ThisFor = "add" Or ThisForForm = "add" Then
            SaveDataForm(Me, "http://" + ThisServer + "/AppPuskesmasli/kecamatan.php?aksi=create")
        ElseIf ThisFor = "edit" Then
            CreateItemData.Add("id", ThisKecamatanId)
            EditDataForm(Me, "http://" + ThisServer + "/AppPuskesmasli/kecamatan.php?aksi=update")
        End If

    End Sub

    Private Sub Kecamatan_Popup_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        If ThisFor = "add" Then
            ' Only add mode empties the boxes; for edit they keep what was put in them before the
            ' form opened.
            ClearTeksBox(Me)
        End If
    End Sub

End Class
