' Fetches the service tariff list from the server, filtered by a search control's text, and shows
' it in a grid. The search text is posted as the name field of the shared CreateItemData
' collection. The UTF-8 JSON reply is deserialized into ThisTarifPelayananField records and bound
' through a BindingSource, then captions and widths are applied.
Imports System.Web.Script.Serialization
Imports System.Data.OleDb
Imports System.Data.SqlClient

Module Tarif_Pelayanan_Module
    Public Sub ThisLoadTarifPelayanan(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        Dim ThisUri As New Uri("http://" & Dorrezo_Login.ThisServer & "/AppPuskesmasli/tarifpelayanan.php?aksi=view")
        Frm.Cursor = Cursors.WaitCursor
        Try
            ' Cleared first because the popup form fills the same collection, so leftover fields
            ' would otherwise be posted too.
            CreateItemData.Clear()

            'download data
            CreateItemData.Add("name", ThisSerach.Text.Trim())
            Dim sResponse As Byte() = ThisAksesRole.UploadValues(ThisUri, "POST", CreateItemData)
            Dim sResponseText As String = System.Text.Encoding.UTF8.GetString(sResponse)
            Dim Data As List(Of ThisTarifPelayananField) = JSS.Deserialize(Of List(Of ThisTarifPelayananField))(sResponseText)
            Dim bs As New BindingSource()
            bs.DataSource = Data
            ThisGrid.DataSource = bs
            CreateHeader(ThisGrid, 7, "id,Kode Tarif Pelayanan,Nama Pelayanan,Jenis Tarif,Jasa Sarana,Jasa Peralatan,Total,Keterangan", "10,120,250,200,200,200,200,350")
            ThisHiddenColumn(ThisGrid, 8)
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            ' Restored here as well so a failed request or unreadable reply does not leave the
            ' wait cursor showing.
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
End Module
