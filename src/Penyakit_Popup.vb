''' <summary>
''' Adds or edits a disease record from the form's text boxes. Saving checks the required fields,
''' then fills the shared CreateItemData with the field values and the selected disease-type id. The
''' shared ThisFor and ThisForForm modes then decide between the create call and the update call.
''' </summary>
Public Class Penyakit_Popup

    Private Sub Penyakit_Popup_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        If ThisFor = "add" Then
            Call ClearTeksBox(Me)
        End If
    End Sub

    Private Sub btnCari_Click(sender As System.Object, e As System.EventArgs) Handles btnCari.Click
        Jenis_Penyakit_Select_List.ShowDialog()
    End Sub

    Private Sub btnSave_Click(sender As System.Object, e As System.EventArgs) Handles btnSave.Click
        Dim stat As Boolean
        ' Whitespace is not trimmed, so a field holding only spaces passes this check.
        stat = TKODE.Text = "" Or TNAMA.Text = "" Or TJENISPENYAKIT.Text = ""

        If stat = True Then
            MsgBox("Jenis Penyakit, Kode dan Nama Tidak Boleh Kosong", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Sistem Informasi Manajemen Puskesmas")
        Else
            CreateItemData.Clear()
            CreateItemData.Add("kode", TKODE.Text)
            CreateItemData.Add("nama", TNAMA.Text)
            CreateItemData.Add("ciri", TCIRI.Text)
            CreateItemData.Add("keterangan", TKETERANGAN.Text)
            CreateItemData.Add("jenispenyakitid", ThisJenisPenyakitId)

            ' If either mode flag is add, the record is created; update runs only when ThisFor is
            ' edit, and any other mode saves nothing.
            stat = ThisFor = "add" Or ThisForForm = "add"
            If stat = True Then
                Call SaveDataForm(Me, "http://" + ThisServer + "/AppPuskesmasli/penyakit.php?aksi=create")
            Else
                stat = ThisFor = "edit"
                If stat = True Then
                    CreateItemData.Add("id", ThisPenyakitId)
                    Call EditDataForm(Me, "http://" + ThisServer + "/AppPuskesmasli/penyakit.php?aksi=update")
                End If
            End If
        End If
    End Sub

End Class
