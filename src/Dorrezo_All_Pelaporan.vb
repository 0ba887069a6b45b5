Imports System.Windows.Forms
Imports System.Text
Module Dorrezo_All_Pelaporan

    ''' <summary>
    ''' Posts the values from CreateItemData to the link and shows the reply as the browser's page;
    ''' a failed request becomes a warning box and does not propagate.
    ''' </summary>
    Public Sub ThisLoadPelaporan(ByVal ThisBrowser As WebBrowser, ByVal ThisLink As String, ByVal Frm As Form)
        ' A malformed link throws here, outside the Try and before the wait cursor is set.
        Dim myUri As New Uri(ThisLink)
        Frm.Cursor = Cursors.WaitCursor
        Try
            Dim ReturnedData As Byte()
            ReturnedData = ThisAksesRole.UploadValues(myUri, "POST", CreateItemData)
            ' The reply bytes are decoded as UTF-8, whatever charset the server declares.
            Dim ReturnedString As String = Encoding.UTF8.GetString(ReturnedData)
            ThisBrowser.DocumentText = ReturnedString
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset here too, so a failed request does not leave the form showing
            ' the wait cursor.
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, ThisApplicationName, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

End Module
