' Fetches diagnosis records from the server's diagnosa.php endpoint and shows them in a grid,
' using either the view action or the viewkode action. Each routine posts the current page number
' and the trimmed search text, decodes the UTF-8 JSON reply into ThisDiagnosaField items and binds
' them through a BindingSource. Both share the module-level CreateItemData collection and page
' number, and reset the form cursor whether the request succeeds or fails.
Imports System.Web.Script.Serialization

Module Diagnosa_Module


    Public Sub ThisLoadDiagnosa(ThisGrid As DataGridView, ThisSerach As Object, Frm As System.Windows.Forms.Form)
        Dim formatData As String = "aksi=view"
        Dim url As New Uri("http://" & ThisServer & "/AppPuskesmasli/diagnosa.php?" & formatData)


        Frm.Cursor = Cursors.WaitCursor
        Try

            ' Clears the shared form collection so fields from an earlier request are not sent
            ' again.
            CreateItemData.Clear()
            CreateItemData.Add("page", ThisNumberPage)
            ' ThisSerach is late-bound, so a control without a Text property fails here and is
            ' handled by the Catch.
            CreateItemData.Add("name", ThisSerach.Text.Trim)

            Dim result() As Byte = ThisAksesRole.UploadValues(url, "POST", CreateItemData)
            Dim ThisResult As String = System.Text.Encoding.UTF8.GetString(result)
            Dim ThisData As List(Of ThisDiagnosaField) = JSS.Deserialize(Of List(Of ThisDiagnosaField))(ThisResult)
            Dim BS As BindingSource = New BindingSource
            BS.DataSource = ThisData

            ThisGrid.DataSource = BS
            ' Captions and widths are comma lists matched by position, so id gets width 10 and
            ' Keterangan gets 350.
            CreateHeader(ThisGrid, 3, "id,Kode Diagnosa,Nama Diagnosa,Keterangan", "10,100,250,350")


            Frm.Cursor = Cursors.Default

        Catch ex As Exception
            Frm.Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Public Sub ThisLoadDiagnosaKode(ThisGrid As DataGridView, ThisSerach As Object, Frm As System.Windows.Forms.Form)
        ' Works like ThisLoadDiagnosa except that the server action is viewkode.
        Dim formatData As String = "aksi=viewkode"
        Dim url As New Uri("http://" & ThisServer & "/AppPuskesmasli/diagnosa.php?" & formatData)


        Frm.Cursor = Cursors.WaitCursor
        Try

            CreateItemData.Clear()
            CreateItemData.Add("page", ThisNumberPage)
            CreateItemData.Add("name", ThisSerach.Text.Trim)

            Dim result() As Byte = ThisAksesRole.UploadValues(url, "POST", CreateItemData)
            Dim ThisResult As String = System.Text.Encoding.UTF8.GetString(result)
            Dim ThisData As List(Of ThisDiagnosaField) = JSS.Deserialize(Of List(Of ThisDiagnosaField))(ThisResult)
            Dim BS As BindingSource = New BindingSource
            BS.DataSource = ThisData

            ThisGrid.DataSource = BS
            CreateHeader(ThisGrid, 3, "id,Kode Diagnosa,Nama Diagnosa,Keterangan", "10,100,250,350")


            Frm.Cursor = Cursors.Default

        Catch ex As Exception
            ' Restores the cursor before the message box so a failed request leaves the form
            ' usable.
            Frm.Cursor = Cursors.Default

            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub


End Module
