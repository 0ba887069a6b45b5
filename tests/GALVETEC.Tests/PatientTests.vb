''' <summary>
''' Patient registration (Pasien_Baru_List), returning visits (Pasien_Lama_List), the visit history
''' (Pasien_Riwayat) and the outpatient card pages, run from Main_Menu as a user does.
''' </summary>
Public Class PatientTests
    ''' <summary>
    ''' Stays Nothing until the first Open logs in as admin; later calls to Open in the same test
    ''' reuse it.
    ''' </summary>
    Private Menu As Main_Menu

    Public Sub New()
        ' Reset runs before each test, since xUnit builds a new instance for each.
        Reset()
    End Sub

    ''' <summary>Clicks a picker button and Pilih in its select list T with no current row; notes whether the list stays open.</summary>
    Private Shared Sub Unpicked(Of T As Form)(ByVal Button As Button, ByVal Stayed As List(Of Boolean))
        ' Choose with Nothing leaves the list without a current row before Pilih is pressed;
        ' Stayed gets True when the list is still shown afterwards.
        OnDialog(Of T)(Sub(f)
            Choose(f, Nothing)
            Ctl(f, "btnSelect").PerformClick()
            Stayed.Add(f.Visible)
        End Sub)
        ' The button opens list T, which the handler above acts on.
        Button.PerformClick()
    End Sub

    ''' <summary>Set-up: a family card and the registration of its head Name (index Index.01); returns the card id.</summary>
    Private Shared Function NewPatient(ByVal Index As String, ByVal Name As String, ByVal Day As String, Optional ByVal Desa As String = "1") As String
        ' Posts the card, reads its id back by card number, then posts the head as patient
        ' Index.01 on that card, with fixed lookup and region ids.
        Post("kartukeluarga.php?aksi=create", "nomor", "KK" & Index, "nomorindek", Index, "nama", "Kepala " & Name, "rt", "005", "rw", "006",
             "desaid", Desa, "kecamatanid", "1", "kabupatenid", "1", "propinsiid", "1")
        ' Takes the first card the view returns for "KK" & Index.
        Dim Card = JSS.Deserialize(Of List(Of ThisKartuKeluargaField))(Post("kartukeluarga.php?aksi=view", "name", "KK" & Index))(0).kartu_keluarga_id
        Post("pasien.php?aksi=create", "nomorindek", Index & ".01", "rekammedis", "RM" & Index, "namalengkap", Name, "tanggalkunjung", Day,
             "tanggallahir", "1990-4-02", "umur", "34", "keluhan", "Pusing", "jeniskelamin", "Laki-laki", "rt", "005", "rw", "006",
             "kartukeluargaid", Card, "statuskeluargaid", "1", "jeniskunjunganid", "1", "ruanganid", "2", "jenisperawatanid", "1",
             "jenispelayananid", "1", "poliklinikid", "1", "pekerjaanjenisid", "2", "pekerjaanid", "3", "desaid", Desa)
        ' The id lets later posts attach visits to the same card.
        Return Card
    End Function

    ''' <summary>Opens a menu button's List screen, logging in as admin first.</summary>
    Private Function Open(Of T As Form)(ByVal Button As Func(Of Main_Menu, ToolStripItem)) As T
        ' Logs in only once per test.
        If Menu Is Nothing Then Menu = LoginAsAdmin()
        Button(Menu).PerformClick()
        ' CType throws if the screen first in PanelIsi is not a T.
        Return CType(Menu.PanelIsi.Controls(0), T)
    End Function

    <Fact>
    Public Sub NewPatientIsRegisteredWithEveryPickerThenEditedAndDeleted()
        Run(Sub()
            Dim List = Open(Of Pasien_Baru_List)(Function(m) m.btnPasienBaru)
            ' The patient popup's handler sets up the family card popup's handler before
            ' btnBuatKartuKeluarga opens that popup.
            OnDialog(Of Pasien_Baru_Popup)(Sub(p)
                ' A new family card made from the popup, then picked.
                OnDialog(Of Kartu_Keluarga_Popup)(Sub(k)
                    Pick(Of Desa_Select_List)(k.btnCariDesa, "Sukajadi")
                    k.TNOMORKARTUKELUARGA.Text = "KKPB1" : k.TNOMORINDEK.Text = "PB1"
                    k.TNAMAKEPALAKELUARGA.Text = "Ahmad PB" : k.TRT.Text = "003" : k.TRW.Text = "004"
                    k.btnSave.PerformClick()
                End Sub)
                p.btnBuatKartuKeluarga.PerformClick()
                ' Search narrows the card list to KKPB1 before the row for PB1 is picked.
                Pick(Of Kartu_Keluarga_Select_List)(p.btnCariKartuKeluarga, "PB1", Search:="KKPB1")
                Pick(Of Hubungan_Keluarga_Select_List)(p.btnCariHubungan, "Istri")
                Pick(Of Jenis_Kunjungan_Select_List)(p.btnCariJenisKunjungan, "Kunjungan Sakit")
                Pick(Of Kamar_Select_List)(p.btnCariKamar, "Melati 1")
                Pick(Of Jenis_Perawatan_Select_List)(p.btnCariJenisPerawatan, "Rawat Inap")
                Pick(Of Jenis_Pelayanan_Select_List)(p.btnCariJenisPelayanan, "BPJS PBI")
                Pick(Of Poli_Klinik_Select_List)(p.btnCariPoliKlinik, "Poli Gigi")
                Pick(Of Pekerjaan_Jenis_Select_List)(p.btnCariJenisPekerjaan, "Informal")
                Pick(Of Pekerjaan_Select_List)(p.btnCariPekerjaan, "Petani")
                p.TREKAMMEDIS.Text = "RMPB1" : p.TNAMALENGKAP.Text = "Siti PB" : p.TUMUR.Text = "30"
                p.TKELUHAN.Text = "Demam" : p.CMBJENISKELAMIN.Text = "Perempuan"
                p.TTANGGALKUNJUNG.Value = New Date(2024, 1, 15) : p.TTANGGALLAHIR.Value = New Date(1994, 5, 6)
                p.btnSave.PerformClick()
            End Sub)
            List.btnAdd.PerformClick()
            ' One save for the card made in the popup, one for the patient.
            Assert.Equal({"Data berhasil disimpan", "Data berhasil disimpan"}, Messages)
            ' The search leaves only the new patient, so Single holds.
            List.txtCari.Text = "Siti PB"
            Dim Row = Cells(List.ThisGridView).Single()
            ' The row has 32 cells and none of them is empty.
            Assert.Equal(32, Row.Length)
            Assert.All(Row, Sub(c) Assert.NotEqual("", c))
            ' After the id: the index is the card's "PB1" with the Istri suffix ".02", dates have
            ' an unpadded month and a padded day, and the card's head, number, village, RT and RW
            ' follow the patient fields.
            Assert.Equal({"PB1.02", "RMPB1", "Siti PB", "2024-1-15", "1994-5-06", "30", "Demam", "Rawat Inap", "Melati 1", "Kunjungan Sakit",
                          "BPJS PBI", "Poli Gigi", "Informal", "Petani", "Perempuan", "Istri", "Ahmad PB", "KKPB1", "Sukajadi", "003", "004"}, Row.Skip(1).Take(21))
            Assert.Equal(" Rw", List.ThisGridView.Columns(21).HeaderText)
            ' Column 21, headed " Rw", is the last visible one; every column after it is hidden.
            Assert.False(List.ThisGridView.Columns.Cast(Of DataGridViewColumn)().Skip(22).Any(Function(c) c.Visible))

            ' Edit: the popup gets the row; the changed clinic and complaint come back, the rest stays.
            ' A family card made while editing, with a region picked, is a new card.
            Messages.Clear()
            ' Row 0 is made current through column 1 before Edit.
            List.ThisGridView.CurrentCell = List.ThisGridView(1, 0)
            OnDialog(Of Pasien_Baru_Popup)(Sub(p)
                Assert.Equal("PB1.02", p.TNOMORINDEK.Text)
                OnDialog(Of Kartu_Keluarga_Popup)(Sub(k)
                    Pick(Of Desa_Select_List)(k.btnCariDesa, "Sukajadi")
                    k.TNOMORKARTUKELUARGA.Text = "KKPB2" : k.TNOMORINDEK.Text = "PB2" : k.TNAMAKEPALAKELUARGA.Text = "Budi PB"
                    k.btnSave.PerformClick()
                End Sub)
                ' The card made while editing is saved but never picked, so the patient stays on
                ' KKPB1.
                p.btnBuatKartuKeluarga.PerformClick()
                Pick(Of Poli_Klinik_Select_List)(p.btnCariPoliKlinik, "Poli Umum")
                p.TKELUHAN.Text = "Batuk"
                p.btnSave.PerformClick()
            End Sub)
            List.btnEdit.PerformClick()
            Dim Edited = Cells(List.ThisGridView).Single()
            Assert.Equal({"Data berhasil disimpan", "Data berhasil diubah"}, Messages)
            ' Both cards exist afterwards: the edit's card was added rather than written over
            ' KKPB1.
            Assert.Equal({"KKPB1|Ahmad PB", "KKPB2|Budi PB"}, JSS.Deserialize(Of List(Of ThisKartuKeluargaField))(Post("kartukeluarga.php?aksi=view", "name", "KKPB")).Select(Function(c) c.kartu_keluarga_nomor & "|" & c.kartu_keluarga_nama_kepala))
            ' Only the complaint, the clinic and hidden column 29 change, the last to "1".
            Assert.Equal({"Batuk", "Poli Umum", "1"}, {Edited(7), Edited(12), Edited(29)})
            ' The Where overload with an index drops those three positions and compares every
            ' other cell unchanged.
            Assert.Equal(Row.Where(Function(c, i) i <> 7 AndAlso i <> 12 AndAlso i <> 29), Edited.Where(Function(c, i) i <> 7 AndAlso i <> 12 AndAlso i <> 29))

            Messages.Clear()
            List.ThisGridView.CurrentCell = List.ThisGridView(1, 0)
            List.btnDelete.PerformClick()
            Assert.Equal({"Yakin data akan dihapus?", "Data berhasil dihapus"}, Messages)
            ' The search still filters on Siti PB, so an empty grid shows that the patient is
            ' gone.
            Assert.Empty(Cells(List.ThisGridView))
        End Sub)
    End Sub

    <Fact>
    Public Sub NewPatientListSearchesAndPagesByHundred()
        For i = 1 To 101
            ' The names are padded to three digits, so "Paging 05" later matches exactly 050 to
            ' 059, ten rows.
            Post("pasien.php?aksi=create", "nomorindek", "PG" & i, "namalengkap", "Paging " & i.ToString("000"), "tanggalkunjung", "2023-3-03")
        Next
        Run(Sub()
            Dim List = Open(Of Pasien_Baru_List)(Function(m) m.btnPasienBaru)
            List.txtCari.Text = "Paging"
            ' A page holds 100 rows, so the 101st patient lands on page two.
            Assert.Equal(100, Cells(List.ThisGridView).Count)
            List.btnNext.PerformClick()
            Assert.Equal({"Paging 101"}, Cells(List.ThisGridView).Select(Function(r) r(3)))
            ' The row header numbers rows across pages, so page two starts at 101.
            Assert.Equal("101", List.ThisGridView.Rows(0).HeaderCell.Value)
            List.btnPrev.PerformClick()
            ' Pressing Prev twice from page two still leaves page one, because the page number
            ' does not go below 1.
            List.btnPrev.PerformClick()
            Assert.Equal(1, ThisNumberPage)
            Assert.Equal("Paging 001", Cells(List.ThisGridView)(0)(3))
            List.txtCari.Text = "Paging 05"
            Assert.Equal(10, Cells(List.ThisGridView).Count)
            Assert.Empty(Messages)
        End Sub)
    End Sub

    <Fact>
    Public Sub ReturningVisitKeepsTheEarlierDateAndHistoryThenIsEditedAndDeleted()
        ' PL1 and PL2 share the visit day 2023-7-14, with PL2 in another village; PL3 visits the
        ' next day, and the fourth patient is posted without a birth date.
        NewPatient("PL1", "Rudi PL", "2023-7-14")
        NewPatient("PL2", "Wati PL", "2023-7-14", "3")
        NewPatient("PL3", "Rudi PL Lain", "2023-7-15")
        Post("pasien.php?aksi=create", "nomorindek", "PL4.01", "namalengkap", "Tanpa Lahir", "tanggalkunjung", "2023-7-14")
        Run(Sub()
            Dim List = Open(Of Pasien_Lama_List)(Function(m) m.btnPasienLama)
            Dim Found As New List(Of String)
            ' Keeps only names containing " PL", which leaves out other rows of the same day as
            ' well as "Tanpa Lahir".
            Dim Names = Function(g As DataGridView) String.Join(",", Cells(g).Select(Function(r) r(3)).Where(Function(n) n.Contains(" PL")))
            OnDialog(Of Pasien_Lama_Popup)(Sub(p)
                OnDialog(Of Pasien_Select_List)(Sub(s)
                    ' The calendar picks the day; each filter stays on it.
                    s.ThisCalendar.SetDate(New Date(2023, 7, 14))
                    ' PL3 visited on 2023-7-15, so only Rudi PL and Wati PL show for the 14th.
                    Found.Add(Names(s.ThisGridView))
                    ' A row without a birth date can't be copied; the error says why and the list stays.
                    Choose(s, "Tanpa Lahir", 3)
                    s.btnSelect.PerformClick()
                    ' Records whether the list is still shown, together with the single message:
                    ' the text of the failed conversion of an empty string to Date.
                    Found.Add(s.Visible & "|" & Messages.Single())
                    Messages.Clear()
                    s.TNAMAPASIEN.Text = "Rudi PL"
                    Found.Add(Names(s.ThisGridView))
                    ' TNAMAPASIEN still holds "Rudi PL", yet only Wati PL shows: each box filters
                    ' on its own, together with the day.
                    s.TDESA.Text = "Tambak"
                    Found.Add(Names(s.ThisGridView))
                    s.TNOMORINDEK.Text = "PL1.01"
                    Found.Add(Names(s.ThisGridView))
                    ' The index filter leaves Rudi PL as row 0, which is selected.
                    s.ThisGridView.CurrentCell = s.ThisGridView(1, 0)
                    s.btnSelect.PerformClick()
                End Sub)
                p.btnCariPasien.PerformClick()
                ' Copying the patient resets the visit date to today, and the history grid lists
                ' the earlier visit.
                Assert.Equal(Today, p.TTANGGALKUNJUNG.Value.Date)
                Assert.Equal({"2023-7-14"}, Cells(p.ThisGridView).Select(Function(r) r(1)))
                p.TKELUHAN.Text = "Kontrol"
                Pick(Of Poli_Klinik_Select_List)(p.btnCariPoliKlinik, "Poli KIA")
                p.btnSave.PerformClick()
            End Sub)
            List.btnAdd.PerformClick()
            ' Found, in order: the day filter, the refused row, then the name, village and index
            ' filters.
            Assert.Equal({"Rudi PL,Wati PL", "True|Conversion from string """" to type 'Date' is not valid.", "Rudi PL", "Wati PL", "Rudi PL"}, Found)
            Assert.Equal({"Data berhasil disimpan"}, Messages)
            List.txtCari.Text = "PL1.01"
            Dim Row = Cells(List.ThisGridView).Single()
            Assert.All(Row, Sub(c) Assert.NotEqual("", c))
            ' Column 4 keeps the first visit date and column 5 is today's visit; the card and
            ' region fields come from NewPatient.
            Assert.Equal({"PL1.01", "RMPL1", "Rudi PL", "2023-7-14", TodayText, "1990-4-02", "34", "Kontrol", "Rawat Jalan", "Mawar 1",
                          "Kunjungan Sakit", "Umum", "Poli KIA", "Informal", "Pedagang", "Laki-laki", "Kepala Keluarga", "Kepala Rudi PL", "KKPL1",
                          "Sukamaju", "005", "006"}, Row.Skip(1).Take(22))
            Assert.Equal(" Rw", List.ThisGridView.Columns(22).HeaderText)
            ' The outpatient card page is fetched directly from the server for the same index.
            Assert.Contains("<td>Nomor Rekam Medis</td><td>RMPL1</td>", Post("karturawatjalan.php?aksi=karturawatjalan", "nomor", "PL1.01"))

            ' Edit shows both visits in the history; the earlier visit date stays.
            Messages.Clear()
            List.ThisGridView.CurrentCell = List.ThisGridView(1, 0)
            OnDialog(Of Pasien_Lama_Popup)(Sub(p)
                ' The history holds two visits: the registration and today's.
                Found.Add(Cells(p.ThisGridView).Count.ToString())
                p.TKELUHAN.Text = "Sembuh"
                p.btnSave.PerformClick()
            End Sub)
            List.btnEdit.PerformClick()
            Assert.Equal("2", Found.Last())
            Assert.Equal({"Data berhasil diubah"}, Messages)
            ' Position 4 keeps 2023-7-14, and position 8 is the new complaint.
            Assert.Equal({"2023-7-14", "Sembuh"}, Cells(List.ThisGridView).Single().Where(Function(c, i) i = 4 OrElse i = 8))

            Messages.Clear()
            List.btnDelete.PerformClick()
            Assert.Equal({"Yakin data akan dihapus?", "Data berhasil dihapus"}, Messages)
            Assert.Empty(Cells(List.ThisGridView))
        End Sub)
    End Sub

    <Fact>
    Public Sub HistoryAndCardPagesShowThePatientAndVisits()
        ' The card id lets the second visit below attach to the same card.
        Dim Card = NewPatient("PH1", "Dewi PH", "2023-8-01")
        ' A second visit, on a later day and at another clinic.
        Post("pasienlama.php?aksi=create", "nomorindek", "PH1.01", "namalengkap", "Dewi PH", "tanggalkunjung", "2023-9-02", "keluhan", "Kontrol",
             "poliklinikid", "2", "kartukeluargaid", Card)
        ' The preview's WebBrowser has no engine under Mono: note what each button posted.
        Dim Posted As New List(Of String)
        ' Each call sets up the handler for the next preview window, which only records
        ' CreateItemData("nomor").
        Dim Preview = Sub() OnDialog(Of Pasien_Preview_Popup)(Sub(v) Posted.Add(CreateItemData("nomor")))
        Run(Sub()
            Dim List = Open(Of Pasien_Baru_List)(Function(m) m.btnPasienBaru)
            List.txtCari.Text = "PH1.01"
            List.ThisGridView.CurrentCell = List.ThisGridView(1, 0)
            OnDialog(Of Pasien_Riwayat)(Sub(r)
                Assert.Equal("PH1.01", r.TNOMORINDEK.Text)
                Assert.Equal({"2023-8-01", "2023-9-02"}, Cells(r.ThisGridView).Select(Function(c) c(4)))
                Preview()
                ' Row 1, the second visit, is made current before printing.
                r.ThisGridView.CurrentCell = r.ThisGridView(1, 1)
                r.btnCetak.PerformClick()
            End Sub)
            List.btnHistori.PerformClick()
            Preview()
            List.btnBuatKartuRwatJalan.PerformClick()
            Dim Lama = Open(Of Pasien_Lama_List)(Function(m) m.btnPasienLama)
            Lama.txtCari.Text = "PH1.01"
            Lama.ThisGridView.CurrentCell = Lama.ThisGridView(1, 0)
            Preview()
            Lama.btnKartuRwatJalan.PerformClick()
            Assert.Empty(Messages)
        End Sub)
        ' One entry per preview: the history's print button and the card buttons of both lists,
        ' each for PH1.01.
        Assert.Equal({"PH1.01", "PH1.01", "PH1.01"}, Posted)
        Dim Page = Post("karturawatjalan.php?aksi=karturawatjalan", "nomor", "PH1.01")
        ' The card page lists the patient, the card, the address and each visit with its number,
        ' date and clinic.
        For Each Part In {"<h3>Kartu Rawat Jalan</h3>", "<td>Nama Pasien</td><td>Dewi PH</td>", "<td>Nomor Kartu Keluarga</td><td>KKPH1</td>",
                          "<td>RT 005 / RW 006, Sukamaju, Soreang, Bandung, Jawa Barat</td>", "<td>1</td><td>2023-8-01</td><td>Poli Umum</td>",
                          "<td>2</td><td>2023-9-02</td><td>Poli Gigi</td>"}
            Assert.Contains(Part, Page)
        Next
        ' The card page shows no diagnosis.
        Assert.DoesNotContain("Diagnosa", Page)
        ' The history page does carry a Diagnosa column.
        Assert.Contains("<th>Keluhan</th><th>Diagnosa</th>", Post("karturawatjalan.php?aksi=riwayatpasien", "nomor", "PH1.01"))
        ' An unknown index gets a not-found page.
        Assert.Contains("tidak ditemukan", Post("karturawatjalan.php?aksi=karturawatjalan", "nomor", "PH-none"))
    End Sub

    <Fact>
    Public Sub NoSelectedRowGetsPilihDataDahulu()
        Run(Sub()
            Dim List = Open(Of Pasien_Baru_List)(Function(m) m.btnPasienBaru)
            ' A search with no match leaves the grid empty, so no row is current.
            List.txtCari.Text = "no such patient"
            List.btnEdit.PerformClick()
            List.btnHistori.PerformClick()
            List.btnBuatKartuRwatJalan.PerformClick()
            List.btnDelete.PerformClick()
            ' Each button has its own wording.
            Assert.Equal({"Pilih data dahulu", "Pilih data dahulu", "Pilih data dulu", "Pilih data yang akan dihapus"}, Messages)
            ' Every picker of both popups says so, stays open and fills nothing.
            Messages.Clear()
            Dim Stayed As New List(Of Boolean)
            OnDialog(Of Pasien_Baru_Popup)(Sub(p)
                Unpicked(Of Kartu_Keluarga_Select_List)(p.btnCariKartuKeluarga, Stayed)
                Unpicked(Of Hubungan_Keluarga_Select_List)(p.btnCariHubungan, Stayed)
                Unpicked(Of Jenis_Kunjungan_Select_List)(p.btnCariJenisKunjungan, Stayed)
                Unpicked(Of Kamar_Select_List)(p.btnCariKamar, Stayed)
                Unpicked(Of Jenis_Perawatan_Select_List)(p.btnCariJenisPerawatan, Stayed)
                Unpicked(Of Jenis_Pelayanan_Select_List)(p.btnCariJenisPelayanan, Stayed)
                Unpicked(Of Poli_Klinik_Select_List)(p.btnCariPoliKlinik, Stayed)
                Unpicked(Of Pekerjaan_Jenis_Select_List)(p.btnCariJenisPekerjaan, Stayed)
                Unpicked(Of Pekerjaan_Select_List)(p.btnCariPekerjaan, Stayed)
                ' Controls holds only the popup's direct children, so text boxes inside containers
                ' are not checked.
                Stayed.Add(p.Controls.OfType(Of TextBox)().All(Function(t) t.Text = ""))
            End Sub)
            List.btnAdd.PerformClick()
            Dim Lama = Open(Of Pasien_Lama_List)(Function(m) m.btnPasienLama)
            OnDialog(Of Pasien_Lama_Popup)(Sub(p)
                Unpicked(Of Pasien_Select_List)(p.btnCariPasien, Stayed)
                ' The returning-visit popup gets neither an index nor history rows.
                Stayed.Add(p.TNOMORINDEK.Text = "" AndAlso p.ThisGridView.Rows.Count = 0)
            End Sub)
            Lama.btnAdd.PerformClick()
            ' Nine pickers and a box check in the first popup, one picker and a check in the
            ' second: twelve entries.
            Assert.Equal(Enumerable.Repeat(True, 12), Stayed)
            ' The relation picker says "Pilih data dhulu"; the other eight pickers, the patient
            ' list included, say "Pilih data dahulu".
            Assert.Equal({"Pilih data dahulu", "Pilih data dhulu"}.Concat(Enumerable.Repeat("Pilih data dahulu", 8)), Messages)
        End Sub)
    End Sub

    <Fact>
    Public Sub PopupsRefuseToSaveWithoutTheRequiredFields()
        Run(Sub()
            Dim Stayed As New List(Of Boolean)
            Dim List = Open(Of Pasien_Baru_List)(Function(m) m.btnPasienBaru)
            OnDialog(Of Pasien_Baru_Popup)(Sub(p)
                ' The new-patient popup gets a clinic, a visit kind and a name, but no card or
                ' relation.
                Pick(Of Poli_Klinik_Select_List)(p.btnCariPoliKlinik, "Poli Umum")
                Pick(Of Jenis_Kunjungan_Select_List)(p.btnCariJenisKunjungan, "Kunjungan Sehat")
                p.TNAMALENGKAP.Text = "Wajib PR"
                p.btnSave.PerformClick()
                Stayed.Add(p.Visible)
            End Sub)
            List.btnAdd.PerformClick()
            List.txtCari.Text = "Wajib PR"
            Dim Lama = Open(Of Pasien_Lama_List)(Function(m) m.btnPasienLama)
            OnDialog(Of Pasien_Lama_Popup)(Sub(p)
                ' The returning-visit popup gets a clinic and a name, but no patient or visit
                ' kind.
                Pick(Of Poli_Klinik_Select_List)(p.btnCariPoliKlinik, "Poli Umum")
                p.TNAMALENGKAP.Text = "Wajib PR"
                p.btnSave.PerformClick()
                Stayed.Add(p.Visible)
            End Sub)
            Lama.btnAdd.PerformClick()
            Lama.txtCari.Text = "Wajib PR"
            Assert.Equal({True, True}, Stayed)
            Assert.Equal({"Kartu Keluarga, Status Hubungan, Nama, Jenis Kunjungan dan Poli Klinik Tidak Boleh Kosong",
                          "Pasien, Jenis Kunjungan dan Poli Klinik Tidak Boleh Kosong"}, Messages)
            ' With both searches on "Wajib PR", the empty grids show that neither save stored
            ' anything.
            Assert.Empty(Cells(List.ThisGridView))
            Assert.Empty(Cells(Lama.ThisGridView))
        End Sub)
    End Sub
End Class
