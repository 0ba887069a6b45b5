Imports System.Text

''' <summary>
''' Every sub here fills a DataGridView the same way: post the fields in CreateItemData to a server
''' script, decode the reply as UTF-8 JSON into a typed list, and bind that list through a new
''' BindingSource.
''' </summary>
Module Pelayanan_Module
    ''' <summary>
    ''' ThisSerach is late-bound, so any object with a Text property works. An object without one
    ''' raises an error at run time, and the Catch below reports it.
    ''' </summary>
    Public Sub ThisLoadPelayanan(ByVal ThisGrid As DataGridView, ThisSerach As Object, ByVal Frm As Form)
        ' The server address is read from Dorrezo_Login.ThisServer on every call, so a change
        ' there takes effect on the next load.
        Dim ThisUrl As New Uri("http://" & Dorrezo_Login.ThisServer & "/AppPuskesmasli/pelayanan.php?aksi=view")
        Frm.Cursor = Cursors.WaitCursor
        Try
            ' CreateItemData is shared by every loader in this module. Clearing it first means
            ' only page and name are posted, whatever an earlier call left in it.
            CreateItemData.Clear()
            ' ThisNumberPage is read as it stands at call time, so the caller must set the page
            ' before calling.
            CreateItemData.Add("page", ThisNumberPage)
            CreateItemData.Add("name", ThisSerach.Text.Trim)
            Dim ThisResult As Byte() = ThisAksesRole.UploadValues(ThisUrl, "POST", CreateItemData)
            Dim ThisJsonData As String = Encoding.UTF8.GetString(ThisResult)
            ' The reply must be a JSON array whose items match ThisPelayananField. An empty array
            ' binds an empty grid.
            Dim ThisDeserialize = JSS.Deserialize(Of List(Of ThisPelayananField))(ThisJsonData)
            Dim XBind As New BindingSource
            XBind.DataSource = ThisDeserialize
            ' The grid is rebound only after the request and parsing have both succeeded. A
            ' network failure or a malformed reply therefore leaves the previous rows on screen.
            ThisGrid.DataSource = XBind
            ' Titles and widths are comma-separated strings listed in column order. The other
            ' three loaders that bind ThisPelayananField pass identical arguments here, so a
            ' column change has to be made in all four.
            CreateHeader(ThisGrid, 12, "id,Nomor Pelayanan,Nomor Indek,Nama Pasien,Nomor Rekam Medis,Umur, Keluhan,Terapi,Jenis Pelayanan,Jenis Kunjungan,Poliklinik,Asal Desa,Asal Kecamatan", "10,200,200,200,200,100,200,200,200,200,200,200,100,100")
            ThisHiddenColumn(ThisGrid, 13)
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset on both paths so the form is not left showing the wait cursor
            ' after an error.
            Frm.Cursor = Cursors.Default
            ' Every failure is reported only through this warning box. Nothing is rethrown, so the
            ' caller cannot tell whether the load succeeded.
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' This follows the same flow as ThisLoadPelayanan, but against pelayanandetail.php. It sends
    ''' only the name field and binds ThisDetailPelayananField rows.
    ''' </summary>
    Public Sub ThisLoadDetailPelayanan(ByVal ThisGrid As DataGridView, ThisSerach As Object, ByVal Frm As Form)
        Dim ThisUrl As New Uri("http://" & Dorrezo_Login.ThisServer & "/AppPuskesmasli/pelayanandetail.php?aksi=view")
        Frm.Cursor = Cursors.WaitCursor
        Try
            CreateItemData.Clear()
            CreateItemData.Add("name", ThisSerach.Text.Trim)
            Dim ThisResult As Byte() = ThisAksesRole.UploadValues(ThisUrl, "POST", CreateItemData)
            Dim ThisJsonData As String = Encoding.UTF8.GetString(ThisResult)
            Dim ThisDeserialize = JSS.Deserialize(Of List(Of ThisDetailPelayananField))(ThisJsonData)
            Dim XBind As New BindingSource
            XBind.DataSource = ThisDeserialize
            ThisGrid.DataSource = XBind
            CreateHeader(ThisGrid, 3, "id,Nama Pelayanan,Hasil Diagnosa,Harga", "10,150,300,200")
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Unlike ThisLoadPelayanan, this sub takes no search object and does not clear CreateItemData.
    ''' </summary>
    Public Sub ThisLoadPelayananPerPoli(ByVal ThisGrid As DataGridView, ByVal Frm As Form)
        Dim ThisUrl As New Uri("http://" & Dorrezo_Login.ThisServer & "/AppPuskesmasli/pelayanan.php?aksi=viewperpoli")
        Frm.Cursor = Cursors.WaitCursor
        Try
            ' CreateItemData is posted exactly as the caller or a previous loader left it, so the
            ' caller must fill it before this call.
            Dim ThisResult As Byte() = ThisAksesRole.UploadValues(ThisUrl, "POST", CreateItemData)
            Dim ThisJsonData As String = Encoding.UTF8.GetString(ThisResult)
            Dim ThisDeserialize = JSS.Deserialize(Of List(Of ThisPelayananField))(ThisJsonData)
            Dim XBind As New BindingSource
            XBind.DataSource = ThisDeserialize
            ThisGrid.DataSource = XBind
            CreateHeader(ThisGrid, 12, "id,Nomor Pelayanan,Nomor Indek,Nama Pasien,Nomor Rekam Medis,Umur, Keluhan,Terapi,Jenis Pelayanan,Jenis Kunjungan,Poliklinik,Asal Desa,Asal Kecamatan", "10,200,200,200,200,100,200,200,200,200,200,200,100,100")
            ThisHiddenColumn(ThisGrid, 13)
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' This uses the same pattern as ThisLoadPelayananPerPoli, with aksi=viewforresep. It relies on
    ''' CreateItemData being prepared by the caller.
    ''' </summary>
    Public Sub ThisLoadPelayananForResep(ByVal ThisGrid As DataGridView, ByVal Frm As Form)
        Dim ThisUrl As New Uri("http://" & Dorrezo_Login.ThisServer & "/AppPuskesmasli/pelayanan.php?aksi=viewforresep")
        Frm.Cursor = Cursors.WaitCursor
        Try
            Dim ThisResult As Byte() = ThisAksesRole.UploadValues(ThisUrl, "POST", CreateItemData)
            Dim ThisJsonData As String = Encoding.UTF8.GetString(ThisResult)
            Dim ThisDeserialize = JSS.Deserialize(Of List(Of ThisPelayananField))(ThisJsonData)
            Dim XBind As New BindingSource
            XBind.DataSource = ThisDeserialize
            ThisGrid.DataSource = XBind
            CreateHeader(ThisGrid, 12, "id,Nomor Pelayanan,Nomor Indek,Nama Pasien,Nomor Rekam Medis,Umur, Keluhan,Terapi,Jenis Pelayanan,Jenis Kunjungan,Poliklinik,Asal Desa,Asal Kecamatan", "10,200,200,200,200,100,200,200,200,200,200,200,100,100")
            ThisHiddenColumn(ThisGrid, 13)
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' This uses the same pattern with aksi=filterdata. Whatever filter fields the server expects
    ''' must already be in CreateItemData when this is called.
    ''' </summary>
    Public Sub ThisLoadPelayananFilter(ByVal ThisGrid As DataGridView, ByVal Frm As Form)
        Dim ThisUrl As New Uri("http://" & Dorrezo_Login.ThisServer & "/AppPuskesmasli/pelayanan.php?aksi=filterdata")
        Frm.Cursor = Cursors.WaitCursor
        Try
            Dim ThisResult As Byte() = ThisAksesRole.UploadValues(ThisUrl, "POST", CreateItemData)
            Dim ThisJsonData As String = Encoding.UTF8.GetString(ThisResult)
            Dim ThisDeserialize = JSS.Deserialize(Of List(Of ThisPelayananField))(ThisJsonData)
            Dim XBind As New BindingSource
            XBind.DataSource = ThisDeserialize
            ThisGrid.DataSource = XBind
            CreateHeader(ThisGrid, 12, "id,Nomor Pelayanan,Nomor Indek,Nama Pasien,Nomor Rekam Medis,Umur, Keluhan,Terapi,Jenis Pelayanan,Jenis Kunjungan,Poliklinik,Asal Desa,Asal Kecamatan", "10,200,200,200,200,100,200,200,200,200,200,200,100,100")
            ThisHiddenColumn(ThisGrid, 13)
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' This calls the same script as ThisLoadDetailPelayanan, with aksi=viewhistori, and clears the
    ''' shared fields before sending the search text as name. It binds ThisPelayananHistoriField
    ''' rows.
    ''' </summary>
    Public Sub ThisLoadPelayananHistori(ByVal ThisGrid As DataGridView, ThisSerach As Object, ByVal Frm As Form)
        Dim ThisUrl As New Uri("http://" & Dorrezo_Login.ThisServer & "/AppPuskesmasli/pelayanandetail.php?aksi=viewhistori")
        Frm.Cursor = Cursors.WaitCursor
        Try
            CreateItemData.Clear()
            CreateItemData.Add("name", ThisSerach.Text.Trim)
            Dim ThisResult As Byte() = ThisAksesRole.UploadValues(ThisUrl, "POST", CreateItemData)
            Dim ThisJsonData As String = Encoding.UTF8.GetString(ThisResult)
            Dim ThisDeserialize = JSS.Deserialize(Of List(Of ThisPelayananHistoriField))(ThisJsonData)
            Dim XBind As New BindingSource
            XBind.DataSource = ThisDeserialize
            ThisGrid.DataSource = XBind
            ' The histori grid has its own five titles and five widths, and no column is hidden
            ' afterwards.
            CreateHeader(ThisGrid, 4, "id,Tanggal Kunjung,Kode Diagnosa,Hasil Diagnosa,Dokter yang menangani", "10,100,100,300,200")
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

End Module
