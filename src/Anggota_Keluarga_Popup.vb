''' <summary>
''' A form for entering one family member and sending it to the server. The three lookup buttons set
''' the shared ThisforCRUD value to "anggota" and then open a modal selection dialog. Saving reads
''' the IDs held in ThisKartuKeluargaId, ThisStatusKeluargaId and ThisPekerjaanId, along with the
''' form's own fields. It packs them into the shared CreateItemData collection. It then posts them
''' to the create or update action, depending on ThisFor. The combo boxes get their fixed choices
''' each time they drop down.
''' </summary>
Public Class Anggota_Keluarga_Popup

    Private Sub btnCariKK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariKK.Click
        ' ThisforCRUD is set before ShowDialog blocks, so the mode value is already in place while
        ' the dialog is open. The other two lookups do the same.
        Dorrezo_AllVariabel.ThisforCRUD = "anggota"
        Kartu_Keluarga_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariPekerjaan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariPekerjaan.Click
        Dorrezo_AllVariabel.ThisforCRUD = "anggota"
        Pekerjaan_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariHubungan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariHubungan.Click
        ' The relationship lookup is refused while the index number is empty, so it cannot be
        ' opened before that field is filled.
        If TNOMORINDEK.Text = "" Then
            MsgBox("Nomor indek masih kosong", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        Else
            Dorrezo_AllVariabel.ThisforCRUD = "anggota"
            Hubungan_Keluarga_Select_List.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Holds the birth date as text in the form the request sends.
    ''' </summary>
    Dim TANGGALLAHIR As String
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Only the name and the relationship status are required. Every other field may be sent
        ' empty.
        If TNAMA.Text = "" Or TSTATUSHUBUNGAN.Text = "" Then
            MsgBox("Lengkapi data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        Else

            '' conver to Date
            TANGGALLAHIR = Format(TTANGGALLAHIR.Value, "yyyy-M-dd")

            ' The collection is shared, so clearing it first removes entries from any earlier save
            ' before this record's fields are added.
            CreateItemData.Clear()
            CreateItemData.Add("kartukeluargaid", ThisKartuKeluargaId)
            CreateItemData.Add("statuskeluargaid", ThisStatusKeluargaId)
            CreateItemData.Add("pekerjaanid", ThisPekerjaanId)
            CreateItemData.Add("nomorindek", TNOMORINDEK.Text)
            CreateItemData.Add("nik", TNIK.Text)
            CreateItemData.Add("nama", TNAMA.Text)
            CreateItemData.Add("jk", CMBJENISKELAMIN.Text)
            ' The "yyyy-M-dd" format leaves the month unpadded but pads the day, so 5 March 1990
            ' is sent as "1990-3-05".
            CreateItemData.Add("tanggallahir", TANGGALLAHIR)
            CreateItemData.Add("tempatlahir", TTEMPATLAHIR.Text)
            CreateItemData.Add("agama", CMBAGAMA.Text)
            CreateItemData.Add("pendidikan", CMBPENDIDIKAN.Text)
            CreateItemData.Add("statusperkawinan", CMBSTATUS.Text)
            CreateItemData.Add("kewarganegaraan", CMBKEWARGANEGARAAN.Text)
            CreateItemData.Add("ibu", TIBU.Text)
            CreateItemData.Add("ayah", TAYAH.Text)

            ' If ThisFor is neither "add" nor "edit", the data is gathered but nothing is sent.
            If ThisFor = "add" Then
                SaveDataForm(Me, "http://" & ThisServer & "/AppPuskesmasli/anggotakeluarga.php?aksi=create")

            ElseIf ThisFor = "edit" Then
                ' The record id is added only for an update, after all the shared fields.
                CreateItemData.Add("id", ThisAnggotaKeluargaId)
                EditDataForm(Me, "http://" & ThisServer & "/AppPuskesmasli/anggotakeluarga.php?aksi=update")

            End If
        End If
    End Sub

    Private Sub CMBJENISKELAMIN_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMBJENISKELAMIN.DropDown
        ' The list is cleared before refilling, so opening the dropdown again does not duplicate
        ' entries. The other dropdowns follow the same pattern.
        CMBJENISKELAMIN.Items.Clear()
        CMBJENISKELAMIN.Items.Add("Laki-laki")
        CMBJENISKELAMIN.Items.Add("Perempuan")
    End Sub

    Private Sub CMBAGAMA_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMBAGAMA.DropDown
        CMBAGAMA.Items.Clear()
        CMBAGAMA.Items.Add("Islam")
        CMBAGAMA.Items.Add("Kristen")
        CMBAGAMA.Items.Add("Khatolik")
        CMBAGAMA.Items.Add("Hindu")
        CMBAGAMA.Items.Add("Budha")
        CMBAGAMA.Items.Add("Agama Lain")
    End Sub

    Private Sub CMBPENDIDIKAN_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMBPENDIDIKAN.DropDown
        CMBPENDIDIKAN.Items.Clear()
        CMBPENDIDIKAN.Items.Add("TK")
        CMBPENDIDIKAN.Items.Add("SD")
        CMBPENDIDIKAN.Items.Add("SMP")
        CMBPENDIDIKAN.Items.Add("SMA")
        CMBPENDIDIKAN.Items.Add("D3")
        CMBPENDIDIKAN.Items.Add("D4")
        CMBPENDIDIKAN.Items.Add("S1")
        CMBPENDIDIKAN.Items.Add("S2")
        CMBPENDIDIKAN.Items.Add("S3")
    End Sub

    Private Sub CMBSTATUS_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMBSTATUS.DropDown
        CMBSTATUS.Items.Clear()
        CMBSTATUS.Items.Add("Menikah")
        CMBSTATUS.Items.Add("Belum Menikah")
    End Sub

    Private Sub CMBKEWARGANEGARAAN_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMBKEWARGANEGARAAN.DropDown
        CMBKEWARGANEGARAAN.Items.Clear()
        CMBKEWARGANEGARAAN.Items.Add("WNI")
        CMBKEWARGANEGARAAN.Items.Add("WNA")
    End Sub

    ''' <summary>
    ''' Load does no setup. All choice lists are built lazily in the DropDown handlers above.
    ''' </summary>
    Private Sub Anggota_Keluarga_Popup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
