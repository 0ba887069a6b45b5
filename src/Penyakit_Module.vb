''' <summary>
''' Fetches one page of disease records and shows them in a grid: the shared page number and trimmed
''' search text are posted to the server, the UTF-8 JSON reply becomes a list of ThisPenyakitField
''' bound through a BindingSource, then headers are set and a column hidden.
''' </summary>
Module Penyakit_Module

    Public Sub ThisLoadPenyakit(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        Dim myUri As New Uri("http://" + ThisServer + "/AppPuskesmasli/penyakit.php?aksi=view")

        Frm.Cursor = Cursors.WaitCursor

        Try

            CreateItemData.Clear()
            CreateItemData.Add("page", ThisNumberPage)
            CreateItemData.Add("name", ThisSerach.Text.Trim)

            Dim myDataArray As Byte() = ThisAksesRole.UploadValues(myUri, "POST", CreateItemData)
            Dim myContent As String = System.Text.Encoding.UTF8.GetString(myDataArray)
            Dim sData As List(Of ThisPenyakitField) = JSS.Deserialize(Of List(Of ThisPenyakitField))(myContent)

            Dim bsItemData As New BindingSource
            bsItemData.DataSource = sData

            ThisGrid.DataSource = bsItemData

            CreateHeader(ThisGrid, 6, "id,Kode Penyakit,Nama Penyakit,Jenis Penyakit,Ciri,Keterangan,id ", "10,100,250,250,250,250,10")

            Frm.Cursor = Cursors.Default

            Call ThisHiddenColumn(ThisGrid, 6)

        Catch ex As Exception
            ' Any failure in the request, the parsing or the grid setup lands here, so the wait
            ' cursor is reset before the warning is shown.
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try


    End Sub



End Module
