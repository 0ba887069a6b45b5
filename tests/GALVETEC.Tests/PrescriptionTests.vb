''' <summary>Resep Pasien: writing, deleting and printing a prescription, and the screens' checks.</summary>
Public Class PrescriptionTests
    ''' <summary>
    ''' Reset runs in the constructor, which xUnit calls once for each test, so every fact below
    ''' starts from the state Reset sets up.
    ''' </summary>
    Public Sub New()
        Reset()
    End Sub

    ''' <summary>Registers a patient with today's service (the set-up the loket and poli do) and returns the service id.</summary>
    Private Shared Function NewService(ByVal Name As String) As String
        ' Mod binds tighter than &, so only the last eight digits of the tick count follow "RS".
        ' For example, ticks ending 00012345 give "RS12345", because leading zeros are dropped.
        Dim Index = "RS" & Now.Ticks Mod 100000000
        Post("pasien.php?aksi=create", "nomorindek", Index, "rekammedis", "RM" & Index, "namalengkap", Name, "tanggalkunjung", TodayText,
             "tanggallahir", "1990-1-01", "umur", "35", "keluhan", "demam", "jeniskelamin", "Perempuan", "rt", "1", "rw", "2",
             "kartukeluargaid", "1", "statuskeluargaid", "1", "jeniskunjunganid", "1", "ruanganid", "", "jenisperawatanid", "1",
             "jenispelayananid", "1", "poliklinikid", "1", "pekerjaanjenisid", "1", "pekerjaanid", "1", "desaid", "1")
        ' Single throws unless the name search returns exactly one patient, so each caller passes
        ' a name made unique by the same tick suffix.
        Dim Patient = Json(Post("pasien.php?aksi=view", "name", Name, "page", "1")).Single()
        Post("pelayanan.php?aksi=create", "pasienid", Patient("pasien_id"), "poliklinikid", "1", "pekerjaanid", "1", "keluhan", "batuk " & Name)
        ' Lists today's services for prescriptions with an empty poliklinikid and keeps the one
        ' whose patient name matches. Single fails on none or on a duplicate.
        Return Json(Post("pelayanan.php?aksi=viewforresep", "tanggal", TodayText, "poliklinikid", "")).Single(Function(r) r("pasien_nama") = Name)("pelayanan_id")
    End Function

    ''' <summary>A prescription for a new service, stored as the popup stores it: doctor 1, drugs 1 and 3.</summary>
    Private Shared Function NewPrescription(ByVal Name As String) As String
        Dim Service = NewService(Name)
        ' The items are posted first and the header after, in the order the popup saves them.
        ' Paracetamol's quantity of 12 is what the printing test expects in its page row.
        Post("resep.php?aksi=createitem", "pelayananid", Service, "obatid", "1", "pegawaiid", "1", "jumlah", "12", "aturan", "3x1 sesudah makan")
        Post("resep.php?aksi=createitem", "pelayananid", Service, "obatid", "3", "pegawaiid", "1", "jumlah", "1", "aturan", "2x1 sendok")
        Post("resep.php?aksi=create", "pelayananid", Service, "pegawaiid", "1")
        Return Service
    End Function

    Private Shared Function OpenList() As Resep_Pasien_List
        Dim Menu = LoginAsAdmin()
        Menu.btnResepPasien.PerformClick()
        ' Clears the messages from login and menu navigation, so the tests assert only the
        ' messages their own clicks raise.
        Messages.Clear()
        ' Assumes the opened list is the first control in PanelIsi. If it is not, CType throws
        ' InvalidCastException.
        Return CType(Menu.PanelIsi.Controls(0), Resep_Pasien_List)
    End Function

    <Fact>
    Public Sub WritingAPrescriptionStoresTheServiceDoctorAndDrugsAndListsIt()
        Dim Name = "Resep Tulis " & Now.Ticks Mod 100000000
        Dim Service = NewService(Name)
        Run(Sub()
                    Dim List = OpenList()
                    Dim Doctor = "", Added As List(Of String()) = Nothing, Kept As List(Of String()) = Nothing, Closed = False
                    ' The dialog handler is registered before btnAdd is clicked further down, so
                    ' it runs when that click shows the popup.
                    OnDialog(Of Resep_Pasien_Popup)(
                        Sub(p)
                            Pick(Of Pelayanan_Select_List)(p.btnCariPelayanan, Name, 3)
                            Assert.Equal({Service, Name}, {p.TIDPELAYANAN.Text, p.TNAMALENGKAP.Text})
                            ' This handler is set before btnCariDokter is clicked, and it selects
                            ' the doctor list's current row.
                            OnDialog(Of Dokter_Select_List)(Sub(d) d.btnSelect.PerformClick())
                            p.btnCariDokter.PerformClick()
                            Doctor = p.TNAMADOKTER.Text
                            ' Each entry is "drug|quantity|rule" and is split on the pipe into the
                            ' drug to pick and the two text boxes.
                            For Each Item In {"Paracetamol 500 mg|10|3x1 sesudah makan", "OBH Sirup|1|2x1 sendok"}
                                Dim Drug = Item.Split("|"c)
                                Pick(Of Obat_Select_List)(p.btnCariObat, Drug(0))
                                p.TJUMLAH.Text = Drug(1) : p.TATURAN.Text = Drug(2)
                                p.btnAddItem.PerformClick()
                            Next
                            ' The grid is captured before the delete, so Added holds both rows and
                            ' Kept only the survivor.
                            Added = Cells(p.ThisGridView)
                            Choose(p, "OBH Sirup")
                            ' Removing a row asks for confirmation and then reports success. Those
                            ' are the first two expected messages; adding items raises none.
                            p.btnHapusItem.PerformClick()
                            Kept = Cells(p.ThisGridView)
                            p.btnSave.PerformClick()
                            ' A successful save is expected to hide the popup, which the assertion
                            ' on Closed checks after the dialog returns.
                            Closed = Not p.Visible
                        End Sub)
                    List.btnAdd.PerformClick()
                    ' Skip(1) drops the first cell. The rest must read name, unit, quantity, rule,
                    ' so the unit (Tablet, Botol) comes from the drug picked, not from the test.
                    Assert.Equal({"Paracetamol 500 mg|Tablet|10|3x1 sesudah makan", "OBH Sirup|Botol|1|2x1 sendok"}, Added.Select(Function(r) String.Join("|", r.Skip(1))))
                    Assert.Equal({"Paracetamol 500 mg"}, Kept.Select(Function(r) r(1)))
                    Assert.True(Closed)
                    Assert.Equal({"Yakin data akan dihapus?", "Data berhasil dihapus", "Data berhasil disimpan"}, Messages)
                    ' The new prescription is found by patient name in column 5. Column 1 holds
                    ' its RSP- code, column 6 today's date, column 8 the service id, and column 2
                    ' must be non-empty.
                    Dim Row = Cells(List.ThisGridView).Single(Function(r) r(5) = Name)
                    Assert.StartsWith("RSP-", Row(1))
                    Assert.Equal({Format(Now, "yyyy-MM-dd"), Service}, {Row(6), Row(8)})
                    Assert.NotEqual("", Row(2))
                    ' The server's preview page must name the chosen doctor and list only the drug
                    ' left after the delete.
                    Dim Page = Post("previewresep.php?aksi=hasilresep", "pelayananid", Service)
                    Assert.Contains(Doctor, Page)
                    Assert.Contains("<td>Paracetamol 500 mg</td>", Page)
                    Assert.DoesNotContain("OBH Sirup", Page)
                End Sub)
    End Sub

    <Fact>
    Public Sub DeletingAPrescriptionRemovesItAndItsDrugs()
        Dim Name = "Resep Hapus " & Now.Ticks Mod 100000000
        Dim Service = NewPrescription(Name)
        Run(Sub()
                Dim List = OpenList()
                Choose(List, Name, 5)
                List.btnHapus.PerformClick()
                Assert.Equal({"Yakin data akan dihapus?", "Data berhasil dihapus"}, Messages)
                Assert.DoesNotContain(Name, Cells(List.ThisGridView).Select(Function(r) r(5)))
            End Sub)
        ' After the delete, the server answers "[]" for the service's prescription details,
        ' showing that its drug rows went too.
        Assert.Equal("[]", Post("resep.php?aksi=viewresepdetail", "name", Service))
    End Sub

    <Fact>
    Public Sub PrintingAPrescriptionPostsItsServiceAndShowsTheServersPage()
        Dim Name = "Resep Cetak " & Now.Ticks Mod 100000000
        Dim Service = NewPrescription(Name)
        Run(Sub()
                Dim List = OpenList()
                Choose(List, Name, 5)
                Dim Posted = ""
                ' When the preview opens, the handler reads the pelayananid field the client
                ' posted. That field must equal the selected row's service.
                OnDialog(Of Resep_Pasien_Preview)(Sub(f) Posted = CreateItemData("pelayananid"))
                List.btnCetakResep.PerformClick()
                Assert.Equal(Service, Posted)
                Assert.Empty(Messages)
            End Sub)
        Dim Page = Post("previewresep.php?aksi=hasilresep", "pelayananid", Service)
        ' Each drug appears as one table row with its cells in the order name, unit, quantity,
        ' rule.
        For Each Part In {Name, "dr. Budi Santoso", "RSP-", "<td>Paracetamol 500 mg</td><td>Tablet</td><td>12</td><td>3x1 sesudah makan</td>", "<td>OBH Sirup</td><td>Botol</td><td>1</td><td>2x1 sendok</td>"}
            Assert.Contains(Part, Page)
        Next
    End Sub

    ''' <summary>
    ''' Saving needs a service; adding a drug needs a service and a drug (a drug list closed with
    ''' no row picks none); removing needs a row. Reopening the popup starts empty.
    ''' </summary>
    <Fact>
    Public Sub ThePopupAsksForTheServiceAndTheDrug()
        Dim Name = "Resep Cek " & Now.Ticks Mod 100000000
        Dim Service = NewService(Name)
        Run(Sub()
                    Dim List = OpenList()
                    OnDialog(Of Resep_Pasien_Popup)(
                        Sub(p)
                            ' Saving with no service gives "Pilih pelayanan dahulu". Closing the
                            ' drug list with no row gives "Pilih data dahulu".
                            p.btnSave.PerformClick()
                            Pick(Of Obat_Select_List)(p.btnCariObat, Nothing)
                            Pick(Of Pelayanan_Select_List)(p.btnCariPelayanan, Name, 3)
                            ' With a service but no drug, adding gives "Pilih pelayanan dan obat
                            ' dahulu". Removing from the empty grid gives "Pilih data yang akan
                            ' dihapus".
                            p.btnAddItem.PerformClick()
                            p.btnHapusItem.PerformClick()
                        End Sub)
                    List.btnAdd.PerformClick()
                    OnDialog(Of Resep_Pasien_Popup)(
                        Sub(p)
                            ' The reopened popup must not keep the service picked in the previous
                            ' opening.
                            Assert.Equal("", p.TIDPELAYANAN.Text)
                            OnDialog(Of Obat_Select_List)(Sub(o) o.btnSelect.PerformClick())
                            p.btnCariObat.PerformClick()
                            Assert.NotEqual("", p.TNAMAOBAT.Text)
                            ' A drug without a service gets the same message as a service without
                            ' a drug.
                            p.btnAddItem.PerformClick()
                        End Sub)
                    List.btnAdd.PerformClick()
                    Assert.Equal({"Pilih pelayanan dahulu", "Pilih data dahulu", "Pilih pelayanan dan obat dahulu", "Pilih data yang akan dihapus",
                                  "Pilih pelayanan dan obat dahulu"}, Messages)
                End Sub)
        ' None of the failed actions stored a prescription item for the service.
        Assert.Equal("[]", Post("resep.php?aksi=viewresepdetail", "name", Service))
    End Sub

    <Fact>
    Public Sub TheListAsksForARowToDeleteOrPrint()
        Run(Sub()
                Dim List = OpenList()
                ' Clearing CurrentCell leaves no row selected, so delete and print each raise
                ' their own message and do nothing else.
                List.ThisGridView.CurrentCell = Nothing
                List.btnHapus.PerformClick()
                List.btnCetakResep.PerformClick()
                Assert.Equal({"Pilih data yang akan dihapus", "Pilih data dahulu"}, Messages)
            End Sub)
    End Sub
End Class
