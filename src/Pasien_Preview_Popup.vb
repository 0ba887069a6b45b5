Public Class Pasien_Preview_Popup
    Private Sub btnCetak_Click(sender As System.Object, e As System.EventArgs) Handles btnCetak.Click
        ' Prints the page the caller loaded into ThisPreview.
        ThisPreview.ShowPrintPreviewDialog()
    End Sub
End Class
