' Loads inpatient records and their service items from the server into grids: each routine posts
' form fields to a rawatinap.php action, decodes the UTF-8 JSON reply into a typed list and binds
' that list through a new BindingSource. Both routines refill the shared CreateItemData
' collection, and both keep a wait cursor on the form until binding finishes or the error message
' appears.
Imports System.Web.Script.Serialization
Module Rawat_Inap_Module
    ''' <summary>
    ''' Posts the page number and the trimmed search text; ThisSerach is late bound, so it must
    ''' expose a Text property.
    ''' </summary>
    Sub ThisLoadPasienRawatInap(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        Dim ThisUri As New Uri("http://" + Dorrezo_Login.ThisServer + "/AppPuskesmasli/rawatinap.php?aksi=view")
        Frm.Cursor = Cursors.WaitCursor
        Try
            ' Clearing first stops keys left by another call from being posted again or clashing
            ' with the Add calls below.
            CreateItemData.Clear()
            CreateItemData.Add("page", ThisNumberPage)
            CreateItemData.Add("name", ThisSerach.Text.Trim)
            Dim ResponseApi = ThisAksesRole.UploadValues(ThisUri, "POST", CreateItemData)
            Dim ResponseString As String = System.Text.Encoding.UTF8.GetString(ResponseApi)
            ' If the call or decoding fails, the grid keeps its old binding, because DataSource is
            ' set only after this line succeeds.
            Dim ThisListRetrive As List(Of ThisPasienRawatInapField) = JSS.Deserialize(Of List(Of ThisPasienRawatInapField))(ResponseString)
            Dim ThisSource As New BindingSource
            ThisSource.DataSource = ThisListRetrive
            ThisGrid.DataSource = ThisSource
            ' The header text and width lists each hold 21 entries, read in matching order.
            CreateHeader(ThisGrid, 20, "id,Nomor Indek,Nomor Rekam Medis,Nama Pasien,Tanggal Berkunjung,Tanggal Lahir, Umur,Keluhan,Jenis Perawatan,Ada Di Kamar,Jenis Kunjungan,Jenis Pelayanan,Poli Klinik,Jenis Pekerjaan,Pekerjaan,Status Keluarga,Nama Kepala Keluarga,Nomor Kartu Keluarga,Desa, Rt, Rw", "10,150,200,200,100,100,100,200,200,200,200,200,200,100,100,200,200,200,100,100,100")
            ' Columns 21 to 30 stay bound but are hidden from view.
            ThisHiddenColumn(ThisGrid, 21)
            ThisHiddenColumn(ThisGrid, 22)
            ThisHiddenColumn(ThisGrid, 23)
            ThisHiddenColumn(ThisGrid, 24)
            ThisHiddenColumn(ThisGrid, 25)
            ThisHiddenColumn(ThisGrid, 26)
            ThisHiddenColumn(ThisGrid, 27)
            ThisHiddenColumn(ThisGrid, 28)
            ThisHiddenColumn(ThisGrid, 29)
            ThisHiddenColumn(ThisGrid, 30)
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
    Sub ThisLoadDetailItemRawatInap(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        Dim ThisUri As New Uri("http://" + Dorrezo_Login.ThisServer + "/AppPuskesmasli/rawatinap.php?aksi=loaditem")
        Frm.Cursor = Cursors.WaitCursor
        Try
            CreateItemData.Clear()
            ' Only the search text is sent here, with no page number.
            CreateItemData.Add("name", ThisSerach.Text.Trim)
            Dim ResponseApi = ThisAksesRole.UploadValues(ThisUri, "POST", CreateItemData)
            Dim ResponseString As String = System.Text.Encoding.UTF8.GetString(ResponseApi)
            Dim ThisListRetrive As List(Of ThisDetailItemRawatInapField) = JSS.Deserialize(Of List(Of ThisDetailItemRawatInapField))(ResponseString)
            Dim ThisSource As New BindingSource
            ThisSource.DataSource = ThisListRetrive
            ThisGrid.DataSource = ThisSource
            ' The header and width lists each hold three entries in matching order.
            CreateHeader(ThisGrid, 2, "id,Nama Pelayanan,Harga", "10,350,150")
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
End Module
