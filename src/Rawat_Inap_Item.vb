''' <summary>
''' Builds a patient's list of inpatient service items. The user picks a patient and then a service
''' tariff through selection dialogs, and each item added is posted to the server at once before the
''' grid is reloaded. Because items are stored as they are added, closing the form without pressing
''' save sends a delete request for the patient's items, as long as a patient and a service are
''' filled in. Param is cleared on load and set only by the save button.
''' </summary>
Public Class Rawat_Inap_Item
    Private Sub btnCari_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCari.Click
        ThisforCRUD = "item rawat inap"

        Pasien_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariItemPelayanan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCariItemPelayanan.Click
        ' A service cannot be searched until a patient index number is present.
        If TNOMORINDEK.Text = "" Then
            MsgBox("Pilih data pasien dulu", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Sistem Informasi Manajemen Puskesmas")
        Else
            ThisforCRUD = "item rawat inap"

            Tarif_Pelayanan_Select_List.ShowDialog()
        End If
    End Sub
    Dim TANGGALPELAYANAN As String
    Dim JAMPELAYANAN As String
    Private Sub Rawat_Inap_Item_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' If the form was saved or a field is empty, the close goes ahead with no server call.
        If Param = "save" Or TPELAYANAN.Text = "" Or TNOMORINDEK.Text = "" Then

        Else
            DeleteItemDetailWithoutNotificationItem(ThisPasienId, "http://" & ThisServer & "/AppPuskesmasli/rawatinap.php?aksi=deleteitem", Me)
        End If
    End Sub

    Private Sub Rawat_Inap_Item_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Param = ""
        ClearTeksBox(Me)
        ThisGridView.Rows.Clear()
    End Sub
    Dim Param As String
    Private Sub btnSimpan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSimpan.Click
        Param = "save"

        Me.Close()
    End Sub

    Private Sub btnTambahItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTambahItem.Click
        If TNOMORINDEK.Text = "" Or TPELAYANAN.Text = "" Then
            MsgBox("Lengkapi data dahulu", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Sistem Informasi Manajemen Puskesmas")
        Else
            ' The month has no leading zero, so 5 March gives month 3 and day 05.
            TANGGALPELAYANAN = Format(TTANGGALPEMERIKSAAN.Value, "yyyy-M-dd")
            JAMPELAYANAN = Format(TJAM.Value, "HH:mm:ss")

            ' The data is cleared first, so each request carries only this item's four fields.
            CreateItemData.Clear()
            CreateItemData.Add("pasienid", ThisPasienId)
            CreateItemData.Add("tarif", ThisTarifPelayanaId)
            CreateItemData.Add("tanggal", TANGGALPELAYANAN)
            CreateItemData.Add("jam", JAMPELAYANAN)

            SaveDataFormWithoutNotification(Me, "http://" & ThisServer & "/AppPuskesmasli/rawatinap.php?aksi=itemdetail")
            ThisLoadDetailItemRawatInap(ThisGridView, TIDPASIEN, Me)
        End If
    End Sub

    Private Sub btnHapusItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHapusItem.Click
        ' Any failure in the delete or the reload, such as no row being selected, ends up in the
        ' "select data first" message.
        Try
            DeleteItemData(ThisGridView, "http://" & ThisServer & "/AppPuskesmasli/pelayanandetail.php?aksi=delete", Me)
            ThisLoadDetailItemRawatInap(ThisGridView, TIDPASIEN, Me)

        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub

End Class
