Imports System.Collections.Specialized
Imports System.Reflection

''' <summary>
''' Services (Pelayanan_List, Pelayanan_Popup), their items (Pelayanan_Detail_Popup), the history
''' with its bill, payment (Pelayanan_Pembayaran), the referral letters and the dashboard, run from
''' Main_Menu as a user does.
''' </summary>
Public Class ServiceTests
    ''' <summary>
    ''' xUnit builds a new instance for every test, so calling Reset here clears the recorded
    ''' messages, any OnDialog handler an earlier test left unused, and a changed Answer. Without
    ''' it, a leftover handler could answer this test's first dialog.
    ''' </summary>
    Public Sub New()
        Reset()
    End Sub

    ''' <summary>Clicks Button and picks the service (column 3 is the patient's name) in Pelayanan_Select_List.</summary>
    Private Shared Sub PickService(ByVal Button As Object, ByVal Patient As String)
        ' The same name is typed into the TNAMAPASIEN box, so the list shows only that patient's
        ' services, and then the row is matched on column 3.
        Pick(Of Pelayanan_Select_List)(Button, Patient, 3, Patient, "TNAMAPASIEN")
    End Sub

    ''' <summary>A patient's visit today (index Index, clinic 1, village Sukamaju), for a test's set-up.</summary>
    Private Shared Function NewPatient(ByVal Index As String, ByVal Name As String) As String
        ' Set-up posts straight to the stub pages and does not go through the forms. Fields are
        ' name/value pairs in order. The visit date is TodayText, so the patient appears in
        ' today's lists, and the age 34 is what the BPJS test later expects prefilled.
        Post("pasien.php?aksi=create", "nomorindek", Index, "rekammedis", "RM" & Index, "namalengkap", Name, "tanggalkunjung", TodayText,
             "tanggallahir", "1990-4-02", "umur", "34", "keluhan", "Demam", "jeniskelamin", "Laki-laki", "rt", "001", "rw", "002",
             "kartukeluargaid", "", "statuskeluargaid", "1", "jeniskunjunganid", "1", "ruanganid", "", "jenisperawatanid", "1",
             "jenispelayananid", "1", "poliklinikid", "1", "pekerjaanjenisid", "2", "pekerjaanid", "3", "desaid", "1")
        ' The create reply is not used for the id. Instead, page 1 of a name search is read and
        ' the first row whose pasien_nama equals Name supplies pasien_id. This needs distinct test
        ' names and the new row on page 1, and First throws if no row matches.
        Return Json(Post("pasien.php?aksi=view", "name", Name, "page", "1")).First(Function(r) r("pasien_nama") = Name)("pasien_id")
    End Function

    ''' <summary>A service today for a new patient, with items of the given tariffs (diagnosis ISPA); returns its id.</summary>
    Private Shared Function NewService(ByVal Index As String, ByVal Name As String, ByVal Clinic As String, ByVal ParamArray Tariffs() As String) As String
        ' The new patient's id goes straight in as pasienid, and Clinic becomes poliklinikid,
        ' which the clinic-filter test sets to 1 or 2.
        Post("pelayanan.php?aksi=create", "pasienid", NewPatient(Index, Name), "poliklinikid", Clinic, "pekerjaanid", "3", "keluhan", "Demam")
        ' The service id is found the same way as the patient id: a name search, then the first
        ' row whose name matches.
        Dim Id = Json(Post("pelayanan.php?aksi=view", "page", "1", "name", Name)).First(Function(r) r("pasien_nama") = Name)("pelayanan_id")
        ' Each tariff id adds one item with diagnosis 3 and employee 1. With tariffs 1 and 2, the
        ' later asserts expect 15000 + 35000 = 50000. With no tariffs the service has no items,
        ' and its payment shows a total of 0.
        For Each t In Tariffs
            Post("pelayanandetail.php?aksi=create", "pelayananid", Id, "tarifid", t, "diagnosaid", "3", "pegawaiid", "1")
        Next
        Return Id
    End Function

    ''' <summary>
    ''' Column 3 of each row; on these grids the tests read it as the patient's name.
    ''' </summary>
    Private Shared Function Names(ByVal Grid As DataGridView) As List(Of String)
        Return Cells(Grid).Select(Function(r) r(3)).ToList()
    End Function

    ''' <summary>Posts the fields that the client posted (copied when its dialog opened) to Page again.</summary>
    Private Shared Function Repost(ByVal Page As String, ByVal Fields As NameValueCollection) As String
        ' The collection is flattened to key, value, key, value, which Post pairs up again. A key
        ' holding several values would be sent as the comma-joined text that NameValueCollection's
        ' indexer returns.
        Return Post(Page, Fields.AllKeys.SelectMany(Function(k) {k, Fields(k)}).ToArray())
    End Function

    ''' <summary>The letter URL that a referral popup navigates its preview to (from its query string).</summary>
    Private Shared Function LetterUrl(ByVal Popup As Form, ByVal Page As String) As String
        ' The popup keeps its query string in a private instance field named param, read here by
        ' reflection. The result is the URL its preview opens, which the test then downloads
        ' itself. If that field is absent, GetField returns Nothing and the call throws.
        Return "http://" & ThisServer & "/apppuskesmasli/" & Page & Popup.GetType().GetField("param", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Popup)
    End Function

    ''' <summary>
    ''' Saving first with nothing chosen must give the empty-field message. The second save, after
    ''' both picks and the complaint, stores the service.
    ''' </summary>
    <Fact>
    Public Sub ServiceIsRegisteredNumberedSearchedAndDeleted()
        NewPatient("SVA1", "Rudi SVA")
        Run(Sub()
            Dim Menu = LoginAs("admin", "admin12345")
            Menu.btnRegistrasiPelayanan.PerformClick()
            Dim List = CType(Menu.PanelIsi.Controls(0), Pelayanan_List)
            ' The login's own messages are cleared, so only the popup's two messages are compared.
            Messages.Clear()
            ' The handler is registered before the click that opens the popup, because that click
            ' blocks until the modal popup closes; the Ui timer hands the popup to this handler
            ' meanwhile.
            OnDialog(Of Pelayanan_Popup)(Sub(p)
                p.btnSave.PerformClick()
                Pick(Of Pasien_Select_List)(p.btnCariPasien, "Rudi SVA", 3, "Rudi SVA", "TNAMAPASIEN")
                Pick(Of Poli_Klinik_Select_List)(p.btnCariPoliKlinik, "Poli Gigi")
                Assert.Equal("SVA1", p.TNOMORINDEK.Text)
                p.TKELUHAN.Text = "Sakit gigi SVA"
                p.btnSave.PerformClick()
            End Sub)
            List.btnAdd.PerformClick()
            Assert.Equal({"Pasien dan Poli Klinik Tidak Boleh Kosong", "Data berhasil disimpan"}, Messages)
            Dim Row = Cells(List.ThisGridView).Single(Function(r) r(3) = "Rudi SVA")
            ' The service number is PL, then today's date as yyyyMMdd, then four digits.
            Assert.Matches("^PL" & Format(Now, "yyyyMMdd") & "\d{4}$", Row(1))
            ' Skip(2).Take(5) compares columns 2 to 6, and Skip(10).Take(3) below compares columns
            ' 10 to 12.
            Assert.Equal({"SVA1", "Rudi SVA", "RMSVA1", "34", "Sakit gigi SVA"}, Row.Skip(2).Take(5))
            Assert.Equal({"Poli Gigi", "Sukamaju", "Soreang"}, Row.Skip(10).Take(3))
            ' Changing txtCari's text is expected to refilter the grid at once, which the
            ' single-row assert checks.
            List.txtCari.Text = Row(1)
            Assert.Equal({Row(1)}, Cells(List.ThisGridView).Select(Function(r) r(1)))
            ' Delete works on the current row, so the only row is made current first. Answer is
            ' still Yes, so any confirmation is accepted.
            List.ThisGridView.CurrentCell = List.ThisGridView.Rows(0).Cells(1)
            List.btnDelete.PerformClick()
            Assert.Equal("Data berhasil dihapus", Messages.Last())
            ' The search still applies, so after the delete nothing matches.
            Assert.Empty(Cells(List.ThisGridView))
        End Sub)
    End Sub

    <Fact>
    Public Sub DashboardAndServiceListShowPetugasPoliTheDaysServicesOfTheirClinicAndOthersAll()
        NewService("SVB1", "Sari SVB", "1")
        NewService("SVB2", "Tono SVB", "2")
        ' The user is bound to clinic 2, the clinic of the second service only.
        Post("user.php?aksi=create", "user", "svbpoli", "pass", "svbpoli123", "hak", "Petugas Poli", "poliklinikid", "2")
        Run(Sub()
            Dim Menu = LoginAs("svbpoli", "svbpoli123")
            ' A screen left for another is disposed, so the dashboard is read before.
            Dim Shown = {Cells(CType(Menu.PanelIsi.Controls(0), Dashboard_List).ThisGridView), Nothing}
            ' Leaving the dashboard disposes it, which is why its cells were copied before this
            ' click.
            Menu.btnRegistrasiPelayanan.PerformClick()
            Dim Own = CType(Menu.PanelIsi.Controls(0), Pelayanan_List)
            Dim List = Own.ThisGridView
            Shown(1) = Cells(List)
            ' Both screens must contain the clinic-2 patient, and every row must show the same
            ' clinic name in column 10.
            For Each Rows In Shown
                Assert.Contains("Tono SVB", Rows.Select(Function(r) r(3)))
                Assert.All(Rows, Sub(r) Assert.Equal("Poli Gigi", r(10)))
            Next
            ' Their search and the page buttons stay on their clinic.
            Own.txtCari.Text = "SVB"
            Assert.Equal({"Tono SVB"}, Names(List))
            ' The next page still shows only the one match, so paging keeps both the clinic and
            ' the search.
            Own.btnNext.PerformClick()
            Assert.Equal({"Tono SVB"}, Names(List))
            ' LoginAs drops the old main form, so the new one's Load applies the administrator's
            ' role and shows every clinic.
            Menu = LoginAs("admin", "admin12345")
            Dim Dash = CType(Menu.PanelIsi.Controls(0), Dashboard_List).ThisGridView
            Assert.Contains("Sari SVB", Names(Dash))
            Assert.Contains("Tono SVB", Names(Dash))
            Menu.btnRegistrasiPelayanan.PerformClick()
            Dim Paged = CType(Menu.PanelIsi.Controls(0), Pelayanan_List)
            Assert.Contains("Sari SVB", Names(Paged.ThisGridView))
            Assert.Contains("Tono SVB", Names(Paged.ThisGridView))
            ' The newest services are on page 1; page 2 holds older ones.
            Paged.btnNext.PerformClick()
            ' This assumes there are more of today's services than fit on page 1, so the earlier
            ' test service falls to page 2 while Prev brings it back.
            Assert.DoesNotContain("Sari SVB", Names(Paged.ThisGridView))
            Paged.btnPrev.PerformClick()
            Assert.Contains("Sari SVB", Names(Paged.ThisGridView))
            ' Each login's server check adds one message, so two logins give exactly two messages
            ' and no other dialog or error appeared.
            Assert.Equal({"Server terhubung", "Server terhubung"}, Messages)
        End Sub)
    End Sub

    ''' <summary>
    ''' An earlier service with the same index SVC1 but a different name carries diagnosis 1 and
    ''' employee 2. Its row is what the history grid must show later.
    ''' </summary>
    <Fact>
    Public Sub ServiceItemsAreAddedAndRemovedAndEarlierDiagnosesShown()
        ' An earlier visit of the same patient index with a diagnosis.
        Post("pelayanandetail.php?aksi=create", "pelayananid", NewService("SVC1", "Wati SVC lalu", "1"), "tarifid", "1", "diagnosaid", "1", "pegawaiid", "2")
        NewService("SVC1", "Wati SVC", "1")
        NewService("SVC2", "Wono SVC", "2")
        Run(Sub()
            Dim Menu = LoginAsAdmin()
            ' Items collects the item grid twice: after both items are added, and after the first
            ' is removed.
            Dim Items As New List(Of String()), Histori As List(Of String()) = Nothing
            OnDialog(Of Pelayanan_Detail_Popup)(Sub(d)
                ' Adding before any service is chosen gives "Lengkapi data dahulu".
                d.btnTambahItem.PerformClick()
                OnDialog(Of Pelayanan_Select_List)(Sub(s)
                    ' The day's services of every clinic, filtered by index number, village and day.
                    Assert.Contains("Wono SVC", Names(s.ThisGridView))
                    s.TNOMORINDEK.Text = "SVC1"
                    ' Both visits with that index are listed, the earlier one first.
                    Assert.Equal({"Wati SVC lalu", "Wati SVC"}, Names(s.ThisGridView))
                    ' A partial village text still matches; every remaining row then shows the
                    ' full village in column 11.
                    s.TTEMPATTINGGAL.Text = "Sukamaj"
                    Assert.Contains("Wono SVC", Names(s.ThisGridView))
                    Assert.All(Cells(s.ThisGridView), Sub(r) Assert.Equal("Sukamaju", r(11)))
                    ' Moving the calendar to yesterday hides today's services, and setting it back
                    ' to Now restores them.
                    s.ThisCalendar.SetDate(Now.AddDays(-1))
                    Assert.DoesNotContain("Wono SVC", Names(s.ThisGridView))
                    s.ThisCalendar.SetDate(Now)
                    s.TNAMAPASIEN.Text = "Wati SVC"
                    ' The name search also matches the earlier visit, whose name begins the same
                    ' way, so Last with an exact comparison picks today's row.
                    s.ThisGridView.CurrentCell = s.ThisGridView.Rows.Cast(Of DataGridViewRow)().Last(Function(r) CStr(r.Cells(3).Value) = "Wati SVC").Cells(1)
                    s.btnSelect.PerformClick()
                End Sub)
                d.btnCariPelayanan.PerformClick()
                ' Once a service is chosen, the history grid lists earlier diagnoses for the same
                ' index.
                Histori = Cells(d.ThisGridHistori)
                Pick(Of Dokter_Select_List)(d.btnCariDokter, "dr. Budi Santoso")
                ' Each item is a tariff, then a diagnosis, then Add. The doctor picked above stays
                ' for both items.
                For Each Item In {({"Pemeriksaan Umum", "ISPA"}), ({"Cabut Gigi", "Hipertensi esensial"})}
                    Pick(Of Tarif_Pelayanan_Select_List)(d.btnCariTarif, Item(0))
                    Pick(Of Diagnosa_Select_List)(d.btnCariDiagnosa, Item(1))
                    d.btnTambahItem.PerformClick()
                Next
                Items.AddRange(Cells(d.ThisGridView))
                ' The first row is made current. Answer Yes confirms the "Yakin data akan
                ' dihapus?" question, and the remove follows.
                d.ThisGridView.CurrentCell = d.ThisGridView.Rows(0).Cells(1)
                d.btnHapusItem.PerformClick()
                Items.AddRange(Cells(d.ThisGridView))
            End Sub)
            Menu.btnDetailPelayanan.PerformClick()
            ' Skip(1) drops the first column. Three rows are expected, two after adding and one
            ' after removing: 15000 and 35000, then 35000 alone.
            Assert.Equal({"Pemeriksaan Umum|ISPA|15000", "Cabut Gigi|Hipertensi esensial|35000", "Cabut Gigi|Hipertensi esensial|35000"},
                         Items.Select(Function(r) String.Join("|", r.Skip(1))))
            Assert.Equal({"Lengkapi data dahulu", "Yakin data akan dihapus?", "Data berhasil dihapus"}, Messages)
            ' The earlier visit's row: its date, diagnosis code and name, and the employee.
            Assert.Contains({TodayText, "A09", "Diare dan gastroenteritis", "drg. Siti Aminah"}, Histori.Select(Function(r) r.Skip(1).ToArray()))
        End Sub)
    End Sub

    <Fact>
    Public Sub ServiceHistoryShowsItsItemsTotalAndReceipt()
        ' Tariffs 1 and 2 give items of 15000 and 35000, so the history total is 50000.
        Dim Id = NewService("SVD1", "Joko SVD", "1", "1", "2")
        Run(Sub()
            Dim Menu = LoginAs("admin", "admin12345")
            Menu.btnRegistrasiPelayanan.PerformClick()
            Dim List = CType(Menu.PanelIsi.Controls(0), Pelayanan_List)
            List.txtCari.Text = "Joko SVD"
            ' Histori opens the current row's service, so the searched row is selected first.
            List.ThisGridView.CurrentCell = List.ThisGridView.Rows(0).Cells(1)
            Messages.Clear()
            Dim Items As List(Of String()) = Nothing, Total As String = "", Posted As NameValueCollection = Nothing
            OnDialog(Of Pelayanan_Detail_View_Histori)(Sub(h)
                Items = Cells(h.ThisGridView) : Total = h.TTOTAL.Text
                ' A new NameValueCollection is built from CreateItemData while the receipt is
                ' open, so the test keeps the fields it had then.
                OnDialog(Of Pembayaran_kwitansi)(Sub(k) Posted = New NameValueCollection(CreateItemData))
                h.btnSimpan.PerformClick()
            End Sub)
            List.btnHistoriDetail.PerformClick()
            ' Opening the history, saving and the receipt raise no message box at all.
            Assert.Empty(Messages)
            Assert.Equal({"Pemeriksaan Umum", "Cabut Gigi"}, Items.Select(Function(r) r(1)))
            Assert.Equal("50000", Total)
            Assert.Equal({Id, "50000"}, {Posted("pelayananid"), Posted("total")})
            ' The receipt page is requested again with the same fields, so its HTML can be
            ' checked.
            Dim Page = Repost("pembayaran.php?aksi=laporan", Posted)
            Assert.Contains("Joko SVD", Page)
            Assert.Contains("<td>Pemeriksaan Umum</td><td>ISPA</td><td>15000</td>", Page)
            Assert.Contains("Total</td><td>50000</td>", Page)
        End Sub)
    End Sub

    <Fact>
    Public Sub PaymentComputesTheChangeStoresItAndShowsTheReceipt()
        NewService("SVE1", "Rina SVE", "1", "1", "2")
        NewService("SVE2", "Andi SVE", "1")
        Run(Sub()
            Dim Menu = LoginAsAdmin()
            Dim Seen As New List(Of String), Receipts As New List(Of String)
            For Each Patient In {"Rina SVE", "Andi SVE"}
                OnDialog(Of Pelayanan_Pembayaran)(Sub(p)
                    ' Saving before a service is picked gives "Tidak ada pembayaran", once for
                    ' each patient.
                    p.btnSimpan.PerformClick()
                    PickService(p.btnCariPelayanan, Patient)
                    ' A short payment gives a negative change.
                    For Each Paid In {"40000", "60000"}
                        p.TBAYAR.Text = Paid
                        Seen.Add(p.TTOTAL.Text & "/" & p.TKEMBALI.Text)
                    Next
                    ' The receipt follows the last amount typed, 60000, so its Kembali reads
                    ' 10000.
                    OnDialog(Of Pembayaran_kwitansi)(Sub(k) Receipts.Add(Repost("pembayaran.php?aksi=laporan", CreateItemData)))
                    p.btnSimpan.PerformClick()
                End Sub)
                Menu.btnPembayaran.PerformClick()
            Next
            Assert.Equal({"50000/-10000", "50000/10000", "0/40000", "0/60000"}, Seen)
            Assert.Equal({"Tidak ada pembayaran", "Data berhasil disimpan", "Tidak ada pembayaran", "Data berhasil disimpan"}, Messages)
            Assert.Contains("Rina SVE", Receipts(0))
            Assert.Contains("<td>Cabut Gigi</td><td>ISPA</td><td>35000</td>", Receipts(0))
            Assert.Contains("Total</td><td>50000</td></tr><tr><td colspan=""3"">Bayar</td><td>60000</td></tr><tr><td colspan=""3"">Kembali</td><td>10000</td>", Receipts(0))
            ' The second service has no items, and its receipt page shows this text.
            Assert.Contains("Tidak ada pembayaran", Receipts(1))
        End Sub)
    End Sub

    <Fact>
    Public Sub ReferralLetterFromServiceDetailAndInpatientIsPreviewedAndAnswered()
        NewService("SVG1", "Budi SVG", "1")
        ' The first row of the name search gives the patient id that the letter URL must carry.
        Dim PasienId = Json(Post("pelayanan.php?aksi=view", "page", "1", "name", "Budi SVG"))(0)("pasien_id")
        Run(Sub()
            Dim Menu = LoginAsAdmin()
            Dim Urls As New List(Of String)
            ' Letter serves both entry points. The first Preview, with fields empty, gives
            ' "Lengkapi data dahulu". The second, after filling them, opens Rujukan_Preview, whose
            ' URL is recorded.
            Dim Letter = Sub(Hospital As String)
                OnDialog(Of Rujukan_Popup)(Sub(r)
                    r.btnPreview.PerformClick()
                    r.TNOMORRUJUKAN.Text = "RJ/SVG 1" : r.TRUMAHSAKIT.Text = Hospital : r.TTERAPI.Text = "Istirahat"
                    Pick(Of Poli_Klinik_Select_List)(r.btnCariPoli, "Poli KIA")
                    Pick(Of Diagnosa_Select_List)(r.btnCariDiagnosa, "ISPA")
                    OnDialog(Of Rujukan_Preview)(Sub(v) Urls.Add(LetterUrl(r, "pelayanan.php?aksi=suratrujukan")))
                    r.btnPreview.PerformClick()
                End Sub)
            End Sub
            OnDialog(Of Pelayanan_Detail_Popup)(Sub(d)
                ' Clicking before a service is chosen gives "Pilih data pasien dahulu".
                d.btnRujukan.PerformClick()
                PickService(d.btnCariPelayanan, "Budi SVG")
                Letter("RSUD Soreang & Anak")
                d.btnRujukan.PerformClick()
            End Sub)
            Menu.btnDetailPelayanan.PerformClick()
            ' PerformClick does nothing on a hidden button, so the inpatient button is shown
            ' first.
            Menu.btnRawatInap.Visible = True
            Menu.btnRawatInap.PerformClick()
            OnDialog(Of Rawat_Inap_Popup)(Sub(i)
                i.btnRujukan.PerformClick()
                Pick(Of Pasien_Select_List)(i.btnCari, "Budi SVG", 3)
                Letter("RS Paru SVG")
                i.btnRujukan.PerformClick()
            End Sub)
            ' The handler above answers the inpatient popup that this click opens.
            CType(Menu.PanelIsi.Controls(0), Rawat_Inap_List).btnPemeriksaan.PerformClick()
            Assert.Equal({"Pilih data pasien dahulu", "Lengkapi data dahulu", "Pilih data pasien dahulu", "Lengkapi data dahulu"}, Messages)
            Assert.Equal(2, Urls.Count)
            ' The query values are percent-encoded: / as %2F, space as %20 and & as %26.
            Assert.Contains("&pasienid=" & PasienId & "&nomorrujuk=RJ%2FSVG%201&rumahsakit=RSUD%20Soreang%20%26%20Anak&diagnosaid=3&poliklinikid=3&terapi=Istirahat", Urls(0))
            Using Client As New Net.WebClient
                Dim Page = Client.DownloadString(Urls(0))
                ' In the page, the & of the hospital name is escaped as &amp;.
                For Each Part In {"SURAT RUJUKAN", "Nomor: RJ/SVG 1", "Poli KIA RSUD Soreang &amp; Anak", "Budi SVG", "SVG1", "J06.9 ISPA", "Istirahat"}
                    Assert.Contains(Part, Page)
                Next
                Page = Client.DownloadString(Urls(1))
                Assert.Contains("Poli KIA RS Paru SVG", Page)
                Assert.Contains("Budi SVG", Page)
            End Using
            ' The letter asked for is recorded for the referral report (the preview control itself asks nothing under Mono).
            Assert.Contains("<td>RS Paru SVG</td><td>1</td>", Post("laporanrujukan.php?aksi=laporan", "bulan", Format(Now, "%M"), "tahun", Format(Now, "yyyy")))
        End Sub)
    End Sub

    <Fact>
    Public Sub BpjsReferralLetterTakesTheServicesPatientAndIsAnswered()
        NewService("SVH1", "Eko SVH", "1")
        Run(Sub()
            Dim Menu = LoginAsAdmin()
            Dim Url As String = "", Prefilled As String = ""
            OnDialog(Of Pelayanan_Detail_Popup)(Sub(d)
                d.btnRujukanBPJS.PerformClick()
                PickService(d.btnCariPelayanan, "Eko SVH")
                Pick(Of Dokter_Select_List)(d.btnCariDokter, "dr. Budi Santoso")
                OnDialog(Of Rujuakan_BPJS_Popup)(Sub(b)
                    ' No diagnosis was picked in the detail popup yet.
                    Prefilled = String.Join("|", b.TNAMAPASIEN.Text, b.TUMUR.Text, b.TNAMADOKTER.Text, b.TDIAGNOSA.Text)
                    ' A preview with fields missing gives "Lengkapi data dahulu!", with its
                    ' exclamation mark.
                    b.btnPreview.PerformClick()
                    Pick(Of Diagnosa_Select_List)(b.btnCariDiagnosa, "ISPA")
                    Pick(Of Poli_Klinik_Select_List)(b.btnCariPoli, "Poli Gigi")
                    Pick(Of Dokter_Select_List)(b.btnCariDokter, "drg. Siti Aminah")
                    b.TNOMORBPJS.Text = "0001234567" : b.TNOMORRUJUKAN.Text = "BP1" : b.TRUMAHSAKIT.Text = "RSUD SVH & Anak" : b.TTERAPI.Text = "Kontrol #2"
                    OnDialog(Of Rujukan_Preview)(Sub(v) Url = LetterUrl(b, "suratrujukanbpjs.php?aksi=bpjs"))
                    b.btnPreview.PerformClick()
                End Sub)
                d.btnRujukanBPJS.PerformClick()
            End Sub)
            Menu.btnDetailPelayanan.PerformClick()
            ' Only two messages: the BPJS button pressed before a service, and the incomplete
            ' preview.
            Assert.Equal({"Pilih data pasien dahulu", "Lengkapi data dahulu!"}, Messages)
            Assert.Equal("Eko SVH|34|dr. Budi Santoso|", Prefilled)
            ' Here # is encoded as %23. The expected fields are checked as parts, so their order
            ' in the URL around them does not matter.
            For Each Part In {"&nomorrujuk=BP1&rumahsakit=RSUD%20SVH%20%26%20Anak&diagnosaid=3&poliklinikid=2&keterangan=Kontrol%20%232&dokterid=2&nomorbpjs=0001234567&umur=34", "&pegawaiid=2"}
                Assert.Contains(Part, Url)
            Next
            Using Client As New Net.WebClient
                Dim Page = Client.DownloadString(Url)
                For Each Part In {"SURAT RUJUKAN BPJS", "Nomor: BP1", "Poli Gigi RSUD SVH &amp; Anak", "Eko SVH", "0001234567", "ISPA", "Kontrol #2", "drg. Siti Aminah"}
                    Assert.Contains(Part, Page)
                Next
            End Using
            ' The BPJS letter is counted once in the month's referral report under its hospital
            ' name, HTML-escaped.
            Assert.Contains("<td>RSUD SVH &amp; Anak</td><td>1</td>", Post("laporanrujukan.php?aksi=laporan", "bulan", Format(Now, "%M"), "tahun", Format(Now, "yyyy")))
        End Sub)
    End Sub
End Class
