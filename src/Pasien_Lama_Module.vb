''' <summary>
''' Fetches patient records from the server and binds them to a grid. Each routine posts form fields
''' to a pasienlama.php action, decodes the UTF-8 reply, deserializes it into a typed list and binds
''' that list to the grid through a BindingSource before laying out headers. Both routines reuse the
''' shared CreateItemData collection, clearing it first so fields from an earlier request are not
''' sent again. The form shows a wait cursor during the call and returns to the default cursor on
''' both success and failure; on failure the exception message appears in a warning box.
''' </summary>
Module Pasien_Lama_Module
    Sub ThisLoadPasienLama(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ' The host comes from Dorrezo_Login.ThisServer, so it must be set before this runs; the
        ' aksi query value picks the list view.
        Dim uri As New Uri("http://" & Dorrezo_Login.ThisServer & "/AppPuskesmasli/pasienlama.php?aksi=view")
        Frm.Cursor = Cursors.WaitCursor
        Try
            CreateItemData.Clear()
            ' ThisNumberPage goes out as the page field, and the search text is sent trimmed
            ' alongside it.
            CreateItemData.Add("page", ThisNumberPage)
            ' ThisSerach is typed Object, so Text is resolved late; an object without Text throws
            ' and lands in the Catch.
            CreateItemData.Add("name", ThisSerach.Text.Trim)
            Dim ResponseByte = ThisAksesRole.UploadValues(uri, "POST", CreateItemData)
            Dim ResponseString = System.Text.Encoding.UTF8.GetString(ResponseByte)
            Dim ThisList As List(Of ThisPasienLamaField) = JSS.Deserialize(Of List(Of ThisPasienLamaField))(ResponseString)
            Dim BindSource = New BindingSource()
            BindSource.DataSource = ThisList
            ThisGrid.DataSource = BindSource
            CreateHeader(ThisGrid, 22, "id,Nomor Indek,Nomor Rekam Medis,Nama Pasien,Tanggal Berkunjung Sebelumnya,Tanggal Berkunjung,Tanggal Lahir, Umur,Keluhan,Jenis Perawatan,Ada Di Kamar,Jenis Kunjungan,Jenis Pelayanan,Poli Klinik,Jenis Pekerjaan,Pekerjaan,Jenis Kelamin,Status Keluarga,Nama Kepala Keluarga,Nomor Kartu Keluarga,Desa, Rt, Rw", "10,150,200,200,100,100,100,100,200,200,200,200,200,200,100,100,200,200,200,100,100,100,100")
            ' Indexes 23 through 32 are each passed to ThisHiddenColumn, one call per index, for
            ' the columns past the headed ones.
            ThisHiddenColumn(ThisGrid, 23)
            ThisHiddenColumn(ThisGrid, 24)
            ThisHiddenColumn(ThisGrid, 25)
            ThisHiddenColumn(ThisGrid, 26)
            ThisHiddenColumn(ThisGrid, 27)
            ThisHiddenColumn(ThisGrid, 28)
            ThisHiddenColumn(ThisGrid, 29)
            ThisHiddenColumn(ThisGrid, 30)
            ThisHiddenColumn(ThisGrid, 31)
            ThisHiddenColumn(ThisGrid, 32)
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
    Sub ThisLoadHistoriPasien(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ' Same flow as the list load, but with the viewhistori action and no page field, so only
        ' the search text is posted.
        Dim uri As New Uri("http://" & Dorrezo_Login.ThisServer & "/AppPuskesmasli/pasienlama.php?aksi=viewhistori")
        Frm.Cursor = Cursors.WaitCursor
        Try
            CreateItemData.Clear()
            CreateItemData.Add("name", ThisSerach.Text.Trim)
            Dim ResponseByte = ThisAksesRole.UploadValues(uri, "POST", CreateItemData)
            Dim ResponseString = System.Text.Encoding.UTF8.GetString(ResponseByte)
            Dim ThisList As List(Of ThisHistoriPasienField) = JSS.Deserialize(Of List(Of ThisHistoriPasienField))(ResponseString)
            Dim BindSource = New BindingSource()
            BindSource.DataSource = ThisList
            ThisGrid.DataSource = BindSource
            CreateHeader(ThisGrid, 3, "id,Tanggal Kunjung Sebelumnya,Keluhan,Jenis Perawatan", "10,150,200,200")
            Frm.Cursor = Cursors.Default
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MessageBox.Show(ex.Message, "Sistem Informasi Manajemen Puskesmas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

End Module
