Imports System.Text.RegularExpressions

''' <summary>
''' Pelaporan Data: each report button and Tampilkan post "bulan" and "tahun", and the report pages
''' count the rows that the patient, service, prescription and referral jobs stored in that month.
''' The WebBrowser shows nothing under Mono, so the fields the client posted are posted again to
''' read the page the server answered.
''' </summary>
Public Class ReportTests
    Public Sub New()
        Reset()
    End Sub

    ''' <summary>Opens Pelaporan Data from the main menu.</summary>
    Private Shared Function Open() As Pelaporan_List
        Dim Menu = LoginAsAdmin()
        Menu.btnPelaporan.PerformClick()
        Application.DoEvents()
        Return CType(Menu.PanelIsi.Controls(0), Pelaporan_List)
    End Function

    ''' <summary>The fields the client posted last, as name/value pairs.</summary>
    Private Shared Function Posted() As String()
        Return CreateItemData.AllKeys.SelectMany(Function(k) {k, CreateItemData(k)}).ToArray()
    End Function

    ''' <summary>The first count a report page gives a row label (0 when it has no such row).</summary>
    Private Shared Function Count(ByVal Html As String, ByVal Label As String) As Integer
        Dim m = Regex.Match(Html, "<tr><td>" & Regex.Escape(Label) & "</td><td>(\d+)</td>")
        Return If(m.Success, CInt(m.Groups(1).Value), 0)
    End Function

    ''' <summary>Stores a new patient's visit on a day and returns its index number.</summary>
    Private Shared Function Visit(ByVal Day As Date, ByVal Sex As String) As String
        Dim Indek = "RPT" & Now.Ticks
        Post("pasien.php?aksi=create", "nomorindek", Indek, "namalengkap", "Pasien Laporan", "tanggalkunjung", Format(Day, "yyyy-M-dd"),
             "jeniskelamin", Sex, "poliklinikid", "3", "pekerjaanid", "2", "jenispelayananid", "3")
        Return Indek
    End Function

    <Fact>
    Public Sub EachReportButtonCountsThisMonthsRows()
        Run(Sub()
                Dim F = Open()
                Dim Month = {"bulan", Format(Now, "MM"), "tahun", Format(Now, "yyyy")}
                Assert.Equal(Month, Posted())
                ' Button, page, then each row label with the rows the data below adds to it.
                Dim Reports = {
                    New Object() {F.btnKegiatan, "lapkegiatan.php?aksi=kegiatan", "Kunjungan pasien", 2, "Pelayanan", 1, "Resep", 1},
                    New Object() {F.btnKunjunganBaru, "laporankunjungan.php?aksi=laporankunjungan", "Perempuan", 1},
                    New Object() {F.btnKununganLama, "laporankunjunganlama.php?aksi=laporankunjungan", "Perempuan", 1},
                    New Object() {F.btnPelayanan, "laporanpelayanan.php?aksi=laporanpelayanan", "Cabut Gigi", 1},
                    New Object() {F.btnKebutuhanObat, "laporanobat.php?aksi=laporanobat", "OBH Sirup", 7},
                    New Object() {F.btnPBInonPBI, "laporanPBIdanNonPBI.php?aksi=laporan", "BPJS Non PBI", 2},
                    New Object() {F.btnRujukan, "laporanrujukan.php?aksi=laporan", "RS Laporan " & Now.Ticks, 1},
                    New Object() {F.btnPekerjaan, "laporanpekerjaan.php?aksi=laporan", "Petani", 2},
                    New Object() {F.btnPoli, "laporanperpoli.php?aksi=laporan", "Poli KIA", 2},
                    New Object() {F.btnDiagnosaLapor, "laporandiagnosa.php?aksi=laporandiagnosa", "ISPA", 1}}
                Dim Before As New List(Of String)
                For Each r In Reports
                    r(0).PerformClick()
                    Assert.Equal(Month, Posted())
                    Before.Add(Post(r(1), Posted()))
                Next
                ' A new patient's visit and a return visit, a service with one item, a prescription
                ' of 7 of one drug, and a referral letter.
                Dim Indek = Visit(Now, "Perempuan")
                Post("pasienlama.php?aksi=create", "nomorindek", Indek, "namalengkap", "Pasien Laporan", "tanggalkunjung", TodayText,
                     "jeniskelamin", "Perempuan", "poliklinikid", "3", "pekerjaanid", "2", "jenispelayananid", "3")
                Dim PasienId = Regex.Match(Post("pasien.php?aksi=view", "name", Indek), """pasien_id"":""(\d+)""").Groups(1).Value
                Post("pelayanan.php?aksi=create", "pasienid", PasienId, "poliklinikid", "3", "pekerjaanid", "2", "keluhan", "Sakit gigi")
                Dim Id = Regex.Match(Post("pelayanan.php?aksi=view", "name", Indek), """pelayanan_id"":""(\d+)""").Groups(1).Value
                Post("pelayanandetail.php?aksi=create", "pelayananid", Id, "tarifid", "2", "diagnosaid", "3", "pegawaiid", "1")
                Post("resep.php?aksi=createitem", "pelayananid", Id, "obatid", "3", "pegawaiid", "1", "jumlah", "7", "aturan", "3x1")
                Post("resep.php?aksi=create", "pelayananid", Id, "pegawaiid", "1")
                Post("suratrujukanbpjs.php?aksi=bpjs&pasienid=" & PasienId & "&rumahsakit=" & Uri.EscapeDataString(Reports(6)(2)))
                For i = 0 To Reports.Length - 1
                    Dim r = Reports(i)
                    r(0).PerformClick()
                    Assert.Equal(Month, Posted())
                    Dim Html = Post(r(1), Posted())
                    Dim Other = Post(r(1), "bulan", Month(1), "tahun", "1990")
                    For j = 2 To r.Length - 1 Step 2
                        Assert.True(Count(Before(i), r(j)) + r(j + 1) = Count(Html, r(j)), r(1) & " " & r(j) & ": " & Html)
                        Assert.Equal(0, Count(Other, r(j)))
                    Next
                Next
                Assert.Empty(Messages)
                ' Disposed on this thread: Mono crashes when it finalizes a ToolStrip text box at exit.
                F.Dispose()
            End Sub)
    End Sub

    <Fact>
    Public Sub TampilkanReloadsTheChosenReportForTheChosenMonth()
        Visit(New Date(1997, 2, 14), "Laki-laki")
        Run(Sub()
                Dim F = Open()
                F.btnKunjunganBaru.PerformClick()
                F.CMBBULAN.Text = "Febuari"
                F.TTAHUN.Text = "1997"
                F.btnTampilkan.PerformClick()
                Assert.Equal({"bulan", "2", "tahun", "1997"}, Posted())
                Dim Html = Post("laporankunjungan.php?aksi=laporankunjungan", Posted())
                Assert.Equal(1, Count(Html, "Laki-laki"))
                Assert.Equal(0, Count(Html, "Perempuan"))
                ' Another month counts none.
                F.CMBBULAN.Text = "Maret"
                F.btnTampilkan.PerformClick()
                Assert.Equal({"bulan", "3", "tahun", "1997"}, Posted())
                Assert.Equal(0, Count(Post("laporankunjungan.php?aksi=laporankunjungan", Posted()), "Jumlah"))
                Assert.Empty(Messages)
                ' An empty month or year, or a month not in the list, gets its message and posts nothing.
                F.CMBBULAN.Text = ""
                F.btnTampilkan.PerformClick()
                F.CMBBULAN.Text = "Februari"
                F.btnTampilkan.PerformClick()
                F.CMBBULAN.Text = "Maret"
                F.TTAHUN.Text = ""
                F.btnTampilkan.PerformClick()
                Assert.Equal({"Bulan dan tahun tidak boleh kosong", "Pilih bulan dari daftar", "Bulan dan tahun tidak boleh kosong"}, Messages)
                Assert.Equal({"bulan", "3", "tahun", "1997"}, Posted())
                F.Dispose()
            End Sub)
    End Sub
End Class
