Public Class Resep_Pasien_Preview
    Private Sub btnCetak_Click(sender As System.Object, e As System.EventArgs) Handles btnCetak.Click
        ' Prints the page the caller loaded into ThisPreview.
        ThisPreview.ShowPrintPreviewDialog()
    End Sub
End Class
