''' <summary>
''' Inpatient care from Rawat_Inap_List, reached through Main_Menu's hidden btnRawatInap: the list
''' of patients in care, the examination record (Rawat_Inap_Popup) and the charged items
''' (Rawat_Inap_Item).
''' </summary>
Public Class InpatientTests
    Public Sub New()
        ' Reset runs before every test, since the test framework builds a new instance for each.
        Reset()
    End Sub

    ''' <summary>Registers a visit today (in room 1 unless Room is ""), as Pasien_Baru_Popup posts it.</summary>
    Private Shared Sub Register(ByVal Name As String, Optional ByVal Room As String = "1")
        ' A room id makes the visit inpatient with jenisperawatanid 2, while an empty room gives
        ' type 1, and such a visit does not appear in Rawat_Inap_List, as RIL-JALAN shows. The
        ' name is also the index number and the medical record suffix, so each test's names keep
        ' its rows apart.
        Post("pasien.php?aksi=create", "nomorindek", Name, "rekammedis", "RM-" & Name, "namalengkap", Name,
             "tanggalkunjung", TodayText, "tanggallahir", "1990-1-01", "umur", "35", "keluhan", "Demam",
             "jeniskelamin", "Laki-laki", "rt", "01", "rw", "02", "kartukeluargaid", "", "statuskeluargaid", "1",
             "jeniskunjunganid", "1", "ruanganid", Room, "jenisperawatanid", If(Room = "", "1", "2"), "jenispelayananid", "1",
             "poliklinikid", "1", "pekerjaanjenisid", "1", "pekerjaanid", "1", "desaid", "1")
    End Sub

    ''' <summary>Opens Rawat_Inap_List as a user does, with the hidden menu button shown.</summary>
    Private Shared Function OpenList(ByVal Search As String) As Rawat_Inap_List
        Dim Menu = LoginAsAdmin()
        ' PerformClick does nothing on a button that cannot be selected, so the hidden menu button
        ' is shown first.
        Menu.btnRawatInap.Visible = True
        Menu.btnRawatInap.PerformClick()
        ' The menu hosts the opened list as the first control of PanelIsi.
        Dim List = CType(Menu.PanelIsi.Controls(0), Rawat_Inap_List)
        ' Setting the search text raises TextChanged, which resets paging and reloads the grid
        ' filtered to the name prefix.
        List.txtCari.Text = Search
        ' Messages recorded while logging in and loading are dropped, so the assertions see only
        ' the test's own.
        Messages.Clear()
        Return List
    End Function

    <Fact>
    Public Sub InpatientListShowsPatientsInARoomWithSearchAndPaging()
        ' 101 inpatients is one more than the 100-row page, so the second page holds exactly
        ' RIL-101.
        For i = 1 To 101
            Register("RIL-" & i.ToString("000"))
        Next
        Register("RIL-JALAN", "")
        Run(Sub()
                Dim List = OpenList("RIL-")
                Dim Rows = Cells(List.ThisGridView)
                Assert.Equal(100, Rows.Count)
                Assert.Equal("Ada Di Kamar", List.ThisGridView.Columns(9).HeaderText)
                ' Column 1 holds the index number and column 3 the full name, both the registered
                ' name. Room 1 shows as Melati 1, and column 8 names the care type.
                Assert.Equal({"RIL-001", "RIL-001", "Melati 1", "Rawat Inap"}, {Rows(0)(1), Rows(0)(3), Rows(0)(9), Rows(0)(8)})
                List.btnNext.PerformClick()
                Assert.Equal({"RIL-101"}, Cells(List.ThisGridView).Select(Function(r) r(3)))
                List.btnPrev.PerformClick()
                Assert.Equal(100, Cells(List.ThisGridView).Count)
                ' The outpatient visit matches the search but has no room, so the list stays
                ' empty.
                List.txtCari.Text = "RIL-JALAN"
                Assert.Empty(Cells(List.ThisGridView))
                Assert.Empty(Messages)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExaminationRecordIsSavedAndADischargeEndsTheStay()
        Register("RIP-SEMBUH")
        Run(Sub()
                      Dim List = OpenList("RIP-SEMBUH")
                      Assert.Single(Cells(List.ThisGridView))
                      ' OnDialog only sets up a handler that runs when btnPemeriksaan opens
                      ' Rawat_Inap_Popup below, so it must come before the click.
                      OnDialog(Of Rawat_Inap_Popup)(
                          Sub(f)
                              Pick(Of Pasien_Select_List)(f.btnCari, "RIP-SEMBUH", 3)
                              Pick(Of Dokter_Select_List)(f.btnCariDokter, "dr. Budi Santoso")
                              ' Picking the patient fills the name, room and complaint from the
                              ' registration.
                              Assert.Equal({"RIP-SEMBUH", "Melati 1", "Demam"}, {f.TNAMALENGKAP.Text, f.TKAMAR.Text, f.TKELUHAN.Text})
                              f.TTENSI.Text = "120/80" : f.TNADI.Text = "80" : f.TSUHU.Text = "36.5"
                              f.TDIAGNOSASEMENTARA.Text = "Demam tifoid" : f.TDIAGNOSAAKHIR.Text = "Tifoid"
                              ' A Sembuh state ends the stay, so after the reload the patient is
                              ' gone from the list.
                              f.CMBKEADAAN.Text = "Sembuh"
                              f.btnSave.PerformClick()
                              Assert.False(f.Visible)
                    End Sub)
                List.btnPemeriksaan.PerformClick()
                Assert.Equal({"Data berhasil disimpan"}, Messages)
                Assert.Empty(Cells(List.ThisGridView))
            End Sub)
    End Sub

    ''' <summary>Saving with required boxes empty, and the referral button before and after a patient is picked.</summary>
    <Fact>
    Public Sub ExaminationNeedsItsRequiredBoxesAndReferralNeedsAPatient()
        Register("RIP-RUJUK")
        Run(Sub()
                      Dim List = OpenList("RIP-RUJUK")
                      OnDialog(Of Rawat_Inap_Popup)(
                          Sub(f)
                              ' Each step adds one message, in order: the empty save, the referral
                              ' with no patient, then the Rujukan_Popup dialog once a patient is
                              ' picked.
                              f.btnSave.PerformClick()
                              f.btnRujukan.PerformClick()
                              Pick(Of Pasien_Select_List)(f.btnCari, "RIP-RUJUK", 3)
                              f.btnRujukan.PerformClick()
                              ' The popup stays open, and the unsaved patient is still listed
                              ' afterwards.
                              Assert.True(f.Visible)
                          End Sub)
                      List.btnPemeriksaan.PerformClick()
                      Assert.Equal({"Lengkapi data dulu", "Pilih data pasien dahulu", "dialog Rujukan_Popup"}, Messages)
                      Assert.Single(Cells(List.ThisGridView))
                  End Sub)
    End Sub

    ''' <summary>In an open Rawat_Inap_Item: picks the patient, then adds each tariff named.</summary>
    Private Shared Sub AddItems(ByVal f As Rawat_Inap_Item, ByVal Patient As String, ByVal ParamArray Tariffs() As String)
        ' With no tariff names the loop adds nothing, leaving only the patient pick.
        Pick(Of Pasien_Select_List)(f.btnCari, Patient, 3)
        For Each Name In Tariffs
            Pick(Of Tarif_Pelayanan_Select_List)(f.btnCariItemPelayanan, Name)
            f.btnTambahItem.PerformClick()
        Next
    End Sub

    ''' <summary>The patient's charged items as loaditem lists them (tariff names).</summary>
    Private Shared Function Items(ByVal Id As String) As IEnumerable(Of String)
        ' The patient's id goes in as the loader's search text, and column 1 is
        ' tarif_pelayanan_nama.
        Return Cells(LoaderTests.Load(AddressOf ThisLoadDetailItemRawatInap, Id)).Select(Function(r) r(1))
    End Function

    <Fact>
    Public Sub ChargedItemsAreAddedRemovedAndKeptBySaving()
        Register("RII-SIMPAN")
        Run(Sub()
                      Dim List = OpenList("RII-SIMPAN")
                      ' Column 0 is the hidden id of the patient's row.
                      Dim Id = Cells(List.ThisGridView)(0)(0)
                      OnDialog(Of Rawat_Inap_Item)(
                          Sub(f)
                              AddItems(f, "RII-SIMPAN", "Cabut Gigi", "Pemeriksaan Umum")
                              Assert.Equal({"Cabut Gigi", "Pemeriksaan Umum"}, Cells(f.ThisGridView).Select(Function(r) r(1)))
                              ' Deleting removes the current row, so the first item is made
                              ' current.
                              f.ThisGridView.CurrentCell = f.ThisGridView.Rows(0).Cells(1)
                              f.btnHapusItem.PerformClick()
                              Assert.Equal({"Pemeriksaan Umum"}, Cells(f.ThisGridView).Select(Function(r) r(1)))
                              f.btnSimpan.PerformClick()
                              Assert.False(f.Visible)
                          End Sub)
                      List.btnItem.PerformClick()
                      ' Deletion asks for confirmation and reports success; adding items and
                      ' Simpan raise no message.
                      Assert.Equal({"Yakin data akan dihapus?", "Data berhasil dihapus"}, Messages)
                      Assert.Equal({"Pemeriksaan Umum"}, Items(Id))
                  End Sub)
    End Sub

    ''' <summary>
    ''' Closing without Simpan deletes the patient's charged items (the server cannot tell which were
    ''' saved in an earlier opening), also after an earlier opening was saved; closing with no tariff
    ''' picked deletes nothing.
    ''' </summary>
    <Fact>
    Public Sub ClosingItemsWithoutSavingRemovesThePatientsItems()
        Register("RII-TUTUP")
        Run(Sub()
                      Dim List = OpenList("RII-TUTUP")
                      Dim Id = Cells(List.ThisGridView)(0)(0)
                      OnDialog(Of Rawat_Inap_Item)(Sub(f)
                                                       AddItems(f, "RII-TUTUP", "Pemeriksaan Umum")
                                                       f.btnSimpan.PerformClick()
                                                   End Sub)
                      List.btnItem.PerformClick()
                      ' The second opening picks the patient but adds no tariff, then closes
                      ' unsaved, and the saved item survives.
                      OnDialog(Of Rawat_Inap_Item)(Sub(f) AddItems(f, "RII-TUTUP"))
                      List.btnItem.PerformClick()
                      Assert.Equal({"Pemeriksaan Umum"}, Items(Id))
                      ' The third opening adds a tariff and closes unsaved, which removes every
                      ' item of the patient, including the one saved earlier.
                      OnDialog(Of Rawat_Inap_Item)(Sub(f) AddItems(f, "RII-TUTUP", "Cabut Gigi"))
                      List.btnItem.PerformClick()
                      Assert.Empty(Items(Id))
                      ' None of these closings shows a message.
                      Assert.Empty(Messages)
                  End Sub)
    End Sub
End Class
