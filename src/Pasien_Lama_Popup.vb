''' <summary>
''' Records a new visit for an existing patient. Pasien_Select_List fills in the patient, and then
''' the visit date is reset and the earlier visits are loaded into ThisGridView by index number. The
''' other Cari buttons name this form as "pasien lama" in ThisforCRUD before opening their select
''' lists. Save requires the index, name, visit type and clinic before SavePasienForm posts to
''' pasienlama.php.
''' </summary>
Public Class Pasien_Lama_Popup

    ''' <summary>
    ''' Add mode starts empty; edit mode keeps what Pasien_Lama_List filled in, history included.
    ''' </summary>
    Private Sub Pasien_Lama_Popup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If ThisFor = "add" Then
            ClearTeksBox(Me)
            CMBJENISKELAMIN.Text = ""
            TTANGGALKUNJUNG.Value = Now
            TTANGGALLAHIR.Value = Now
            ' Unbinding the grid drops the history of the patient shown before.
            ThisGridView.DataSource = Nothing
        End If
    End Sub

    ''' <summary>
    ''' Pasien_Select_List fills the patient's data and ids; the new visit is dated today and the
    ''' earlier visits are listed.
    ''' </summary>
    Private Sub btnCariPasien_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariPasien.Click
        ThisforCRUD = "pasien lama"
        Pasien_Select_List.ShowDialog()
        ' While the index is still empty, the date and history are left untouched.
        If TNOMORINDEK.Text <> "" Then
            TTANGGALKUNJUNG.Value = Now
            ' History is looked up with the index box as the search value.
            ThisLoadHistoriPasien(ThisGridView, TNOMORINDEK, Me)
        End If
    End Sub

    Private Sub btnCariJenisKunjungan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariJenisKunjungan.Click
        ' Set before ShowDialog so the modal list sees this form as the caller.
        ThisforCRUD = "pasien lama"
        Jenis_Kunjungan_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariKamar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariKamar.Click
        ThisforCRUD = "pasien lama"
        Kamar_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariJenisPerawatan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariJenisPerawatan.Click
        ThisforCRUD = "pasien lama"
        Jenis_Perawatan_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariJenisPelayanan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariJenisPelayanan.Click
        ThisforCRUD = "pasien lama"
        Jenis_Pelayanan_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariPoliKlinik_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariPoliKlinik.Click
        ThisforCRUD = "pasien lama"
        Poli_Klinik_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariJenisPekerjaan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariJenisPekerjaan.Click
        ThisforCRUD = "pasien lama"
        Pekerjaan_Jenis_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariPekerjaan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariPekerjaan.Click
        ThisforCRUD = "pasien lama"
        Pekerjaan_Select_List.ShowDialog()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Both the index and the name are checked; the room, care, service and job picks stay
        ' optional.
        If TNOMORINDEK.Text = "" Or TNAMALENGKAP.Text = "" Or TJENISKUNJUNGAN.Text = "" Or TPOLIKLINIK.Text = "" Then
            MsgBox("Pasien, Jenis Kunjungan dan Poli Klinik Tidak Boleh Kosong", MsgBoxStyle.Critical, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End If
        ' Passes only the page name, as Pasien_Baru_Popup does with pasien.php.
        SavePasienForm(Me, "pasienlama.php")
    End Sub
End Class
