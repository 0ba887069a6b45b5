''' <summary>
''' Records an inpatient examination in a form. On load, the form clears its text boxes and fills
''' the register number with a year-based prefix. The two search buttons set the shared ThisforCRUD
''' to "rawat inap" before opening the patient or doctor selection dialog. Saving requires five
''' fields. It then formats the visit date and time, loads every value into the shared
''' CreateItemData, and hands both the form and the createdetail URL to SaveDataForm. The referral
''' dialog opens only once a patient index number is present.
''' </summary>
Public Class Rawat_Inap_Popup

    Private Sub btnCari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCari.Click
        ThisforCRUD = "rawat inap"
        Pasien_Select_List.ShowDialog()
    End Sub

    Private Sub Rawat_Inap_Popup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearTeksBox(Me)
        TNOMORREGISTER.Text = Format(Now, "yyyy") & "-INP-" & Format(Now, Format(Now, "ddMMyyyy")) & "-#"
    End Sub

    ''' <summary>
    ''' These hold the formatted visit date and time, and are set in btnSave_Click just before being
    ''' added to CreateItemData.
    ''' </summary>
    Dim TANGGALPELAYANAN, JAMPELAYANAN As String

    Private Sub CMBKEADAAN_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMBKEADAAN.DropDown
        ' The list is cleared before refilling so that opening the dropdown again does not
        ' duplicate the six entries.
        CMBKEADAAN.Items.Clear()
        CMBKEADAAN.Items.Add("Sembuh")
        CMBKEADAAN.Items.Add("Berobat Jalan")
        CMBKEADAAN.Items.Add("Rujuk")
        CMBKEADAAN.Items.Add("Pulang Paksa")
        CMBKEADAAN.Items.Add("Meniggal")
        CMBKEADAAN.Items.Add("Menjalani Perawatan")
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Only these five fields are checked; all other fields may be sent empty.
        If TJAM.Text = "" Or TDIAGNOSASEMENTARA.Text = "" Or TTENSI.Text = "" Or TNOMORINDEK.Text = "" Or TDOKTER.Text = "" Then
            MsgBox("Lengkapi data dulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        Else
            ' The month is unpadded and the day padded, so month 3, day 5 gives "-3-05".
            TANGGALPELAYANAN = Format(TTANGGALPEMERIKSAAN.Value, "yyyy-M-dd")
            JAMPELAYANAN = Format(TJAM.Value, "HH:mm:ss")

            ' CreateItemData is shared, so it is emptied first to drop keys and values left from
            ' an earlier save.
            CreateItemData.Clear()
            CreateItemData.Add("pasienid", ThisPasienId)
            CreateItemData.Add("pegawaiid", ThisPegawaiId)
            CreateItemData.Add("keluhan", TKELUHAN.Text)
            CreateItemData.Add("sekarang", TRIWAYATSEKARANG.Text)
            CreateItemData.Add("dulu", TRIWAYATDULU.Text)
            CreateItemData.Add("tensi", TTENSI.Text)
            CreateItemData.Add("nadi", TNADI.Text)
            CreateItemData.Add("respirasi", TRESPIRASI.Text)
            CreateItemData.Add("suhu", TSUHU.Text)
            CreateItemData.Add("bb", TBERATBADAN.Text)
            CreateItemData.Add("thorax", TTHORAX.Text)
            CreateItemData.Add("abdomen", TABDOMEN.Text)
            CreateItemData.Add("sementara", TDIAGNOSASEMENTARA.Text)
            CreateItemData.Add("akhir", TDIAGNOSAAKHIR.Text)
            CreateItemData.Add("tanggal", TANGGALPELAYANAN)
            CreateItemData.Add("jam", JAMPELAYANAN)
            CreateItemData.Add("keadaaan", CMBKEADAAN.Text)

            ' The server host comes from ThisServer, joined into the request URL.
            SaveDataForm(Me, "http://" & ThisServer & "/AppPuskesmasli/rawatinap.php?aksi=createdetail")
        End If
    End Sub

    Private Sub btnCariDokter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariDokter.Click
        ThisforCRUD = "rawat inap"
        Dokter_Select_List.ShowDialog()
    End Sub

    Private Sub TJAM_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TJAM.Format = DateTimePickerFormat.Time
        TJAM.ShowUpDown = True
    End Sub

    Private Sub btnRujukan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRujukan.Click
        ' An empty index number means no patient has been chosen yet.
        If TNOMORINDEK.Text = "" Then
            MsgBox("Pilih data pasien dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        Else
            Rujukan_Popup.ShowDialog()
        End If
    End Sub
End Class
