''' <summary>
''' Clicking btnCetak opens the print preview dialog through ThisPreview, and the form does nothing
''' else.
''' </summary>
Public Class Pembayaran_kwitansi
    Private Sub btnCetak_Click(sender As System.Object, e As System.EventArgs) Handles btnCetak.Click
        ThisPreview.ShowPrintPreviewDialog()
    End Sub
End Class
