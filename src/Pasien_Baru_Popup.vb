''' <summary>
''' Registers a new patient visit. Each Cari button names this form in ThisforCRUD and opens a
''' select list that fills the matching box and shared id. On load, ThisFor decides between add
''' mode, which empties the boxes and shared ids, and edit mode, which trims the index number. Save
''' checks the required boxes before SavePasienForm posts to pasien.php.
''' </summary>
Public Class Pasien_Baru_Popup

    ''' <summary>
    ''' Add mode starts empty with today's dates; edit mode keeps what Pasien_Baru_List filled in.
    ''' </summary>
    Private Sub Pasien_Baru_Popup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ThisFor is set by the caller before this form is shown; any value other than "add" keeps
        ' the boxes as they were filled.
        If ThisFor = "add" Then
            ClearTeksBox(Me)
            CMBJENISKELAMIN.Text = ""
            TTANGGALKUNJUNG.Value = Now
            TTANGGALLAHIR.Value = Now
            ' These ids are shared with other screens, so clearing them keeps an earlier patient's
            ' picks out of this save.
            ThisKartuKeluargaId = "" : ThisStatusKeluargaId = "" : ThisJenisKunjunganId = "" : ThisRuanganId = ""
            ThisJenisPerawatanId = "" : ThisJenisPelayananId = "" : ThisPoliKlinikId = "" : ThisPekerjaanJenisId = ""
            ThisPekerjaanId = "" : ThisDesaId = "" : ThisNomorIndek = ""
        Else
            ' The family's index without the relation suffix, which Hubungan_Keluarga_Select_List
            ' appends again.
            ThisNomorIndek = Split(TNOMORINDEK.Text, ".")(0)
        End If
    End Sub

    ' Every picker names this form through ThisforCRUD before its select list opens.
    Private Sub btnCariKartuKeluarga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariKartuKeluarga.Click
        ' Set before ShowDialog so the modal list sees this form as the caller while it is open.
        ThisforCRUD = "pasien baru"
        Kartu_Keluarga_Select_List.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the card form to create a card, with ThisforCRUD naming this form as the caller.
    ''' </summary>
    Private Sub btnBuatKartuKeluarga_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBuatKartuKeluarga.Click
        ThisforCRUD = "pasien baru"
        Kartu_Keluarga_Popup.ShowDialog()
    End Sub

    Private Sub btnCariHubungan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariHubungan.Click
        ThisforCRUD = "pasien baru"
        Hubungan_Keluarga_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariJenisKunjungan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariJenisKunjungan.Click
        ThisforCRUD = "pasien baru"
        Jenis_Kunjungan_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariKamar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariKamar.Click
        ThisforCRUD = "pasien baru"
        Kamar_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariJenisPerawatan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariJenisPerawatan.Click
        ThisforCRUD = "pasien baru"
        Jenis_Perawatan_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariJenisPelayanan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariJenisPelayanan.Click
        ThisforCRUD = "pasien baru"
        Jenis_Pelayanan_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariPoliKlinik_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariPoliKlinik.Click
        ThisforCRUD = "pasien baru"
        Poli_Klinik_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariJenisPekerjaan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariJenisPekerjaan.Click
        ThisforCRUD = "pasien baru"
        Pekerjaan_Jenis_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariPekerjaan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariPekerjaan.Click
        ThisforCRUD = "pasien baru"
        Pekerjaan_Select_List.ShowDialog()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Only these five boxes are required; the room, care, service, job type and job picks may
        ' stay empty.
        If TNOMORKARTUKELUARGA.Text = "" Or TSTATUSHUBUNGAN.Text = "" Or TNAMALENGKAP.Text = "" Or TJENISKUNJUNGAN.Text = "" Or TPOLIKLINIK.Text = "" Then
            MsgBox("Kartu Keluarga, Status Hubungan, Nama, Jenis Kunjungan dan Poli Klinik Tidak Boleh Kosong", MsgBoxStyle.Critical, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End If
        ' Unlike the create calls on the other forms, this passes only the page name;
        ' Pasien_Lama_Popup passes pasienlama.php the same way.
        SavePasienForm(Me, "pasien.php")
    End Sub
End Class
