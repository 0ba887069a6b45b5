' Dialog for entering or editing one medicine record. Save requires kode, nama and satuan, then
' fills the shared CreateItemData and posts to the create or update endpoint. The mode flags
' ThisFor and ThisForForm choose the endpoint, so they must be set before the dialog is used. The
' unit id comes from the shared ThisSatuanObatId, not from a box on this form.
Imports System.Windows.Forms
Public Class Obat_Popup

    Private Sub btnCari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCari.Click
        Satuan_Obat_Select_List.ShowDialog()
    End Sub
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        Dim ThisValid As Boolean
        ' VB Or evaluates all three tests, so this is true when any box is empty. A box holding
        ' only spaces still passes.
        ThisValid = (TKODE.Text = "" Or TNAMA.Text = "") Or TSATUAN.Text = ""
        If ThisValid = True Then
            MsgBox("Satuan, Kode dan Nama Tidak Boleh Kosong", MsgBoxStyle.Critical, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End If
        CreateItemData.Clear()
        CreateItemData.Add("kode", TKODE.Text)
        CreateItemData.Add("nama", TNAMA.Text)
        CreateItemData.Add("keterangan", TKETERANGAN.Text)
        CreateItemData.Add("satuanobatid", ThisSatuanObatId)
        ' Add wins if either flag is "add". Update runs only when ThisFor is "edit". Any other
        ' combination sends nothing.
        ThisValid = (ThisFor = "add") Or (ThisForForm = "add")
        If ThisValid Then
            SaveDataForm(Me, "http://" & ThisServer & "/AppPuskesmasli/obat.php?aksi=create")
        Else
            ThisValid = (ThisFor = "edit")
            If ThisValid Then
                ' The id is added only for updates, so a create never carries it.
                CreateItemData.Add("id", ThisObatId)
                EditDataForm(Me, "http://" & ThisServer & "/AppPuskesmasli/obat.php?aksi=update")
            End If
        End If
    End Sub

    Private Sub Obat_Popup_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Boxes are cleared only in add mode. In any other mode they keep their current contents.
        If ThisFor = "add" Then
            ClearTeksBox(Me)
        End If
    End Sub

End Class
