' Fetches prescription lists and prescription detail rows from the server's resep.php endpoint and
' shows them in a grid. Each sub posts form fields with the shared ThisAksesRole client, decodes
' the UTF-8 reply as a JSON list, and binds it to the grid through a new BindingSource. Both subs
' reuse the shared CreateItemData collection, so they clear it before adding fields.
Imports System.Web.Script.Serialization
Imports System.Management
Imports System.Text

Module Resep_Pasien_Module
    ''' <summary>
    ''' ThisSerach is typed Object, so its Text member is resolved at run time. An object without
    ''' Text raises an error that the Catch block reports.
    ''' </summary>
    Public Sub ThisLoadDetailResep(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        Dim ThisLink As New Uri("http://" + Dorrezo_Login.ThisServer + "/AppPuskesmasli/resep.php?aksi=viewresepdetail")
        Dim ThisResult As String
        Dim ThisData As Byte()
        Dim ThisField As Collections.Generic.List(Of ThisDetailResepField)
        Dim bsData As BindingSource

        Frm.Cursor = Cursors.WaitCursor
        Try
            ' Clearing first keeps fields left by an earlier request from being posted again.
            CreateItemData.Clear()
            CreateItemData.Add("name", ThisSerach.Text.Trim)

            ThisData = ThisAksesRole.UploadValues(ThisLink, "POST", CreateItemData)
            ThisResult = Encoding.UTF8.GetString(ThisData)
            ' The reply must be a JSON array. Any other text throws here, and the Catch block
            ' shows the message.
            ThisField = JSS.Deserialize(Of System.Collections.Generic.List(Of ThisDetailResepField))(ThisResult)

            bsData = New BindingSource()
            bsData.DataSource = ThisField
            ThisGrid.DataSource = bsData

            CreateHeader(ThisGrid, 4, "id,Nama Obat,Satuan,Jumlah,Aturan Minum", "10,150,200,200,300")

            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset on both paths, so a failed request does not leave the form
            ' showing the wait cursor.
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
    Public Sub ThisLoadResep(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        Dim ThisLink As New Uri("http://" + Dorrezo_Login.ThisServer + "/AppPuskesmasli/resep.php?aksi=view")
        Dim ThisResult As String
        Dim ThisData As Byte()
        Dim ThisField As Collections.Generic.List(Of ThisResepField)
        Dim bsData As BindingSource

        Frm.Cursor = Cursors.WaitCursor
        Try
            CreateItemData.Clear()
            ' ThisNumberPage is read at call time, so it must be set before this sub runs.
            CreateItemData.Add("page", ThisNumberPage)
            CreateItemData.Add("name", ThisSerach.Text.Trim)

            ThisData = ThisAksesRole.UploadValues(ThisLink, "POST", CreateItemData)
            ThisResult = Encoding.UTF8.GetString(ThisData)
            ThisField = JSS.Deserialize(Of System.Collections.Generic.List(Of ThisResepField))(ThisResult)

            bsData = New BindingSource()
            bsData.DataSource = ThisField
            ThisGrid.DataSource = bsData

            CreateHeader(ThisGrid, 7, "id,Nomor Resep,Nomor Pelayanan,Nomor Indek,Nomor Rekam Medis,Nama Pasien,Tanggal Pembuatan Resep,Keluhan", "10,200,200,200,200,200,100,200")
            ThisHiddenColumn(ThisGrid, 8)

            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

End Module
