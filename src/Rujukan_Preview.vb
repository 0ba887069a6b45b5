''' <summary>
''' Clicking the preview button opens ThisPreview's print preview dialog.
''' </summary>
Public Class Rujukan_Preview
    Private Sub btnPreview_Click(sender As System.Object, e As System.EventArgs) Handles btnPreview.Click
        ThisPreview.ShowPrintPreviewDialog()
    End Sub
End Class
