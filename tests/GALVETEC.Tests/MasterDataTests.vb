''' <summary>
''' The master-data jobs through Main_Menu as an administrator runs them: add and edit through
''' the lists' popups and pickers, the view-only lists, a card's members, the centre profile, the
''' users, and the popups' checks of empty fields.
''' </summary>
Public Class MasterDataTests
    ''' <summary>
    ''' RunAsAdmin sets this for every test and Open reads it; the users test replaces it with each
    ''' new login.
    ''' </summary>
    Private Menu As Main_Menu

    Public Sub New()
        ' Reset runs before each test, since xUnit builds a new instance for each.
        Reset()
    End Sub

    ''' <summary>Run, logged in as the administrator.</summary>
    Private Sub RunAsAdmin(ByVal Steps As Action)
        ' Logging in inside the same Run call as Steps means Steps always finds Menu set.
        Run(Sub()
                Menu = LoginAsAdmin()
                Steps()
            End Sub)
    End Sub

    ''' <summary>
    ''' Takes the form as Object and finds the button by name through Ctl, so one helper serves
    ''' every popup and list type.
    ''' </summary>
    Private Shared Sub Press(ByVal f As Object, ByVal Name As String)
        Ctl(f, Name).PerformClick()
    End Sub

    ''' <summary>Types Text into the form's box Name, if it has one.</summary>
    Private Shared Sub Type(ByVal f As Object, ByVal Name As String, ByVal Text As String)
        ' A form without the box is skipped, which lets AddEdit type into TKODE and TNAMA on every
        ' popup whether or not it has them.
        If Ctl(f, Name) IsNot Nothing Then Ctl(f, Name).Text = Text
    End Sub

    ''' <summary>
    ''' The clicked item's screen is first in PanelIsi; it is returned as Object, so callers reach
    ''' members such as ThisGridView late-bound.
    ''' </summary>
    Private Function Open(ByVal Item As ToolStripItem) As Object
        Item.PerformClick()
        Return Menu.PanelIsi.Controls(0)
    End Function

    ''' <summary>
    ''' Adds a row through the list's Add and popup P (Code and Name typed into TKODE and TNAMA where
    ''' it has them), then edits it through the list's Edit; returns the first Fields columns after
    ''' the id of the list's row with code Code (column 1) after each save. The id is kept.
    ''' </summary>
    Private Function AddEdit(Of P As Form)(ByVal Item As ToolStripItem, ByVal Code As String, ByVal Name As String, ByVal Add As Action(Of P), ByVal Edit As Action(Of P), Optional ByVal Fields As Integer = 99) As String()
        ' The list is opened once and used for both passes; Rows gets one row after the add and
        ' one after the edit.
        Dim List = Open(Item), Rows As New List(Of String())
        ' Add and Edit are told apart by reference; when Add is Nothing, as for the provinces, the
        ' first pass still matches Job Is Add, so the code and name are typed and no further step
        ' runs.
        For Each Job In {Add, Edit}
            ' The handler is set up before the list button at the end of the pass opens popup P.
            OnDialog(Of P)(Sub(f)
                If Job Is Add Then Type(f, "TKODE", Code) : Type(f, "TNAMA", Name)
                If Job IsNot Nothing Then Job(f)
                Press(f, "btnSave")
            End Sub)
            ' Rows.Count tells the passes apart: the first presses Add, and the second makes the
            ' saved row current with Choose by its code and then presses Edit.
            If Rows.Count = 0 Then Press(List, "btnAdd") Else Choose(List, Code) : Press(List, "btnEdit")
            ' Single fails when the code is absent from the list or appears on more than one row.
            Rows.Add(Cells(List.ThisGridView).Single(Function(r) r(1) = Code))
        Next
        ' Column 0 is the id, so an equal id shows that the edit updated the row instead of adding
        ' one.
        Assert.Equal(Rows(0)(0), Rows(1)(0))
        ' Pickers' own adds may save too; every reply is a success, the last one the edit's.
        Assert.Equal({"Data berhasil disimpan", "Data berhasil diubah"}, {Messages.First(), Messages.Last()})
        Assert.All(Messages, Sub(m) Assert.StartsWith("Data berhasil", m))
        ' Cleared so that the next AddEdit in the same test starts with no messages.
        Messages.Clear()
        ' Joins the columns after the id: with Fields 3, a row {id, "H5K1", "Serang H5", "Banten
        ' H5 Baru", ...} gives "H5K1|Serang H5|Banten H5 Baru"; the default of 99 takes every
        ' remaining column, because Take stops at the end of the row.
        Return Rows.Select(Function(r) String.Join("|", r.Skip(1).Take(Fields))).ToArray()
    End Function

    <Fact>
    Public Sub StaffDrugsDiseasesRoomsServiceKindsJobsAndTariffsAreAddedAndEdited()
        RunAsAdmin(Sub()
            ' The list shows the picked position after the name, and the birth date with an
            ' unpadded month and a padded day: New Date(1990, 3, 5) reads "1990-3-05".
            Assert.Equal({"H5NIP|dr. Hana|Perawat|Perempuan|Bogor|1990-3-05|0811|h@x|Jl. A|3", "H5NIP|dr. Hana S|Dokter Gigi|Perempuan|Bogor|1990-3-05|0811|h@x|Jl. A|2"},
                AddEdit(Of Dokter_Popup)(Menu.DokterToolStripMenuItem, "H5NIP", "dr. Hana",
                    Sub(f)
                        f.CMBJENISKELAMIN.Text = "Perempuan" : f.TTEMPATLAHIR.Text = "Bogor" : f.TTANGGALLAHIR.Value = New Date(1990, 3, 5)
                        f.TTELPON.Text = "0811" : f.TEMAIL.Text = "h@x" : f.TALAMAT.Text = "Jl. A"
                        Pick(Of Jabatan_Select_List)(f.btnCari, "Perawat")
                    End Sub,
                    Sub(f)
                        ' The edit renames and picks the position again; every other typed value
                        ' must come back unchanged from the add.
                        f.TNAMA.Text = "dr. Hana S"
                        Pick(Of Jabatan_Select_List)(f.btnCari, "Dokter Gigi")
                    End Sub))
            ' For drugs, the picked unit sits between the name and the note.
            Assert.Equal({"H5OB|Ibuprofen|Tablet|Nyeri|1", "H5OB|Ibuprofen Sirup|Botol|Nyeri|3"},
                AddEdit(Of Obat_Popup)(Menu.ObatToolStripMenuItem, "H5OB", "Ibuprofen",
                    Sub(f)
                        f.TKETERANGAN.Text = "Nyeri"
                        Pick(Of Satuan_Obat_Select_List)(f.btnCari, "Tablet")
                    End Sub,
                    Sub(f)
                        f.TNAMA.Text = "Ibuprofen Sirup"
                        Pick(Of Satuan_Obat_Select_List)(f.btnCari, "Botol")
                    End Sub))
            ' Diseases show the picked kind after the name, then the traits and the note.
            Assert.Equal({"H5PY|Campak|Menular|Ruam|Virus|1", "H5PY|Campak|Tidak Menular|Ruam merah|Virus|2"},
                AddEdit(Of Penyakit_Popup)(Menu.PenyakitToolStripMenuItem, "H5PY", "Campak",
                    Sub(f)
                        f.TCIRI.Text = "Ruam" : f.TKETERANGAN.Text = "Virus"
                        Pick(Of Jenis_Penyakit_Select_List)(f.btnCari, "Menular")
                    End Sub,
                    Sub(f)
                        f.TCIRI.Text = "Ruam merah"
                        Pick(Of Jenis_Penyakit_Select_List)(f.btnCari, "Tidak Menular")
                    End Sub))
            ' Rooms use two pickers, btnCariGrup for the group and btnCriKelas for the class; the
            ' edit picks only the class again, so the group stays Bangsal Anak.
            Assert.Equal({"H5KM|Anggrek|Bangsal Anak|Kelas II|Lt 2|2|2", "H5KM|Anggrek 2|Bangsal Anak|Kelas I|Lt 2|2|1"},
                AddEdit(Of Kamar_Popup)(Menu.RuanganToolStripMenuItem, "H5KM", "Anggrek",
                    Sub(f)
                        f.TKETERANGAN.Text = "Lt 2"
                        Pick(Of Kamar_Grup_Select_List)(f.btnCariGrup, "Bangsal Anak")
                        Pick(Of Kamar_Kelas_Select_List)(f.btnCriKelas, "Kelas II")
                    End Sub,
                    Sub(f)
                        f.TNAMA.Text = "Anggrek 2"
                        Pick(Of Kamar_Kelas_Select_List)(f.btnCriKelas, "Kelas I")
                    End Sub))
            ' Service kinds have no picker: only the code, name and note are typed.
            Assert.Equal({"H5JL|Jamkesda|Daerah", "H5JL|Jamkesda|Pemda"},
                AddEdit(Of Jenis_Pelayanan_Popup)(Menu.KategoriPelayananToolStripMenuItem, "H5JL", "Jamkesda",
                    Sub(f) f.TKETERANGAN.Text = "Daerah",
                    Sub(f) f.TKETERANGAN.Text = "Pemda"))
            ' Jobs show the picked job kind after the name; the edit renames and picks the kind
            ' again.
            Assert.Equal({"H5PK|Nelayan|Informal|Laut|2", "H5PK|Nelayan Tambak|Formal|Laut|1"},
                AddEdit(Of Pekerjaan_Popup)(Menu.PekerjaanToolStripMenuItem, "H5PK", "Nelayan",
                    Sub(f)
                        f.TKETERANGAN.Text = "Laut"
                        Pick(Of Pekerjaan_Jenis_Select_List)(f.btnCari, "Informal")
                    End Sub,
                    Sub(f)
                        f.TNAMA.Text = "Nelayan Tambak"
                        Pick(Of Pekerjaan_Jenis_Select_List)(f.btnCari, "Formal")
                    End Sub))
            ' The total is sarana + alat, also when only sarana changes.
            Assert.Equal({"H5TP|Jahit Luka|Tindakan|12000|3000|15000|Per luka|2", "H5TP|Jahit Luka|Tindakan|20000|3000|23000|Per luka|2"},
                AddEdit(Of Tarif_Pelayanan_Popup)(Menu.TarifToolStripMenuItem, "H5TP", "Jahit Luka",
                    Sub(f)
                        ' The add stores 12000 and 3000, shown with the total 15000; the edit
                        ' changes only TSARANA, so TPERALATAN keeps 3000 and the total becomes
                        ' 20000 + 3000 = 23000.
                        f.TKETERANGAN.Text = "Per luka" : f.TSARANA.Text = "12000" : f.TPERALATAN.Text = "3000"
                        Pick(Of Tarif_Jenis_Select_List)(f.btnCari, "Tindakan")
                    End Sub,
                    Sub(f) f.TSARANA.Text = "20000"))
        End Sub)
    End Sub

    <Fact>
    Public Sub RegionsAreAddedAndEditedAlsoThroughThePickersOwnAdd()
        RunAsAdmin(Sub()
            ' Provinces have no picker; Add is Nothing, so only the code and name typed by AddEdit
            ' are saved.
            Assert.Equal({"H5P1|Banten H5", "H5P1|Banten H5 Baru"},
                AddEdit(Of Propinsi_Popup)(Menu.PropinsiToolStripMenuItem, "H5P1", "Banten H5", Nothing,
                    Sub(f) f.TNAMA.Text = "Banten H5 Baru"))
            ' In an edit, the province picker's Add creates a province and lists it; with the
            ' picker closed without a pick, the regency is still updated, not created.
            Assert.Equal({"H5K1|Serang H5|Banten H5 Baru", "H5K1|Serang H5 Kota|Banten H5 Baru"},
                AddEdit(Of Kabupaten_Popup)(Menu.KabupatenToolStripMenuItem, "H5K1", "Serang H5",
                    Sub(f) Pick(Of Propinsi_Select_List)(f.btnCari, "Banten H5 Baru"),
                    Sub(f)
                        f.TNAMA.Text = "Serang H5 Kota"
                        ' Handlers are nested in the order the windows open: the province list's
                        ' handler sets up the province popup's handler before pressing the list's
                        ' Add, and btnCari below opens the list.
                        OnDialog(Of Propinsi_Select_List)(Sub(s)
                            ' With the search box empty, the grid checked below must list the new
                            ' province.
                            s.TSEARCH.Text = ""
                            OnDialog(Of Propinsi_Popup)(Sub(p)
                                p.TKODE.Text = "H5P2" : p.TNAMA.Text = "Lampung H5"
                                p.btnSave.PerformClick()
                            End Sub)
                            s.btnAdd.PerformClick()
                            ' Column 2 of the province list holds the name.
                            Assert.Contains("Lampung H5", Cells(s.ThisGridView).Select(Function(x) x(2)))
                        End Sub)
                        ' Opens the province list; its handler never presses btnSelect, so the
                        ' regency keeps the province it had.
                        f.btnCari.PerformClick()
                    End Sub, 3))
            ' The regency picker's Add, with a province picked inside it, creates a regency that
            ' is then picked for the district being edited.
            Assert.Equal({"H5C1|Ciomas H5|Serang H5 Kota", "H5C1|Ciomas H5|Pandeglang H5"},
                AddEdit(Of Kecamatan_Popup)(Menu.KecamatanToolStripMenuItem, "H5C1", "Ciomas H5",
                    Sub(f) Pick(Of Kabupaten_Select_List)(f.btnCari, "Serang H5 Kota"),
                    Sub(f)
                        ' As above, but the regency popup inside the list picks its own province
                        ' before saving, and the list then selects the new regency by name.
                        OnDialog(Of Kabupaten_Select_List)(Sub(s)
                            s.TSEARCH.Text = ""
                            OnDialog(Of Kabupaten_Popup)(Sub(p)
                                p.TKODE.Text = "H5K2" : p.TNAMA.Text = "Pandeglang H5"
                                Pick(Of Propinsi_Select_List)(p.btnCari, "Lampung H5")
                                p.btnSave.PerformClick()
                            End Sub)
                            s.btnAdd.PerformClick()
                            ' The new regency is made current before btnSelect, so it is the one
                            ' filled into the district.
                            Choose(s, "Pandeglang H5", 2)
                            s.btnSelect.PerformClick()
                        End Sub)
                        f.btnCari.PerformClick()
                    End Sub, 3))
            ' The reopened regency list, H5K rows only, with the name and province columns: the
            ' edited regency kept Banten H5 Baru, and the one added inside the picker got Lampung
            ' H5.
            Assert.Equal({"Serang H5 Kota|Banten H5 Baru", "Pandeglang H5|Lampung H5"},
                Cells(Open(Menu.KabupatenToolStripMenuItem).ThisGridView).Where(Function(x) x(1).StartsWith("H5K")).Select(Function(x) x(2) & "|" & x(3)))
            ' Villages take their district through the picker; with Fields 3 only the code, the
            ' name and the parent are compared.
            Assert.Equal({"H5D1|Sindang H5|Ciomas H5", "H5D1|Sindangsari H5|Ciomas H5"},
                AddEdit(Of Desa_Popup)(Menu.DesaToolStripMenuItem, "H5D1", "Sindang H5",
                    Sub(f) Pick(Of Kecamatan_Select_List)(f.btnCari, "Ciomas H5"),
                    Sub(f) f.TNAMA.Text = "Sindangsari H5", 3))
        End Sub)
    End Sub

    <Fact>
    Public Sub FamilyCardsAndMembersAreAddedAndEdited()
        RunAsAdmin(Sub()
            ' Captured from the popup after the index button so the expected rows below can
            ' contain it.
            Dim Index As String = Nothing
            ' Name is empty; the head's name is typed into TNAMAKEPALAKELUARGA instead, and the
            ' card number doubles as the code AddEdit looks up.
            Dim r = AddEdit(Of Kartu_Keluarga_Popup)(Menu.KartuKeluargaToolStripMenuItem, "H5KK1", "",
                Sub(f)
                    f.TNOMORKARTUKELUARGA.Text = "H5KK1" : f.TNAMAKEPALAKELUARGA.Text = "Budi H5"
                    f.TRT.Text = "01" : f.TRW.Text = "02" : f.TKODEPOS.Text = "40911"
                    ' The number is generated first and read back at once into Index.
                    f.btnBuatNomorIndek.PerformClick()
                    Index = f.TNOMORINDEK.Text
                    ' The region pickers are used from province down to village.
                    Pick(Of Propinsi_Select_List)(f.btnCariPropinsi, "Jawa Barat")
                    Pick(Of Kabupaten_Select_List)(f.btnCariKabupaten, "Bandung")
                    Pick(Of Kecamatan_Select_List)(f.btnCariKecamatan, "Soreang")
                    Pick(Of Desa_Select_List)(f.btnCariDesa, "Sukamaju")
                    ' As a patient registration's pickers leave it; the edit below still updates.
                    ThisforCRUD = "pasien baru"
                End Sub,
                Sub(f) f.TNAMAKEPALAKELUARGA.Text = "Budi H5 S")
            ' The generated index must be digits only.
            Assert.Matches("^\d+$", Index)
            ' Row layout: card number, index, head, postal code, village, RT, RW, district,
            ' regency, province, then four columns that each read back as "1".
            Dim Card = "H5KK1|" & Index & "|Budi H5|40911|Sukamaju|01|02|Soreang|Bandung|Jawa Barat|1|1|1|1"
            Assert.Equal({Card, Card.Replace("Budi H5", "Budi H5 S")}, r)
            ' The member's index number is the card's with the relation's suffix.
            r = AddEdit(Of Anggota_Keluarga_Popup)(Menu.AnggotaKeluargaToolStripMenuItem, "H5KK1", "Siti H5",
                Sub(f)
                    ' The member's card is picked by its number "H5KK1", which also sits in column
                    ' 1 of the member list, where AddEdit looks for it as the code.
                    Pick(Of Kartu_Keluarga_Select_List)(f.btnCariKK, "H5KK1", 1)
                    f.TNIK.Text = "3204H5" : f.CMBJENISKELAMIN.Text = "Perempuan"
                    f.TTEMPATLAHIR.Text = "Bandung" : f.TTANGGALLAHIR.Value = New Date(1992, 7, 9)
                    f.CMBAGAMA.Text = "Islam" : f.CMBPENDIDIKAN.Text = "SMA" : f.CMBSTATUS.Text = "Menikah"
                    f.CMBKEWARGANEGARAAN.Text = "WNI" : f.TIBU.Text = "Ani" : f.TAYAH.Text = "Ujang"
                    Pick(Of Pekerjaan_Select_List)(f.btnCariPekerjaan, "Pedagang")
                    Pick(Of Hubungan_Keluarga_Select_List)(f.btnCariHubungan, "Istri")
                    ' Another card picked elsewhere leaves its index here; the edit uses the row's.
                    ThisNomorIndek = "0"
                End Sub,
                Sub(f)
                    f.TNAMA.Text = "Siti H5 A"
                    Pick(Of Hubungan_Keluarga_Select_List)(f.btnCariHubungan, "Anak")
                End Sub)
            ' The member's index is the card's index with a relation suffix: if Index were "7",
            ' Istri gives "7.02" and, after the edit, Anak gives "7.03".
            Dim Member = "H5KK1|" & Index & ".02|3204H5|Siti H5|Perempuan|Bandung|1992-7-09|Islam|SMA|Pedagang|Menikah|Istri|WNI|Ani|Ujang|"
            ' Only the start and the end of the added row are fixed; the columns between the name
            ' fields and the closing "|3|2" are not compared.
            Assert.StartsWith(Member, r(0))
            Assert.EndsWith("|3|2", r(0))
            Assert.StartsWith(Member.Replace(".02", ".03").Replace("Siti H5", "Siti H5 A").Replace("Istri", "Anak"), r(1))
        End Sub)
    End Sub

    <Fact>
    Public Sub FamilyCardShowsItsMembers()
        ' Both cards are posted before login, so the list opened below already shows them.
        Post("kartukeluarga.php?aksi=create", "nomor", "H5KK2", "nomorindek", "h5x", "nama", "Joko H5")
        Post("kartukeluarga.php?aksi=create", "nomor", "H5KK3", "nomorindek", "h5y", "nama", "Lain H5")
        RunAsAdmin(Sub()
            Dim List = Open(Menu.KartuKeluargaToolStripMenuItem)
            ' Maps each card number to its id (columns 1 and 0); ToDictionary throws if either
            ' number is listed twice.
            Dim Id = Cells(List.ThisGridView).Where(Function(x) x(1) = "H5KK2" OrElse x(1) = "H5KK3").ToDictionary(Function(x) x(1), Function(x) x(0))
            Post("anggotakeluarga.php?aksi=create", "kartukeluargaid", Id("H5KK2"), "nomorindek", "h5x.01", "nama", "Joko H5")
            Post("anggotakeluarga.php?aksi=create", "kartukeluargaid", Id("H5KK3"), "nomorindek", "h5y.01", "nama", "Lain H5")
            ' H5KK3's member must not appear, and H5KK2's two members must come back in the order
            ' .01, .03.
            Post("anggotakeluarga.php?aksi=create", "kartukeluargaid", Id("H5KK2"), "nomorindek", "h5x.03", "nama", "Tono H5")
            Dim Members As List(Of String()) = Nothing
            ' The handler only copies the member grid, whose columns 2 and 4 hold the index and
            ' the name.
            OnDialog(Of Kartu_Keluarga_Anggota_Popup)(Sub(f) Members = Cells(f.ThisGridView))
            Choose(List, "H5KK2")
            Press(List, "btnAnggota")
            Assert.Equal({"h5x.01|Joko H5", "h5x.03|Tono H5"}, Members.Select(Function(x) x(2) & "|" & x(4)))
            ' No message may appear on the way.
            Assert.Empty(Messages)
        End Sub)
    End Sub

    <Fact>
    Public Sub ViewOnlyListsShowAndSearchTheirRows()
        RunAsAdmin(Sub()
            For Each Item In {Menu.JabatanToolStripMenuItem, Menu.PoliKlinikToolStripMenuItem, Menu.GrupKamarToolStripMenuItem,
                              Menu.KelasKamarToolStripMenuItem, Menu.SatuanObatToolStripMenuItem, Menu.KategoriPenyakitToolStripMenuItem,
                              Menu.DarahToolStripMenuItem, Menu.RakToolStripMenuItem, Menu.Jenis_PerawatanToolStripMenuItem,
                              Menu.JenisKunjunganToolStripMenuItem, Menu.HubunganKeluargaToolStripMenuItem,
                              Menu.JenisPekerjaanToolStripMenuItem, Menu.JenisTarifToolStripMenuItem, Menu.DiagnosaToolStripMenuItem}
                Dim List = Open(Item)
                ' The search term is column 2 of the second row, so each list needs at least two
                ' rows.
                Dim All = Cells(List.ThisGridView), Name = All(1)(2)
                ' Only the text of txtCari changes here; no button is pressed before the grid is
                ' read again.
                Ctl(List, "txtCari").Text = Name
                Dim Found = Cells(List.ThisGridView)
                ' The term must narrow the list without emptying it; Item.Text names the list that
                ' fails.
                Assert.True(Found.Count > 0 AndAlso Found.Count < All.Count, Item.Text)
                ' Every row found contains the term somewhere in its cells.
                Assert.All(Found, Sub(x) Assert.Contains(Name, String.Join("|", x)))
                Ctl(List, "txtCari").Text = ""
                ' Clearing the search brings back the same rows in the same order.
                Assert.Equal(All, Cells(List.ThisGridView))
            Next
            Assert.Empty(Messages)
        End Sub)
    End Sub

    ''' <summary>Reads the profile's boxes, then types and picks the values v and saves.</summary>
    Private Shared Function SaveProfile(ByVal f As Compani_Popup, ByVal v As String()) As String()
        ' Read before anything is typed, so the result is what the popup loaded when it opened.
        Dim Shown = {f.TKODE.Text, f.TNAMA.Text, f.TALAMAT.Text, f.TKODEPOS.Text, f.TPROPINSI.Text, f.TKABUPATEN.Text, f.TKECAMATAN.Text, f.TDESA.Text, f.TNAMAKEPALA.Text}
        f.TKODE.Text = v(0) : f.TNAMA.Text = v(1) : f.TALAMAT.Text = v(2) : f.TKODEPOS.Text = v(3)
        ' The region pickers run from province down to village, then the head is picked from the
        ' doctor list.
        Pick(Of Propinsi_Select_List)(f.btnCariPropinsi, v(4))
        Pick(Of Kabupaten_Select_List)(f.btnCariKabupaten, v(5))
        Pick(Of Kecamatan_Select_List)(f.btnCariKecamatan, v(6))
        Pick(Of Desa_Select_List)(f.btnCariDesa, v(7))
        Pick(Of Dokter_Select_List)(f.btnCariDokter, v(8))
        f.btnSave.PerformClick()
        ' A successful save hides the popup.
        Assert.False(f.Visible)
        Return Shown
    End Function

    <Fact>
    Public Sub CentreProfileIsSavedAndShownWhenOpenedAgain()
        RunAsAdmin(Sub()
            ' Seed is what the popup must show on its first opening, as the assertion below
            ' requires; it is saved back last.
            Dim Seed = {"PKM001", "Puskesmas Sukamaju", "Jl. Merdeka No. 1", "40911", "Jawa Barat", "Bandung", "Soreang", "Sukamaju", "dr. Budi Santoso"}
            Dim Saved = {"PKM-H5", "Puskesmas H5", "Jl. H5", "53261", "Jawa Tengah", "Cilacap", "Kedungreja", "Tambakreja", "drg. Siti Aminah"}
            Dim Seen As New List(Of String())
            ' Opened again it shows what was stored; then the seed profile is put back.
            For Each v In {Saved, Seed}
                ' Each pass registers the handler and then opens the popup: pass one shows Seed
                ' and saves Saved, pass two shows Saved and saves Seed, so Seen ends as {Seed,
                ' Saved}.
                OnDialog(Of Compani_Popup)(Sub(f) Seen.Add(SaveProfile(f, v)))
                Menu.KonfigurasiSistemToolStripMenuItem.PerformClick()
            Next
            Assert.Equal({Seed, Saved}, Seen)
            ' Both saves report an update rather than a new record.
            Assert.Equal({"Data berhasil diubah", "Data berhasil diubah"}, Messages)
        End Sub)
    End Sub

    <Fact>
    Public Sub UsersAreCreatedDeletedAndLogInWithTheirRole()
        RunAsAdmin(Sub()
            Dim Before As List(Of String()) = Nothing, After As List(Of String()) = Nothing
            ' One popup session creates three users, deletes the third and reads the grid again.
            OnDialog(Of User_Popup)(Sub(f)
                ' Taken before any save, so it holds only the users already stored.
                Before = Cells(f.ThisGridView)
                f.TUSER.Text = "h5poli" : f.TPASS.Text = "h5rahasia" : f.CMBHAK.Text = "Petugas Poli"
                ' Only the first user, a Petugas Poli, gets a clinic.
                Pick(Of Poli_Klinik_Select_List)(f.btnCariPoliKlinik, "Poli KIA")
                f.btnSave.PerformClick()
                ' The clinic box is empty again, and so is the next user's clinic.
                f.TUSER.Text = "h5loket" : f.TPASS.Text = "h5loket12" : f.CMBHAK.Text = "Loket"
                f.btnSave.PerformClick()
                f.TUSER.Text = "h5hapus" : f.TPASS.Text = "h5hapus12" : f.CMBHAK.Text = "Administrator"
                f.btnSave.PerformClick()
                ' The delete first asks for confirmation, which is the first of the two messages
                ' checked below.
                Choose(f, "h5hapus")
                f.btnHapusItem.PerformClick()
                After = Cells(f.ThisGridView)
            End Sub)
            ' The menu item opens User_Popup itself.
            Menu.HakAksesToolStripMenuItem.PerformClick()
            Assert.Contains(Before, Function(x) x(1) = "admin" AndAlso x(2) = "Administrator")
            ' Only the h5 users, columns 1 to 3: h5hapus is gone and h5loket has an empty clinic.
            Assert.Equal({"h5poli|Petugas Poli|Poli KIA", "h5loket|Loket|"}, After.Where(Function(x) x(1).StartsWith("h5")).Select(Function(x) String.Join("|", x.Skip(1).Take(3))))
            Assert.Equal({"Yakin data akan dihapus?", "Data berhasil dihapus"}, Messages)
            ' Each LoginAs returns a new menu; the Petugas Poli login sets ThisPoliKlinikParam,
            ' and the Loket login leaves it empty.
            Menu = LoginAs("h5poli", "h5rahasia")
            Assert.Equal({"Petugas Poli", "3"}, {Menu.btnUser.Text, ThisPoliKlinikParam})
            Menu = LoginAs("h5loket", "h5loket12")
            Assert.Equal({"Loket", ""}, {Menu.btnUser.Text, ThisPoliKlinikParam})
        End Sub)
    End Sub

    ''' <summary>
    ''' Opens popup P through list Item's Add, types only a code where it has a code box (and Name
    ''' where given), and saves; the popup stays open, having stored nothing.
    ''' </summary>
    Private Sub SaveIncomplete(Of P As Form)(ByVal Item As ToolStripItem, Optional ByVal Name As String = "")
        ' Only the code "H5X" and Name are typed, so every other required field stays empty;
        ' f.Visible afterwards shows that the save was refused.
        OnDialog(Of P)(Sub(f)
            Type(f, "TKODE", "H5X")
            Type(f, "TNAMA", Name)
            Press(f, "btnSave")
            Assert.True(f.Visible)
        End Sub)
        ' Pressing the list's Add opens the popup that the handler waits for.
        Press(Open(Item), "btnAdd")
    End Sub

    <Fact>
    Public Sub PopupsRefuseEmptyRequiredFieldsAndStoreNothing()
        RunAsAdmin(Sub()
            SaveIncomplete(Of Dokter_Popup)(Menu.DokterToolStripMenuItem)
            SaveIncomplete(Of Obat_Popup)(Menu.ObatToolStripMenuItem)
            SaveIncomplete(Of Penyakit_Popup)(Menu.PenyakitToolStripMenuItem)
            SaveIncomplete(Of Kamar_Popup)(Menu.RuanganToolStripMenuItem)
            SaveIncomplete(Of Jenis_Pelayanan_Popup)(Menu.KategoriPelayananToolStripMenuItem)
            SaveIncomplete(Of Pekerjaan_Popup)(Menu.PekerjaanToolStripMenuItem)
            SaveIncomplete(Of Tarif_Pelayanan_Popup)(Menu.TarifToolStripMenuItem)
            SaveIncomplete(Of Kartu_Keluarga_Popup)(Menu.KartuKeluargaToolStripMenuItem)
            SaveIncomplete(Of Propinsi_Popup)(Menu.PropinsiToolStripMenuItem)
            ' A region needs its parent picked.
            SaveIncomplete(Of Kabupaten_Popup)(Menu.KabupatenToolStripMenuItem, "H5X")
            SaveIncomplete(Of Kecamatan_Popup)(Menu.KecamatanToolStripMenuItem, "H5X")
            SaveIncomplete(Of Desa_Popup)(Menu.DesaToolStripMenuItem, "H5X")
            ' A member needs a name and a relation, and the relation an index number first.
            OnDialog(Of Anggota_Keluarga_Popup)(Sub(f)
                ' The index is cleared before the relation picker is pressed, so the picker
                ' refuses with "Nomor indek masih kosong"; the save then refuses with "Lengkapi
                ' data dahulu".
                f.TNOMORINDEK.Text = "" : f.TNAMA.Text = ""
                f.btnCariHubungan.PerformClick()
                f.btnSave.PerformClick()
            End Sub)
            Press(Open(Menu.AnggotaKeluargaToolStripMenuItem), "btnAdd")
            ' A password needs 8 characters; only a "Petugas Poli" picks a clinic.
            Dim Users As List(Of String()) = Nothing
            OnDialog(Of User_Popup)(Sub(f)
                ' Seven characters, one short of the minimum.
                f.TUSER.Text = "h5pendek" : f.TPASS.Text = "1234567" : f.CMBHAK.Text = "Administrator"
                f.btnSave.PerformClick()
                ' With the role Administrator, the clinic picker refuses.
                f.btnCariPoliKlinik.PerformClick()
                ' Read inside the popup, after the refused save.
                Users = Cells(f.ThisGridView)
            End Sub)
            Menu.HakAksesToolStripMenuItem.PerformClick()
            Assert.DoesNotContain(Users, Function(x) x(1) = "h5pendek")
            ' Shared by popups whose message names no picker; the expected list follows the order
            ' of the calls above, with each region naming its parent and the family card naming
            ' Desa.
            Dim Empty = "Kode dan Nama Tidak Boleh Kosong"
            Assert.Equal({"Jabatan, Nip dan Nama Tidak Boleh Kosong", "Satuan, Kode dan Nama Tidak Boleh Kosong",
                          "Jenis Penyakit, Kode dan Nama Tidak Boleh Kosong", Empty, Empty, "Jenis Pekerjaan, Kode dan Nama Tidak Boleh Kosong",
                          Empty, "Desa, Kode dan Nama Tidak Boleh Kosong", Empty, "Propinsi, " & Empty, "Kabupaten, " & Empty, "Kecamatan, " & Empty,
                          "Nomor indek masih kosong", "Lengkapi data dahulu",
                          "Lengkapi data dulu, dan password minimal 8 karakter", "Anda Bukan Petugas Poli"}, Messages)
        End Sub)
    End Sub
End Class
