''' <summary>The loaders read the stub's seed rows into a grid, with their headers and hidden ids.</summary>
Public Class LoaderTests
    Public Sub New()
        Reset()
    End Sub

    ''' <summary>Loads through a loader on a shown form and returns the grid.</summary>
    Public Shared Function Load(ByVal Loader As Action(Of DataGridView, Object, Form), Optional ByVal Search As String = "") As DataGridView
        ' The grid and search box sit on a host form, and the box is passed as the loader's search
        ' argument, so Search filters the rows as typing would in a list.
        Dim Host As New Form, Grid As New DataGridView With {.Dock = DockStyle.Fill}, Box As New TextBox With {.Text = Search}
        Host.Controls.AddRange({Grid, Box})
        ' The host is shown before loading so the grid is created as on a real form. DoEvents then
        ' lets queued window messages run before the grid is read.
        Host.Show()
        Loader(Grid, Box, Host)
        Application.DoEvents()
        Return Grid
    End Function

    ''' <summary>
    ''' Checks the header of every column named, that the rows came, that column 2 (the name the
    ''' select lists read) is filled, that the hidden columns are hidden, and that searching for
    ''' the first row's name keeps only rows that hold it.
    ''' </summary>
    Private Sub Check(ByVal Loader As Action(Of DataGridView, Object, Form), ByVal Headers As String, ByVal ParamArray Hidden() As Integer)
        Dim Grid = Load(Loader)
        ' Only as many leading columns as there are named headers are compared, since trailing id
        ' columns follow. For the desa loader, for example, column 4 is kecamatan_id.
        Assert.Equal(Headers.Split(","c), Grid.Columns.Cast(Of DataGridViewColumn)().Take(Headers.Split(","c).Length).Select(Function(c) c.HeaderText))
        Dim Rows = Cells(Grid)
        ' Headers is the failure message, so a failing call names its loader.
        Assert.True(Rows.Count >= 1, Headers)
        Assert.All(Rows, Sub(r) Assert.NotEqual("", r(2)))
        ' Column 0, the id, is hidden for every loader checked.
        Assert.False(Grid.Columns(0).Visible)
        For Each c In Hidden
            Assert.False(Grid.Columns(c).Visible, Headers & " column " & c)
        Next
        ' The search uses the first row's name. Each row found must hold it somewhere in its
        ' cells, compared in lower case, so a match in any column counts.
        Dim Found = Cells(Load(Loader, Rows(0)(2)))
        Assert.NotEmpty(Found)
        Assert.All(Found, Sub(r) Assert.Contains(Rows(0)(2).ToLower(), String.Join("|", r).ToLower()))
        ' A loader that raised a message box fails here.
        Assert.Empty(Messages)
    End Sub

    <Fact>
    Public Sub RegionLoadersReadProvincesRegenciesDistrictsAndVillages()
        Run(Sub()
                Check(AddressOf ThisLoadPropinsi, "id,Kode Propinsi,Nama Propinsi")
                Check(AddressOf ThisLoadKabupaten, "id,Kode Kabupaten,Nama Kabupaten,Propinsi", 4)
                Check(AddressOf Kecamatan_Module.ThisLoadKecamatan, "id,Kode Kecamatan,Nama Kecamatan,Kabupaten", 4)
                Check(AddressOf ThisLoadDesa, "id,Kode Desa,Nama Desa,Kecamatan", 4)
                ' A regency's province column names a province that the province list holds.
                Dim Provinces = Cells(Load(AddressOf ThisLoadPropinsi)).Select(Function(r) r(2))
                ' Column 3 of a regency row is its province name, compared with column 2 of the
                ' province rows.
                Assert.All(Cells(Load(AddressOf ThisLoadKabupaten)), Sub(r) Assert.Contains(r(3), Provinces))
            End Sub)
    End Sub

    <Fact>
    Public Sub ClinicLookupLoadersReadTheirRows()
        Run(Sub()
                Check(AddressOf ThisLoadJenisPelayanan, "id,Kode Jenis Pelayanan,Nama Jenis Pelayanan,Keterangan")
                Check(AddressOf ThisLoadPoliKlinik, "id,Kode Poli Klinik,Nama Poli Klinik,Keterangan")
                Check(AddressOf ThisLoadJenisKunjungan, "id,Kode Jenis Kunjungan,Nama Jenis Kunjungan,Keterangan")
                Check(AddressOf ThisLoadJenisPerawatan, "id,Kode Jenis Perawatan,Nama Jenis Perawatan,Keterangan")
                Check(AddressOf ThisLoadHubunganKeluarga, "id,Kode Hubungan,Nama Hubungan,Nomor,Keterangan")
                Check(AddressOf ThisLoadJenisPenyakit, "id,Kode Jenis Penyakit,Nama Jenis Penyakit,Keterangan")
                Check(AddressOf ThisLoadTarifJenis, "id,Kode Jenis Tarif,Nama Jenis Tarif,Keterangan")
                Check(AddressOf ThisLoadDarah, "id,Kode Golongan Darah,Nama Golongan Darah,Keterangan")
                Check(AddressOf ThisLoadRak, "id,Kode Rak,Nama Rak,Keterangan")
                Check(AddressOf ThisLoadJabatan, "id,Kode Jabatan,Nama Jabatan,Keterangan")
                ' Kamar rows have two trailing hidden columns, 6 and 7, after the six named ones.
                Check(AddressOf ThisLoadRuangan, "id,Kode Kamar,Nama Kamar,Grup Kamar,Kelas Kamar,Keterangan", 6, 7)
                Check(AddressOf ThisLoadGrupKamar, "id,Kode Grup Kamar,Nama Grup Kamar,Keterangan")
                Check(AddressOf ThisLoadKelasKamar, "id,Kode Kelas Kamar,Nama Kelas Kamar,Harga,Keterangan")
                Check(AddressOf ThisLoadPekerjaanJenis, "id,Kode Jenis Pekerjaan,Nama Jenis Pekerjaan,Keterangan")
                Check(AddressOf ThisLoadPekerjaan, "id,Kode Pekerjaan,Nama Pekerjaan,Jenis Pekerjaan,Keterangan", 5)
                Check(AddressOf Satuan_Obat_Module.ThisLoadSatuanObat, "id,Kode Satuan,Nama Satuan,Keterangan")
            End Sub)
    End Sub

    <Fact>
    Public Sub StaffDrugDiseaseAndTariffLoadersReadTheirRows()
        Run(Sub()
                ' ThisNumberPage is shared state, so it is set to the first page before these
                ' loaders run.
                ThisNumberPage = 1
                Check(AddressOf ThisLoadPegawai, "id,NIP Pegawai,Nama Pegawai,Jabatan", 10)
                ' Column 5 is satuan_obat_id, the last ThisObatField property.
                Check(AddressOf ThisLoadObat, "id,Kode Obat,Nama Obat,Satuan,Keterangan", 5)
                Check(AddressOf ThisLoadPenyakit, "id,Kode Penyakit,Nama Penyakit,Jenis Penyakit", 6)
                Check(AddressOf ThisLoadDiagnosa, "id,Kode Diagnosa,Nama Diagnosa,Keterangan")
                Check(AddressOf ThisLoadDiagnosaKode, "id,Kode Diagnosa,Nama Diagnosa,Keterangan")
                ' Column 6 is the harga property shown as Total, and column 8 is the hidden
                ' tarif_jenis_id.
                Check(AddressOf ThisLoadTarifPelayanan, "id,Kode Tarif Pelayanan,Nama Pelayanan,Jenis Tarif,Jasa Sarana,Jasa Peralatan,Total", 8)
                Dim Users = Cells(Load(AddressOf ThisLoadUser))
                ' The user list is only checked for the admin login in column 1, named
                ' Administrator in column 2.
                Assert.Contains(Users, Function(r) r(1) = "admin" AndAlso r(2) = "Administrator")
            End Sub)
    End Sub
End Class
