''' <summary>
''' Fills shared request data with the service id and total, loads a receipt report into
''' Pembayaran_kwitansi's preview, then shows that form.
''' </summary>
Public Class Pelayanan_Detail_View_Histori


    Private Sub btnSimpan_Click(sender As Object, e As EventArgs) Handles btnSimpan.Click
        ' Cleared first so only this click's two entries are present.
        CreateItemData.Clear()
        CreateItemData.Add("pelayananid", ThisPelayananId)
        CreateItemData.Add("total", TTOTAL.Text)
        With Pembayaran_kwitansi
            ThisLoadPelaporan(.ThisPreview, "http://" + ThisServer + "/AppPuskesmasli/pembayaran.php?aksi=laporan", Me)
            ' Modal, so the handler waits here until the receipt form closes.
            .ShowDialog()
        End With
    End Sub

    
End Class
