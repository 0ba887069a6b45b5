''' <summary>
''' Form that takes a room's code, name and description, plus group and class ids from shared
''' variables, and sends them through CreateItemData to the server's create or update action. The
''' browse buttons open selection lists as modal dialogs, and loading the form clears its boxes only
''' when adding.
''' </summary>
Public Class Kamar_Popup

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Only fully empty text is rejected, so a code or name made of spaces still passes.
        If TKODE.Text = "" Or TNAMA.Text = "" Then
            MsgBox("Kode dan Nama Tidak Boleh Kosong", MsgBoxStyle.Critical, "Sistem Informasi Manajemen Puskesmas")
        Else
            ' Cleared first so entries left from an earlier save are not sent again.
            CreateItemData.Clear()
            CreateItemData.Add("kode", TKODE.Text)
            CreateItemData.Add("nama", TNAMA.Text)
            CreateItemData.Add("grupid", ThisKamarGrupId)
            CreateItemData.Add("kelasid", ThisKamarKelasId)
            CreateItemData.Add("keterangan", TKETERANGAN.Text)
            ' ThisForForm set to "add" wins even when ThisFor is "edit"; any other pair of values
            ' sends nothing.
            If ThisFor = "add" Or ThisForForm = "add" Then
                SaveDataForm(Me, "http://" + ThisServer + "/AppPuskesmasli/kamar.php?aksi=create")
            ElseIf ThisFor = "edit" Then
                ' The id key is added only for updates.
                CreateItemData.Add("id", ThisRuanganId)
                EditDataForm(Me, "http://" + ThisServer + "/AppPuskesmasli/kamar.php?aksi=update")
            End If
        End If
    End Sub

    Private Sub Ruangan_Popup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If ThisFor = "add" Then
            ClearTeksBox(Me)
        End If
    End Sub


    Private Sub btnCariGrup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariGrup.Click
        ' ShowDialog blocks this form until the list closes.
        Kamar_Grup_Select_List.ShowDialog()
    End Sub

    Private Sub btnCriKelas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCriKelas.Click
        Kamar_Kelas_Select_List.ShowDialog()
    End Sub
End Class
