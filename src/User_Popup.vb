''' <summary>
''' Creates and deletes user accounts, keeping a grid of users in step with the server. Loading,
''' saving and deleting each end with ThisLoadUser, and load and save also clear the text boxes.
''' Saving fills the shared CreateItemData with the name, password, role and clinic id, then posts
''' it to the server's create action. Only the "Petugas Poli" role may open the clinic picker, and
''' ThisforCRUD is set to "user" before that dialog opens.
''' </summary>
Public Class User_Popup

    Private Sub CMBHAK_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles CMBHAK.DropDown
        ' Clearing first stops the three roles from being added again each time the list opens.
        CMBHAK.Items.Clear()
        CMBHAK.Items.Add("Petugas Poli")
        CMBHAK.Items.Add("Administrator")
        CMBHAK.Items.Add("Loket")
    End Sub

    Private Sub btnCariPoliKlinik_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariPoliKlinik.Click
        If CMBHAK.Text <> "Petugas Poli" Then
            MsgBox("Anda Bukan Petugas Poli", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End If
        ThisforCRUD = "user"
        Poli_Klinik_Select_List.ShowDialog()
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' A 7-character password is refused and 8 passes. Or does not short-circuit, so every test
        ' runs.
        If TUSER.Text = "" Or TPASS.Text = "" Or TPASS.TextLength < 8 Or CMBHAK.Text = "" Then
            MsgBox("Lengkapi data dulu, dan password minimal 8 karakter", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End If
        CreateItemData.Clear()
        CreateItemData.Add("user", TUSER.Text)
        CreateItemData.Add("pass", TPASS.Text)
        CreateItemData.Add("hak", CMBHAK.Text)
        ' The clinic shown in the box; ThisPoliKlinikId outlives the box, which is cleared below.
        CreateItemData.Add("poliklinikid", If(TPOLIKLINIK.Text = "", "", ThisPoliKlinikId))
        SaveDataFormWithoutNotification(Me, "http://" & ThisServer & "/AppPuskesmasli/user.php?aksi=create")
        ClearTeksBox(Me)
        ThisLoadUser(ThisGridView, TUSER, Me)
    End Sub

    Private Sub User_Popup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearTeksBox(Me)
        ThisNumberGrid = 1
        ThisLoadUser(ThisGridView, TUSER, Me)
    End Sub

    Private Sub btnHapusItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHapusItem.Click
        Try
            DeleteItemData(ThisGridView, "http://" & ThisServer & "/AppPuskesmasli/user.php?aksi=delete", Me)
            ThisLoadUser(ThisGridView, TUSER, Me)
        Catch ex As Exception
            MsgBox("Pilih data yang akan dihapus", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End Try
    End Sub
End Class
