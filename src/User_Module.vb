''' <summary>
''' Searches users on the server and lists them in a grid. ThisLoadUser posts the trimmed search
''' text as "name", decodes the UTF-8 reply, deserializes it as a JSON list of ThisUserField and
''' binds that list to the grid through a BindingSource. The form keeps a wait cursor until success
''' or failure restores the default.
''' </summary>
Public Class ThisUserField
    Public Property user_id As String
    Public Property user_nama As String
    Public Property user_akses As String
    Public Property poliklinik_nama As String
    Public Property poliklinik_id As String
End Class

Module User_Module
    Public Sub ThisLoadUser(ThisGrid As DataGridView, ThisSerach As Object, Frm As Form)
        Dim ThisLink As Uri = New Uri("http://" + ThisServer + "/AppPuskesmasli/user.php?aksi=view")

        Frm.Cursor = Cursors.WaitCursor
        Try
            ' The shared form collection is cleared so values from an earlier request are not
            ' posted.
            CreateItemData.Clear()
            ' ThisSerach is late-bound, so an object without a Text member fails here at run time
            ' and lands in the Catch block.
            CreateItemData.Add("name", ThisSerach.Text.Trim)

            Dim ThisArrayData As Byte() = ThisAksesRole.UploadValues(ThisLink, "POST", CreateItemData)
            Dim ThisResultData As String = System.Text.Encoding.UTF8.GetString(ThisArrayData)

            Dim ThisObjectData = JSS.Deserialize(Of List(Of ThisUserField))(ThisResultData)

            Dim ThisBindingSource = New BindingSource
            ThisBindingSource.DataSource = ThisObjectData
            ThisGrid.DataSource = ThisBindingSource

            ' The four header labels follow the first four ThisUserField properties in declared
            ' order.
            CreateHeader(ThisGrid, 3, "id, Username,Hak Akses, Poli Klinik", "10,200,200,200")
            ThisHiddenColumn(ThisGrid, 4)

            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            ' Any failure leaves the grid on its previous data source.
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message(), "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
End Module
