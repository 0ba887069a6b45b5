Public Class Dokter_Popup
    Dim TANGGALLAHIR As String

    Private Sub btnCari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCari.Click
        Jabatan_Select_List.ShowDialog()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Month has no leading zero but day has two digits, so March 5 gives "-3-05".
        TANGGALLAHIR = Format(TTANGGALLAHIR.Value, "yyyy-M-dd")

        'periksa apakah semua data yang perku diisi sudah terisi ?
        Dim kosong As Boolean = TKODE.Text = "" Or TNAMA.Text = "" Or TJABATAN.Text = ""
        ' Only exactly empty text blocks the save; spaces pass.
        If kosong Then
            MsgBox("Jabatan, Nip dan Nama Tidak Boleh Kosong", MsgBoxStyle.Critical, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End If
        'baris ini untuk create item data berdasarkan textbox yang ada pada form ini.
        'supaya otomatis melakukan simpan dan edit data pada tabel SQL.
        Dorrezo_Module_CRUD.CreateItemData.Clear()
        Dorrezo_Module_CRUD.CreateItemData.Add("kode", TKODE.Text)
        Dorrezo_Module_CRUD.CreateItemData.Add("nama", TNAMA.Text)
        Dorrezo_Module_CRUD.CreateItemData.Add("telepon", TTELPON.Text)
        Dorrezo_Module_CRUD.CreateItemData.Add("email", TEMAIL.Text)
        Dorrezo_Module_CRUD.CreateItemData.Add("alamat", TALAMAT.Text)
        Dorrezo_Module_CRUD.CreateItemData.Add("tanggallahir", TANGGALLAHIR)
        Dorrezo_Module_CRUD.CreateItemData.Add("tempatlahir", TTEMPATLAHIR.Text)
        Dorrezo_Module_CRUD.CreateItemData.Add("jeniskelamin", CMBJENISKELAMIN.Text)
        ' The position id comes from ThisJabatanId, not from TJABATAN, whose text is only checked
        ' for being non-empty.
        Dorrezo_Module_CRUD.CreateItemData.Add("jabatanid", Dorrezo_AllVariabel.ThisJabatanId)

        'baris ini untuk mencari nilai variabel yang ada pada form ini.
        'jika variabel = add maka dilarikan ke proses simpan data
        'jika variabel = edit maka dilarikan ke proses edit data.
        If Dorrezo_AllVariabel.ThisFor = "add" Or Dorrezo_AllVariabel.ThisForForm = "add" Then

            ' The add branch also runs when ThisForForm is "add", but the edit branch checks only
            ' ThisFor; if neither matches, nothing is sent and no message is shown.
            Dorrezo_Module_CRUD.SaveDataForm(Me, "http://" & Dorrezo_Login.ThisServer & "/AppPuskesmasli/pegawai.php?aksi=create")
        ElseIf Dorrezo_AllVariabel.ThisFor = "edit" Then

            ' "id" is added only on update.
            Dorrezo_Module_CRUD.CreateItemData.Add("id", Dorrezo_AllVariabel.ThisPegawaiId)
            Dorrezo_Module_CRUD.EditDataForm(Me, "http://" & Dorrezo_Login.ThisServer & "/AppPuskesmasli/pegawai.php?aksi=update")

        End If
    End Sub

    Private Sub Dokter_Popup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The gender list is filled only in add mode.
        If Dorrezo_AllVariabel.ThisFor = "add" Then
            Dorrezo_Module_Grid.ClearTeksBox(Me)
            CMBJENISKELAMIN.Items.Clear()
            CMBJENISKELAMIN.Items.Add("Laki-laki")
            CMBJENISKELAMIN.Items.Add("Perempuan")
        End If

    End Sub
End Class
