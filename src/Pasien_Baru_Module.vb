''' <summary>
''' Loads lists of patient visits from the pasien.php service into a DataGridView, and saves a
''' patient visit form back to the service. Each loader builds a URL from ThisServer with its own
''' aksi value and posts the shared CreateItemData collection through ThisAksesRole. It then decodes
''' the UTF-8 reply as JSON into a list of ThisPasienBaruField, binds the list and labels the
''' columns. CreateItemData is module-wide state: ThisLoadPasienBaru, ThisLoadPasien and
''' SavePasienForm clear and refill it, while the per-poli and filter loaders post whatever the
''' caller put in it beforehand. SavePasienForm reads named controls and ids held in module
''' variables, then hands off to EditDataForm or SaveDataForm depending on ThisFor.
''' </summary>
Module Pasien_Baru_Module
    ''' <summary>
    ''' Fetches the page of visits numbered by ThisNumberPage whose name matches the search box,
    ''' shows them in ThisGrid, and keeps a wait cursor on Frm while it works.
    ''' </summary>
    Public Sub ThisLoadPasienBaru(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)

        ' The aksi query value picks the server-side action; the other loaders differ mainly in
        ' this value and in what they post.
        Dim ThisUrl As New Uri("http://" & ThisServer & "/AppPuskesmasli/pasien.php?aksi=view")
        Frm.Cursor = Cursors.WaitCursor
        Try
            ' CreateItemData is shared by every request in this module, so it is emptied first;
            ' otherwise keys from an earlier request would be posted again alongside page and
            ' name.
            CreateItemData.Clear()
            CreateItemData.Add("page", ThisNumberPage)
            ' ThisSerach is typed Object, so Text is resolved at run time: any control with a Text
            ' property works, and one without it raises an error that the Catch below reports.
            ' Trimming sends a search made only of spaces as an empty name.
            CreateItemData.Add("name", ThisSerach.Text.Trim)
            ' The reply arrives as raw bytes and is decoded as UTF-8 before parsing; a network or
            ' server error raises here and skips the grid update.
            Dim ThisReply = ThisAksesRole.UploadValues(ThisUrl, "POST", CreateItemData)
            Dim ThisResult = System.Text.Encoding.UTF8.GetString(ThisReply)
            ' The JSON must be an array whose objects map onto ThisPasienBaruField; a reply in any
            ' other shape throws and lands in the Catch.
            Dim ObjData = JSS.Deserialize(Of List(Of ThisPasienBaruField))(ThisResult)

            Dim ThisBind As New BindingSource
            ThisBind.DataSource = ObjData

            ' The grid is rebound only after the request and parsing succeed, so a failure in
            ' either leaves the previous rows on screen.
            ThisGrid.DataSource = ThisBind
            ' The name list and the width list each hold 22 comma-separated entries paired by
            ' position, so the first column, id, is 10 wide and the second, Nomor Indek, is 150.
            ' Adding a column means adding to both lists at the same place.
            CreateHeader(ThisGrid, 21, _
                         "id,Nomor Indek,Nomor Rekam Medis,Nama Pasien,Tanggal Berkunjung,Tanggal Lahir, Umur,Keluhan,Jenis Perawatan,Ada Di Kamar,Jenis Kunjungan,Jenis Pelayanan,Poli Klinik,Jenis Pekerjaan,Pekerjaan,Jenis Kelamin,Status Keluarga,Nama Kepala Keluarga,Nomor Kartu Keluarga,Desa, Rt, Rw", _
                         "10,150,200,200,100,100,100,200,200,200,200,200,200,100,100,200,200,200,100,100,100,100")
            ' Grid columns 22 through 31 get no header or width above and are hidden one by one;
            ' if the bound type's properties change, these indexes must move with them.
            ThisHiddenColumn(ThisGrid, 22)
            ThisHiddenColumn(ThisGrid, 23)
            ThisHiddenColumn(ThisGrid, 24)
            ThisHiddenColumn(ThisGrid, 25)
            ThisHiddenColumn(ThisGrid, 26)
            ThisHiddenColumn(ThisGrid, 27)
            ThisHiddenColumn(ThisGrid, 28)
            ThisHiddenColumn(ThisGrid, 29)
            ThisHiddenColumn(ThisGrid, 30)
            ThisHiddenColumn(ThisGrid, 31)
            ' The cursor is reset both here and in the Catch, since there is no Finally block.
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            ' Errors are shown as a warning with the application title and are not rethrown, so
            ' callers cannot tell whether the load succeeded.
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", _
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub
    ''' <summary>
    ''' Same flow as ThisLoadPasienBaru against the viewpasienhistori action, but it posts only the
    ''' trimmed name, so no page value is sent.
    ''' </summary>
    Public Sub ThisLoadPasien(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)

        Dim ThisUrl As New Uri("http://" & ThisServer & "/AppPuskesmasli/pasien.php?aksi=viewpasienhistori")
        Frm.Cursor = Cursors.WaitCursor
        Try
            CreateItemData.Clear()
            CreateItemData.Add("name", ThisSerach.Text.Trim)
            Dim ThisReply = ThisAksesRole.UploadValues(ThisUrl, "POST", CreateItemData)
            Dim ThisResult = System.Text.Encoding.UTF8.GetString(ThisReply)
            Dim ObjData = JSS.Deserialize(Of List(Of ThisPasienBaruField))(ThisResult)

            Dim ThisBind As New BindingSource
            ThisBind.DataSource = ObjData

            ThisGrid.DataSource = ThisBind
            CreateHeader(ThisGrid, 21, _
                         "id,Nomor Indek,Nomor Rekam Medis,Nama Pasien,Tanggal Berkunjung,Tanggal Lahir, Umur,Keluhan,Jenis Perawatan,Ada Di Kamar,Jenis Kunjungan,Jenis Pelayanan,Poli Klinik,Jenis Pekerjaan,Pekerjaan,Jenis Kelamin,Status Keluarga,Nama Kepala Keluarga,Nomor Kartu Keluarga,Desa, Rt, Rw", _
                         "10,150,200,200,100,100,100,200,200,200,200,200,200,100,100,200,200,200,100,100,100,100")
            ThisHiddenColumn(ThisGrid, 22)
            ThisHiddenColumn(ThisGrid, 23)
            ThisHiddenColumn(ThisGrid, 24)
            ThisHiddenColumn(ThisGrid, 25)
            ThisHiddenColumn(ThisGrid, 26)
            ThisHiddenColumn(ThisGrid, 27)
            ThisHiddenColumn(ThisGrid, 28)
            ThisHiddenColumn(ThisGrid, 29)
            ThisHiddenColumn(ThisGrid, 30)
            ThisHiddenColumn(ThisGrid, 31)
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", _
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub
    ''' <summary>
    ''' Posts CreateItemData as it stands, without clearing or filling it, so the caller must put
    ''' the per-poli criteria in it first; any keys left from an earlier request are sent too.
    ''' </summary>
    Public Sub ThisLoadPasienPerpoli(ByVal ThisGrid As DataGridView, ByVal Frm As Form)

        Dim ThisUrl As New Uri("http://" & ThisServer & "/AppPuskesmasli/pasien.php?aksi=viewperpoli")
        Frm.Cursor = Cursors.WaitCursor
        Try

            Dim ThisReply = ThisAksesRole.UploadValues(ThisUrl, "POST", CreateItemData)
            Dim ThisResult = System.Text.Encoding.UTF8.GetString(ThisReply)
            Dim ObjData = JSS.Deserialize(Of List(Of ThisPasienBaruField))(ThisResult)

            Dim ThisBind As New BindingSource
            ThisBind.DataSource = ObjData

            ThisGrid.DataSource = ThisBind
            CreateHeader(ThisGrid, 21, _
                         "id,Nomor Indek,Nomor Rekam Medis,Nama Pasien,Tanggal Berkunjung,Tanggal Lahir, Umur,Keluhan,Jenis Perawatan,Ada Di Kamar,Jenis Kunjungan,Jenis Pelayanan,Poli Klinik,Jenis Pekerjaan,Pekerjaan,Jenis Kelamin,Status Keluarga,Nama Kepala Keluarga,Nomor Kartu Keluarga,Desa, Rt, Rw", _
                         "10,150,200,200,100,100,100,200,200,200,200,200,200,100,100,200,200,200,100,100,100,100")
            ThisHiddenColumn(ThisGrid, 22)
            ThisHiddenColumn(ThisGrid, 23)
            ThisHiddenColumn(ThisGrid, 24)
            ThisHiddenColumn(ThisGrid, 25)
            ThisHiddenColumn(ThisGrid, 26)
            ThisHiddenColumn(ThisGrid, 27)
            ThisHiddenColumn(ThisGrid, 28)
            ThisHiddenColumn(ThisGrid, 29)
            ThisHiddenColumn(ThisGrid, 30)
            ThisHiddenColumn(ThisGrid, 31)
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", _
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub
    ''' <summary>
    ''' Like ThisLoadPasienPerpoli, sends the caller-filled CreateItemData unchanged, here to the
    ''' filterdata action.
    ''' </summary>
    Public Sub ThisLoadPasienFilter(ByVal ThisGrid As DataGridView, ByVal Frm As Form)

        Dim ThisUrl As New Uri("http://" & ThisServer & "/AppPuskesmasli/pasien.php?aksi=filterdata")
        Frm.Cursor = Cursors.WaitCursor
        Try

            Dim ThisReply = ThisAksesRole.UploadValues(ThisUrl, "POST", CreateItemData)
            Dim ThisResult = System.Text.Encoding.UTF8.GetString(ThisReply)
            Dim ObjData = JSS.Deserialize(Of List(Of ThisPasienBaruField))(ThisResult)

            Dim ThisBind As New BindingSource
            ThisBind.DataSource = ObjData

            ThisGrid.DataSource = ThisBind
            CreateHeader(ThisGrid, 21, _
                         "id,Nomor Indek,Nomor Rekam Medis,Nama Pasien,Tanggal Berkunjung,Tanggal Lahir, Umur,Keluhan,Jenis Perawatan,Ada Di Kamar,Jenis Kunjungan,Jenis Pelayanan,Poli Klinik,Jenis Pekerjaan,Pekerjaan,Jenis Kelamin,Status Keluarga,Nama Kepala Keluarga,Nomor Kartu Keluarga,Desa, Rt, Rw", _
                         "10,150,200,200,100,100,100,200,200,200,200,200,200,100,100,200,200,200,100,100,100,100")
            ThisHiddenColumn(ThisGrid, 22)
            ThisHiddenColumn(ThisGrid, 23)
            ThisHiddenColumn(ThisGrid, 24)
            ThisHiddenColumn(ThisGrid, 25)
            ThisHiddenColumn(ThisGrid, 26)
            ThisHiddenColumn(ThisGrid, 27)
            ThisHiddenColumn(ThisGrid, 28)
            ThisHiddenColumn(ThisGrid, 29)
            ThisHiddenColumn(ThisGrid, 30)
            ThisHiddenColumn(ThisGrid, 31)
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", _
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub
    ''' <summary>
    ''' Same as ThisLoadPasienFilter but against filterdatapasienlama; the caller again fills
    ''' CreateItemData beforehand.
    ''' </summary>
    Public Sub ThisLoadPasienFilterPasienLama(ByVal ThisGrid As DataGridView, ByVal Frm As Form)

        Dim ThisUrl As New Uri("http://" & ThisServer & "/AppPuskesmasli/pasien.php?aksi=filterdatapasienlama")
        Frm.Cursor = Cursors.WaitCursor
        Try

            Dim ThisReply = ThisAksesRole.UploadValues(ThisUrl, "POST", CreateItemData)
            Dim ThisResult = System.Text.Encoding.UTF8.GetString(ThisReply)
            Dim ObjData = JSS.Deserialize(Of List(Of ThisPasienBaruField))(ThisResult)

            Dim ThisBind As New BindingSource
            ThisBind.DataSource = ObjData

            ThisGrid.DataSource = ThisBind
            CreateHeader(ThisGrid, 21, _
                         "id,Nomor Indek,Nomor Rekam Medis,Nama Pasien,Tanggal Berkunjung,Tanggal Lahir, Umur,Keluhan,Jenis Perawatan,Ada Di Kamar,Jenis Kunjungan,Jenis Pelayanan,Poli Klinik,Jenis Pekerjaan,Pekerjaan,Jenis Kelamin,Status Keluarga,Nama Kepala Keluarga,Nomor Kartu Keluarga,Desa, Rt, Rw", _
                         "10,150,200,200,100,100,100,200,200,200,200,200,200,100,100,200,200,200,100,100,100,100")
            ThisHiddenColumn(ThisGrid, 22)
            ThisHiddenColumn(ThisGrid, 23)
            ThisHiddenColumn(ThisGrid, 24)
            ThisHiddenColumn(ThisGrid, 25)
            ThisHiddenColumn(ThisGrid, 26)
            ThisHiddenColumn(ThisGrid, 27)
            ThisHiddenColumn(ThisGrid, 28)
            ThisHiddenColumn(ThisGrid, 29)
            ThisHiddenColumn(ThisGrid, 30)
            ThisHiddenColumn(ThisGrid, 31)
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", _
                            MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try

    End Sub

    ''' <summary>
    ''' Posts a visit from Pasien_Baru_Popup or Pasien_Lama_Popup (the same boxes and picked ids) to
    ''' ThisPage's create, or its update with the row id when ThisFor is "edit".
    ''' </summary>
    Public Sub SavePasienForm(ByVal Frm As Form, ByVal ThisPage As String)
        ' Controls.Find with True also searches nested containers, so boxes inside panels or tabs
        ' are found. Taking element 0 throws when no control has that name, and with duplicate
        ' names the first match is used.
        Dim Box = Function(Name As String) Frm.Controls.Find(Name, True)(0)
        ' Clearing first drops any filter or search keys the loaders left in the shared
        ' collection.
        CreateItemData.Clear()
        CreateItemData.Add("nomorindek", Box("TNOMORINDEK").Text)
        CreateItemData.Add("rekammedis", Box("TREKAMMEDIS").Text)
        CreateItemData.Add("namalengkap", Box("TNAMALENGKAP").Text)
        ' Same date form as the other popups: month without, day with a leading zero.
        CreateItemData.Add("tanggalkunjung", Format(CType(Box("TTANGGALKUNJUNG"), DateTimePicker).Value, "yyyy-M-dd"))
        ' The fifth of March is sent as the year followed by -3-05, the same form as the visit
        ' date above.
        CreateItemData.Add("tanggallahir", Format(CType(Box("TTANGGALLAHIR"), DateTimePicker).Value, "yyyy-M-dd"))
        CreateItemData.Add("umur", Box("TUMUR").Text)
        CreateItemData.Add("keluhan", Box("TKELUHAN").Text)
        CreateItemData.Add("jeniskelamin", Box("CMBJENISKELAMIN").Text)
        CreateItemData.Add("rt", Box("TRT").Text)
        CreateItemData.Add("rw", Box("TRW").Text)
        ' These ids come from module variables set outside this method, not from controls on Frm;
        ' a value not reset between entries carries over into this post.
        CreateItemData.Add("kartukeluargaid", ThisKartuKeluargaId)
        CreateItemData.Add("statuskeluargaid", ThisStatusKeluargaId)
        CreateItemData.Add("jeniskunjunganid", ThisJenisKunjunganId)
        CreateItemData.Add("ruanganid", ThisRuanganId)
        CreateItemData.Add("jenisperawatanid", ThisJenisPerawatanId)
        CreateItemData.Add("jenispelayananid", ThisJenisPelayananId)
        CreateItemData.Add("poliklinikid", ThisPoliKlinikId)
        CreateItemData.Add("pekerjaanjenisid", ThisPekerjaanJenisId)
        CreateItemData.Add("pekerjaanid", ThisPekerjaanId)
        CreateItemData.Add("desaid", ThisDesaId)
        ' Only the edit path adds the row id, appended after all the other fields; the create path
        ' sends no id.
        If ThisFor = "edit" Then
            CreateItemData.Add("id", ThisPasienId)
            EditDataForm(Frm, "http://" & ThisServer & "/AppPuskesmasli/" & ThisPage & "?aksi=update")
        Else
            ' Both branches build the endpoint from ThisServer and ThisPage, so ThisPage must name
            ' the server script, for example pasien.php, while aksi chooses create or update.
            SaveDataForm(Frm, "http://" & ThisServer & "/AppPuskesmasli/" & ThisPage & "?aksi=create")
        End If
    End Sub
End Module
