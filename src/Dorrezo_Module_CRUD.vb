Imports System.Collections.Specialized
''' <summary>
''' Posts the form fields in CreateItemData to the server and shows what it answers.
''' </summary>
Module Dorrezo_Module_CRUD
    Public CreateItemData As New NameValueCollection

    Private Function PostItemData(ByVal Frm As Form, ByVal url As String) As String
        Frm.Cursor = Cursors.WaitCursor
        Try
            Return System.Text.Encoding.UTF8.GetString(ThisAksesRole.UploadValues(New Uri(url), "POST", CreateItemData)).Trim()
        Finally
            Frm.Cursor = Cursors.Default
        End Try
    End Function

    ''' <summary>
    ''' Posts, shows the reply, and closes the form when the server says the data was stored.
    ''' </summary>
    Public Sub SaveDataForm(ByVal Frm As Form, ByVal url As String)
        Try
            Dim Reply As String = PostItemData(Frm, url)
            MsgBox(Reply, MsgBoxStyle.Information, ThisApplicationName)
            If Reply.Contains("berhasil") Then Frm.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, ThisApplicationName)
        End Try
    End Sub

    Public Sub EditDataForm(ByVal Frm As Form, ByVal url As String)
        SaveDataForm(Frm, url)
    End Sub

    Public Sub SaveDataFormWithoutNotification(ByVal Frm As Form, ByVal url As String)
        Try
            PostItemData(Frm, url)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, ThisApplicationName)
        End Try
    End Sub

    ''' <summary>
    ''' Deletes the selected row (its column-0 id) after the user confirms. With no row selected
    ''' the read of the current cell throws to the caller; a failed post shows its own error.
    ''' </summary>
    Public Sub DeleteItemData(ByVal ThisGrid As DataGridView, ByVal url As String, ByVal Frm As Form)
        Dim ThisId As String = ThisGrid.Item(0, ThisGrid.CurrentCell.RowIndex).Value
        If MsgBox("Yakin data akan dihapus?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question, ThisApplicationName) <> MsgBoxResult.Yes Then Exit Sub
        CreateItemData.Clear()
        CreateItemData.Add("id", ThisId)
        Try
            MsgBox(PostItemData(Frm, url), MsgBoxStyle.Information, ThisApplicationName)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, ThisApplicationName)
        End Try
    End Sub

    Public Sub DeleteItemDetailWithoutNotificationItem(ByVal ThisId As String, ByVal url As String, ByVal Frm As Form)
        CreateItemData.Clear()
        CreateItemData.Add("id", ThisId)
        PostItemData(Frm, url)
    End Sub
End Module
