''' <summary>
''' Data-entry popup for a family card record (kartu keluarga) that is saved to the server as a
''' create or an update. The four lookup buttons open region selection dialogs while the shared
''' ThisforCRUD flag is temporarily set to "kartu keluarga". btnSave checks the required fields and
''' fills the shared CreateItemData collection. It then picks a create or update URL from ThisFor
''' and ThisforCRUD. Enter and Escape map to save and close.
''' </summary>
Public Class Kartu_Keluarga_Popup

    Private Sub btnCariPropinsi_Click(sender As System.Object, e As System.EventArgs) Handles btnCariPropinsi.Click
        ' The caller's ThisforCRUD ("pasien baru" creates) comes back after the lookup.
        Dim ThisforCRUDBefore As String = ThisforCRUD
        ThisforCRUD = "kartu keluarga"
        Propinsi_Select_List.ShowDialog()
        ThisforCRUD = ThisforCRUDBefore
    End Sub

    Private Sub btnCariKabupaten_Click(sender As System.Object, e As System.EventArgs) Handles btnCariKabupaten.Click
        Dim ThisforCRUDBefore As String = ThisforCRUD
        ' The flag changes only while the modal dialog is open, because ShowDialog blocks until it
        ' closes and the next line restores it.
        ThisforCRUD = "kartu keluarga"
        Kabupaten_Select_List.ShowDialog()
        ThisforCRUD = ThisforCRUDBefore
    End Sub

    Private Sub btnCariKecamatan_Click(sender As System.Object, e As System.EventArgs) Handles btnCariKecamatan.Click
        Dim ThisforCRUDBefore As String = ThisforCRUD
        ThisforCRUD = "kartu keluarga"
        Kecamatan_Select_List.ShowDialog()
        ThisforCRUD = ThisforCRUDBefore
    End Sub

    Private Sub btnCariDesa_Click(sender As System.Object, e As System.EventArgs) Handles btnCariDesa.Click
        Dim ThisforCRUDBefore As String = ThisforCRUD
        ThisforCRUD = "kartu keluarga"
        Desa_Select_List.ShowDialog()
        ThisforCRUD = ThisforCRUDBefore
    End Sub

    Private Sub btnBuatNomorIndek_Click(sender As System.Object, e As System.EventArgs) Handles btnBuatNomorIndek.Click
        Dim ThisRandom As Random = New Random()
        ' A new clock-seeded Random is made on each click, and Next(999999) yields 0 to 999998.
        ' The integer goes into Text without padding, so 42 shows as "42".
        TNOMORINDEK.Text = ThisRandom.Next(999999)
    End Sub

    '//simpan data
    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        ' Only these four fields are required; RT, RW and the postal code may be blank.
        If (TNOMORKARTUKELUARGA.Text = "") Or (TNOMORINDEK.Text = "") Or (TNAMAKEPALAKELUARGA.Text = "") Or (TDESA.Text = "") Then
            MsgBox("Desa, Kode dan Nama Tidak Boleh Kosong", MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "Sistem Informasi Manajemen Puskesmas")
        Else
            ' Clearing first keeps keys left over from an earlier save out of this request.
            CreateItemData.Clear()
            CreateItemData.Add("nomor", TNOMORKARTUKELUARGA.Text)
            CreateItemData.Add("nomorindek", TNOMORINDEK.Text)
            CreateItemData.Add("nama", TNAMAKEPALAKELUARGA.Text)
            CreateItemData.Add("rt", TRT.Text)
            CreateItemData.Add("rw", TRW.Text)
            CreateItemData.Add("kodepos", TKODEPOS.Text)
            ' The region IDs come from shared variables rather than the text boxes, so they are
            ' not checked by the validation above.
            CreateItemData.Add("propinsiid", ThisPropinsiId)
            CreateItemData.Add("kabupatenid", ThisKabupatenId)
            CreateItemData.Add("kecamatanid", ThisKecamatanId)
            CreateItemData.Add("desaid", ThisDesaId)

            ' "pasien baru" forces a create even when ThisFor is "edit", because this branch is
            ' tested first.
            If (ThisFor = "add") Or (ThisforCRUD = "pasien baru") Then
                SaveDataForm(Me, "http://" + Dorrezo_Login.ThisServer + "/AppPuskesmasli/kartukeluarga.php?aksi=create")
            ElseIf ThisFor = "edit" Then
                ' The id key is added only for updates.
                CreateItemData.Add("id", ThisKartuKeluargaId)
                EditDataForm(Me, "http://" + Dorrezo_Login.ThisServer + "/AppPuskesmasli/kartukeluarga.php?aksi=update")
            End If
        End If
    End Sub

    '//event button keyboard
    Private Sub Kartu_Keluarga_Popup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter goes through the same validation as a mouse click on Save.
                btnSave.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    '//load form
    Private Sub Kartu_Keluarga_Popup_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        ' In edit mode the fields keep whatever values are already there; only add or new-patient
        ' mode empties them.
        If ThisFor = "edit" Then
        ElseIf (ThisFor = "add") Or (ThisforCRUD = "pasien baru") Then
            ClearTeksBox(Me)
        End If
    End Sub
End Class
