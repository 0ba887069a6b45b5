''' <summary>
''' Main window that keeps one embedded screen at a time inside PanelIsi and sets which buttons work
''' from the login role. Nearly every navigation handler first clears PanelIsi, which raises
''' ControlRemoved so the previous screen is disposed. It then builds a fresh list form, turns it
''' into a child control docked to fill the panel, and shows it. A few buttons and menu items
''' instead open a form modally with ShowDialog through its default instance, leaving the embedded
''' screen in place. On load the dashboard is embedded, and the role and clinic values read from
''' Dorrezo_Login decide which buttons stay enabled. Closing this window ends the whole program.
''' </summary>
Public Class Main_Menu
    Private Sub Main_Menu_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing this form shuts down the entire program, not just this window: Application.Exit
        ' closes every open form and message loop, then End halts execution at once, so nothing
        ' after this handler runs.
        Application.Exit()
        End
    End Sub

    ''' <summary>
    ''' Shows the dashboard in the content panel, then restricts menus by the role and clinic values
    ''' held by Dorrezo_Login.
    ''' </summary>
    Private Sub App_Menu_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' Clearing first raises ControlRemoved for anything already in the panel, so
        ' PanelIsi_ControlRemoved disposes it before the dashboard is added.
        With PanelIsi
            .Controls.Clear()
        End With

        ' The same embedding steps recur in the navigation handlers below; btnDashBoard rebuilds
        ' this starting screen the same way.
        Dim frm = New Dashboard_List()
        With frm
            ' A Form has to stop being top-level before it can sit inside another control;
            ' assigning Parent while TopLevel is still True raises an ArgumentException, so this
            ' step must come before the next one.
            .TopLevel = False
            ' Setting Parent already places the form in PanelIsi.Controls, so the Dock on the next
            ' line fills the panel's client area.
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            ' After the Clear above, the form is the panel's sole child, so Dock Fill gives it the
            ' whole panel.
            PanelIsi.Controls.Add(frm)
            ' A child form is created hidden; without Show the panel would hold the form but
            ' display nothing.
            .Show()
        End With

        '==============pengaturan hak akses aplikasi
        Me.Text = "Sistem Informasi Manajemen Puskesmas"
        ' The button caption shows the raw role string that the checks below compare against.
        btnUser.Text = Dorrezo_Login.ThisHakAksesParam
        ' Both comparisons must hold. A "Petugas Poli" user with an empty clinic value fails this
        ' test and drops into the Else branch, where, not being "Loket", it keeps every button
        ' enabled. And evaluates both sides, with no short-circuit.
        If Dorrezo_Login.ThisPoliKlinikParam <> "" And Dorrezo_Login.ThisHakAksesParam = "Petugas Poli" Then
            ' For this role btn1 to btn8, btnPasienBaru, btnPasienLama and btnPembayaran are
            ' disabled, while btnRegistrasiPelayanan, btnResepPasien and btnDetailPelayanan stay
            ' enabled.
            btn1.Enabled = False
            btn2.Enabled = False
            btn3.Enabled = False
            btn4.Enabled = False
            btn5.Enabled = False
            btn6.Enabled = False
            btn7.Enabled = False
            btn8.Enabled = False
            btnPasienBaru.Enabled = False
            btnPasienLama.Enabled = False
            btnPembayaran.Enabled = False
        Else
            ' "Loket" users lose btn8, btnRegistrasiPelayanan, btnResepPasien and
            ' btnDetailPelayanan but keep btnPasienBaru, btnPasienLama and btnPembayaran, so btn8
            ' is the one button both roles lose. Any other role leaves every button's Enabled
            ' state untouched here.
            If Dorrezo_Login.ThisHakAksesParam = "Loket" Then
                btn8.Enabled = False
                btnRegistrasiPelayanan.Enabled = False
                btnResepPasien.Enabled = False
                btnDetailPelayanan.Enabled = False
            Else
            End If
        End If

    End Sub

    ''' <summary>
    ''' A screen taken out of PanelIsi is not shown again, so its resources are released.
    ''' </summary>
    Private Sub PanelIsi_ControlRemoved(sender As Object, e As System.Windows.Forms.ControlEventArgs) Handles PanelIsi.ControlRemoved
        ' Clear in the handlers removes the old screen control by control and raises this event
        ' for each one. Disposing here frees the old form's window handle, so repeated navigation
        ' does not pile up hidden forms. Any code that takes a control out of PanelIsi to reuse it
        ' would get back a disposed object.
        e.Control.Dispose()
    End Sub

    ''' <summary>
    ''' App_Menu_Load disables this button for clinic staff, but the handler itself checks no role.
    ''' </summary>
    Private Sub btnPasienBaru_Click(sender As System.Object, e As System.EventArgs) Handles btnPasienBaru.Click
        With PanelIsi
            .Controls.Clear()
        End With


        ' A new instance is built on every click, so the screen opens in its initial state rather
        ' than where the user left it.
        Dim frm = New Pasien_Baru_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' The toolstrip menu items from here on are not touched by the role checks in App_Menu_Load.
    ''' </summary>
    Private Sub DesaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DesaToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Desa_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub KecamatanToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KecamatanToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Kecamatan_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub KabupatenToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KabupatenToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Kabupaten_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Propinsi_List, like Kabupaten_List and Kecamatan_List above, opens without any data passed
    ''' in from this form.
    ''' </summary>
    Private Sub PropinsiToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PropinsiToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Propinsi_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub DokterToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DokterToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Dokter_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub JabatanToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles JabatanToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Jabatan_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' The Ruangan menu item opens Kamar_List; the handler body, not the item's name, decides which
    ''' screen appears.
    ''' </summary>
    Private Sub RuanganToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RuanganToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Kamar_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Handles binds this method to KategoriPelayananToolStripMenuItem, so the method name differs
    ''' from the item that fires it; renaming the item means updating this Handles clause as well.
    ''' </summary>
    Private Sub JenisPelayananToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KategoriPelayananToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Jenis_Pelayanan_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub PoliKlinikToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PoliKlinikToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Poli_Klinik_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub ObatToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ObatToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Obat_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub PenyakitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PenyakitToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Penyakit_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub DiagnosaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DiagnosaToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Diagnosa_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub SatuanObatToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles SatuanObatToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Satuan_Obat_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Bound through Handles to KategoriPenyakitToolStripMenuItem, not to an item matching the
    ''' method name.
    ''' </summary>
    Private Sub JenisPenyakitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KategoriPenyakitToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Jenis_Penyakit_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub DarahToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles DarahToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Darah_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub RakToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles RakToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Rak_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub Jenis_PerawatanToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles Jenis_PerawatanToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Jenis_Perawatan_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub KartuKeluargaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KartuKeluargaToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        ' Kartu_Keluarga_List and Anggota_Keluarga_List below are separate screens; switching
        ' between them disposes the one that was showing.
        Dim frm = New Kartu_Keluarga_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub


    Private Sub AnggotaKeluargaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles AnggotaKeluargaToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Anggota_Keluarga_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' For "Loket" users this button is disabled on load; for clinic staff it stays enabled.
    ''' </summary>
    Private Sub btnRegistrasiPelayanan_Click(sender As System.Object, e As System.EventArgs) Handles btnRegistrasiPelayanan.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Pelayanan_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub btnPasienLama_Click(sender As System.Object, e As System.EventArgs) Handles btnPasienLama.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Pasien_Lama_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' ShowDialog on the default instance blocks this window until the popup closes and leaves
    ''' PanelIsi untouched. A form closed after ShowDialog is hidden rather than disposed, so the
    ''' next click reopens the same instance with whatever state it kept.
    ''' </summary>
    Private Sub btnDetailPelayanan_Click(sender As System.Object, e As System.EventArgs) Handles btnDetailPelayanan.Click
        Pelayanan_Detail_Popup.ShowDialog()
    End Sub

    Private Sub btnPembayaran_Click(sender As System.Object, e As System.EventArgs) Handles btnPembayaran.Click
        ' This uses the same modal default-instance pattern as btnDetailPelayanan; btnPembayaran
        ' is disabled for clinic staff on load.
        Pelayanan_Pembayaran.ShowDialog()
    End Sub

    ''' <summary>
    ''' Disabled for "Loket" users on load; the embedded prescription screen replaces whatever
    ''' PanelIsi showed.
    ''' </summary>
    Private Sub btnResepPasien_Click(sender As System.Object, e As System.EventArgs) Handles btnResepPasien.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Resep_Pasien_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Each master-data screen below starts fresh on each click, so unsaved input on the previous
    ''' screen is lost when it is cleared and disposed.
    ''' </summary>
    Private Sub JenisKunjunganToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles JenisKunjunganToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Jenis_Kunjungan_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub HubunganKeluargaToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HubunganKeluargaToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Hubungan_Keluarga_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub GrupKamarToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles GrupKamarToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Kamar_Grup_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub KelasKamarToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KelasKamarToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        ' Visual Basic names are case-insensitive, so Kamar_Kelas_list resolves to the class
        ' whatever casing is used here.
        Dim frm = New Kamar_Kelas_list()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' btnRawatInap appears in neither role branch of App_Menu_Load, so it stays enabled for both
    ''' restricted roles.
    ''' </summary>
    Private Sub btnRawatInap_Click(sender As System.Object, e As System.EventArgs) Handles btnRawatInap.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Rawat_Inap_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub JenisPekerjaanToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles JenisPekerjaanToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Pekerjaan_Jenis_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub PekerjaanToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles PekerjaanToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Pekerjaan_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub JenisTarifToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles JenisTarifToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Tarif_Jenis_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Tarif_Pelayanan_List and Tarif_Jenis_List above both follow the clear-then-embed steps; this
    ''' form passes no data between them.
    ''' </summary>
    Private Sub TarifToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles TarifToolStripMenuItem.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Tarif_Pelayanan_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Like btnRawatInap, btnPelaporan is left enabled by both role branches.
    ''' </summary>
    Private Sub btnPelaporan_Click(sender As System.Object, e As System.EventArgs) Handles btnPelaporan.Click
        With PanelIsi
            .Controls.Clear()
        End With


        Dim frm = New Pelaporan_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub

    Private Sub KonfigurasiSistemToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles KonfigurasiSistemToolStripMenuItem.Click
        ' This opens a modal dialog through the default instance, like the popups above; the
        ' load-time role checks do not disable this menu item.
        Compani_Popup.ShowDialog()
    End Sub

    Private Sub HakAksesToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles HakAksesToolStripMenuItem.Click
        ' User_Popup opens modally and keeps its state between openings; no role check in this
        ' form guards it.
        User_Popup.ShowDialog()
    End Sub

    ''' <summary>
    ''' This returns to the starting screen by rebuilding Dashboard_List from scratch, the same
    ''' steps App_Menu_Load takes, so the dashboard's contents are recreated rather than restored.
    ''' </summary>
    Private Sub btnDashBoard_Click(sender As System.Object, e As System.EventArgs) Handles btnDashBoard.Click
        With PanelIsi
            .Controls.Clear()
        End With

        Dim frm = New Dashboard_List()
        With frm
            .TopLevel = False
            .Parent = PanelIsi
            .Dock = DockStyle.Fill
            PanelIsi.Controls.Add(frm)
            .Show()
        End With
    End Sub


End Class
