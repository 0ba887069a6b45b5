' Fetches one page of medicine records from the server and shows them in a grid. The current page
' number and the search box text are posted to the obat view endpoint, and the UTF-8 JSON reply is
' deserialized into a list of ThisObatField bound through a new BindingSource. The request fields
' are kept in the shared CreateItemData collection. Any failure restores the cursor and shows the
' exception message.
Imports System.Collections.Generic
Imports System.Web.Script.Serialization
Imports System.Windows.Forms
Module Obat_Module
    Public Sub ThisLoadObat(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        Dim ThisBs As BindingSource
        Dim ThisUri As New Uri("http://" & ThisServer & "/AppPuskesmasli/obat.php?aksi=view")
        Dim ThisReply As Byte()
        Dim ThisStr As String
        Dim ThisList As List(Of ThisObatField)
        Frm.Cursor = Cursors.WaitCursor
        Try
            ' Clearing first keeps fields from an earlier request out of this post.
            CreateItemData.Clear()
            CreateItemData.Add("page", ThisNumberPage)
            CreateItemData.Add("name", ThisSerach.Text.Trim)
            ThisReply = ThisAksesRole.UploadValues(ThisUri, "POST", CreateItemData)
            ThisStr = System.Text.Encoding.UTF8.GetString(ThisReply)
            ThisList = JSS.Deserialize(Of List(Of ThisObatField))(ThisStr)
            ThisBs = New BindingSource
            ThisBs.DataSource = ThisList
            ThisGrid.DataSource = ThisBs
            ' Header names and widths are comma-separated lists paired by position, six names to
            ' six widths.
            CreateHeader(ThisGrid, 5, "id,Kode Obat,Nama Obat,Satuan,Keterangan,id Propinsi", "10,100,250,250,250,10")
            Frm.Cursor = Cursors.Default
            ThisHiddenColumn(ThisGrid, 5)

        Catch ex As Exception
            ' The cursor is also reset here because the reset inside Try is skipped when an
            ' earlier step throws.
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub


End Module
