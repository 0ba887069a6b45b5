' Form for entering a job's code, name, notes and job type, then posting them to the server's
' pekerjaan.php create or update action. Shared ThisFor and ThisForForm pick the mode, and the
' type id comes from shared ThisPekerjaanJenisId.
Imports System.Windows.Forms.MessageBox
Public Class Pekerjaan_Popup

    Private Sub btnCari_Click(sender As Object, e As EventArgs) Handles btnCari.Click
        ' Sets the shared CRUD context before opening the job-type list modally.
        ThisforCRUD = "pekerjaan"
        Pekerjaan_Jenis_Select_List.ShowDialog()
    End Sub

    Private Sub btnSave_Click(sender As Object, e As EventArgs) Handles btnSave.Click
        'Validasi Entry
        If Me.TKODE.Text = "" Or Me.TNAMA.Text = "" Or Me.TJENISPEKERJAAN.Text = "" Then
            MsgBox("Jenis Pekerjaan, Kode dan Nama Tidak Boleh Kosong", MsgBoxStyle.Critical, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End If
        'End Validasi
        ''Process
        CreateItemData.Clear()
        CreateItemData.Add("kode", Me.TKODE.Text)
        CreateItemData.Add("nama", Me.TNAMA.Text)
        CreateItemData.Add("keterangan", Me.TKETERANGAN.Text)
        CreateItemData.Add("pekerjaanjenisid", ThisPekerjaanJenisId)

        ' Add wins if either flag is "add"; any other mode sends nothing.
        If ThisFor = "add" Or ThisForForm = "add" Then
            SaveDataForm(Me, "http://" & ThisServer & "/AppPuskesmasli/pekerjaan.php?aksi=create")
        ElseIf ThisFor = "edit" Then
            ' Only an update carries the record id.
            CreateItemData.Add("id", ThisPekerjaanId)
            EditDataForm(Me, "http://" & ThisServer & "/AppPuskesmasli/pekerjaan.php?aksi=update")
        End If
    End Sub

    Private Sub Pekerjaan_Popup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Edit mode keeps whatever text is already in the boxes.
        If ThisFor = "add" Then
            ClearTeksBox(Me)
        End If
    End Sub
End Class
