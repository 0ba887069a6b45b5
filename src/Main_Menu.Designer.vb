<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main_Menu
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main_Menu))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btn1 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.DesaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KecamatanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KabupatenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PropinsiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn2 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.DokterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JabatanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn3 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.PoliKlinikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KategoriPelayananToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RuanganToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GrupKamarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KelasKamarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn4 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.ObatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PenyakitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DiagnosaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SatuanObatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KategoriPenyakitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DarahToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn5 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.RakToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Jenis_PerawatanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JenisKunjunganToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn6 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.JenisTarifToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TarifToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn7 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.KartuKeluargaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AnggotaKeluargaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HubunganKeluargaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JenisPekerjaanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PekerjaanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btnUser = New System.Windows.Forms.ToolStripDropDownButton()
        Me.GantiPassToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeluarAplikasiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.btn8 = New System.Windows.Forms.ToolStripDropDownButton()
        Me.KonfigurasiSistemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HakAksesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.MenuSamping = New System.Windows.Forms.Panel()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.btnDashBoard = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnPasienLama = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnPasienBaru = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnRegistrasiPelayanan = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDetailPelayanan = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnPembayaran = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnResepPasien = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnRawatInap = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnPelaporan = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.PanelIsi = New System.Windows.Forms.Panel()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuSamping.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btn1, Me.btn2, Me.btn3, Me.btn4, Me.btn5, Me.btn6, Me.btn7, Me.btnUser, Me.btn8})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(10)
        Me.ToolStrip1.Size = New System.Drawing.Size(1008, 74)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btn1
        '
        Me.btn1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DesaToolStripMenuItem, Me.KecamatanToolStripMenuItem, Me.KabupatenToolStripMenuItem, Me.PropinsiToolStripMenuItem})
        Me.btn1.Image = CType(resources.GetObject("btn1.Image"), System.Drawing.Image)
        Me.btn1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(89, 51)
        Me.btn1.Text = "Data Wilayah"
        Me.btn1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'DesaToolStripMenuItem
        '
        Me.DesaToolStripMenuItem.Image = CType(resources.GetObject("DesaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DesaToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DesaToolStripMenuItem.Name = "DesaToolStripMenuItem"
        Me.DesaToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.DesaToolStripMenuItem.Text = "Desa"
        '
        'KecamatanToolStripMenuItem
        '
        Me.KecamatanToolStripMenuItem.Image = CType(resources.GetObject("KecamatanToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KecamatanToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.KecamatanToolStripMenuItem.Name = "KecamatanToolStripMenuItem"
        Me.KecamatanToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.KecamatanToolStripMenuItem.Text = "Kecamatan"
        '
        'KabupatenToolStripMenuItem
        '
        Me.KabupatenToolStripMenuItem.Image = CType(resources.GetObject("KabupatenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KabupatenToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.KabupatenToolStripMenuItem.Name = "KabupatenToolStripMenuItem"
        Me.KabupatenToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.KabupatenToolStripMenuItem.Text = "Kabupaten"
        '
        'PropinsiToolStripMenuItem
        '
        Me.PropinsiToolStripMenuItem.Image = CType(resources.GetObject("PropinsiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PropinsiToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PropinsiToolStripMenuItem.Name = "PropinsiToolStripMenuItem"
        Me.PropinsiToolStripMenuItem.Size = New System.Drawing.Size(133, 22)
        Me.PropinsiToolStripMenuItem.Text = "Propinsi"
        '
        'btn2
        '
        Me.btn2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DokterToolStripMenuItem, Me.JabatanToolStripMenuItem})
        Me.btn2.Image = CType(resources.GetObject("btn2.Image"), System.Drawing.Image)
        Me.btn2.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(125, 51)
        Me.btn2.Text = "Pegawai dan Dokter"
        Me.btn2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'DokterToolStripMenuItem
        '
        Me.DokterToolStripMenuItem.Image = CType(resources.GetObject("DokterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DokterToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DokterToolStripMenuItem.Name = "DokterToolStripMenuItem"
        Me.DokterToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.DokterToolStripMenuItem.Text = "Dokter dan Pegawai"
        '
        'JabatanToolStripMenuItem
        '
        Me.JabatanToolStripMenuItem.Image = CType(resources.GetObject("JabatanToolStripMenuItem.Image"), System.Drawing.Image)
        Me.JabatanToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.JabatanToolStripMenuItem.Name = "JabatanToolStripMenuItem"
        Me.JabatanToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.JabatanToolStripMenuItem.Text = "Jabatan"
        '
        'btn3
        '
        Me.btn3.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PoliKlinikToolStripMenuItem, Me.KategoriPelayananToolStripMenuItem, Me.RuanganToolStripMenuItem, Me.GrupKamarToolStripMenuItem, Me.KelasKamarToolStripMenuItem})
        Me.btn3.Image = CType(resources.GetObject("btn3.Image"), System.Drawing.Image)
        Me.btn3.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(100, 51)
        Me.btn3.Text = "Poli dan Kamar"
        Me.btn3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'PoliKlinikToolStripMenuItem
        '
        Me.PoliKlinikToolStripMenuItem.Image = CType(resources.GetObject("PoliKlinikToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PoliKlinikToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PoliKlinikToolStripMenuItem.Name = "PoliKlinikToolStripMenuItem"
        Me.PoliKlinikToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.PoliKlinikToolStripMenuItem.Text = "Poli Klinik"
        '
        'KategoriPelayananToolStripMenuItem
        '
        Me.KategoriPelayananToolStripMenuItem.Image = CType(resources.GetObject("KategoriPelayananToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KategoriPelayananToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.KategoriPelayananToolStripMenuItem.Name = "KategoriPelayananToolStripMenuItem"
        Me.KategoriPelayananToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.KategoriPelayananToolStripMenuItem.Text = "Jenis Pelayanan"
        '
        'RuanganToolStripMenuItem
        '
        Me.RuanganToolStripMenuItem.Image = CType(resources.GetObject("RuanganToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RuanganToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RuanganToolStripMenuItem.Name = "RuanganToolStripMenuItem"
        Me.RuanganToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.RuanganToolStripMenuItem.Text = "Kamar"
        '
        'GrupKamarToolStripMenuItem
        '
        Me.GrupKamarToolStripMenuItem.Image = CType(resources.GetObject("GrupKamarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GrupKamarToolStripMenuItem.Name = "GrupKamarToolStripMenuItem"
        Me.GrupKamarToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.GrupKamarToolStripMenuItem.Text = "Grup Kamar"
        '
        'KelasKamarToolStripMenuItem
        '
        Me.KelasKamarToolStripMenuItem.Image = CType(resources.GetObject("KelasKamarToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KelasKamarToolStripMenuItem.Name = "KelasKamarToolStripMenuItem"
        Me.KelasKamarToolStripMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.KelasKamarToolStripMenuItem.Text = "Kelas Kamar"
        '
        'btn4
        '
        Me.btn4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ObatToolStripMenuItem, Me.PenyakitToolStripMenuItem, Me.DiagnosaToolStripMenuItem, Me.SatuanObatToolStripMenuItem, Me.KategoriPenyakitToolStripMenuItem, Me.DarahToolStripMenuItem})
        Me.btn4.Image = CType(resources.GetObject("btn4.Image"), System.Drawing.Image)
        Me.btn4.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(116, 51)
        Me.btn4.Text = "Obat dan Lain lain"
        Me.btn4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ObatToolStripMenuItem
        '
        Me.ObatToolStripMenuItem.Image = CType(resources.GetObject("ObatToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ObatToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ObatToolStripMenuItem.Name = "ObatToolStripMenuItem"
        Me.ObatToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.ObatToolStripMenuItem.Text = "Obat"
        '
        'PenyakitToolStripMenuItem
        '
        Me.PenyakitToolStripMenuItem.Image = CType(resources.GetObject("PenyakitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PenyakitToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.PenyakitToolStripMenuItem.Name = "PenyakitToolStripMenuItem"
        Me.PenyakitToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.PenyakitToolStripMenuItem.Text = "Penyakit"
        '
        'DiagnosaToolStripMenuItem
        '
        Me.DiagnosaToolStripMenuItem.Image = CType(resources.GetObject("DiagnosaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DiagnosaToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DiagnosaToolStripMenuItem.Name = "DiagnosaToolStripMenuItem"
        Me.DiagnosaToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.DiagnosaToolStripMenuItem.Text = "Diagnosa"
        '
        'SatuanObatToolStripMenuItem
        '
        Me.SatuanObatToolStripMenuItem.Image = CType(resources.GetObject("SatuanObatToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SatuanObatToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.SatuanObatToolStripMenuItem.Name = "SatuanObatToolStripMenuItem"
        Me.SatuanObatToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.SatuanObatToolStripMenuItem.Text = "Satuan Obat"
        '
        'KategoriPenyakitToolStripMenuItem
        '
        Me.KategoriPenyakitToolStripMenuItem.Image = CType(resources.GetObject("KategoriPenyakitToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KategoriPenyakitToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.KategoriPenyakitToolStripMenuItem.Name = "KategoriPenyakitToolStripMenuItem"
        Me.KategoriPenyakitToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.KategoriPenyakitToolStripMenuItem.Text = "Jenis Penyakit"
        '
        'DarahToolStripMenuItem
        '
        Me.DarahToolStripMenuItem.Image = CType(resources.GetObject("DarahToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DarahToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.DarahToolStripMenuItem.Name = "DarahToolStripMenuItem"
        Me.DarahToolStripMenuItem.Size = New System.Drawing.Size(147, 22)
        Me.DarahToolStripMenuItem.Text = "Darah"
        '
        'btn5
        '
        Me.btn5.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RakToolStripMenuItem, Me.Jenis_PerawatanToolStripMenuItem, Me.JenisKunjunganToolStripMenuItem})
        Me.btn5.Image = CType(resources.GetObject("btn5.Image"), System.Drawing.Image)
        Me.btn5.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(120, 51)
        Me.btn5.Text = "Rak dan Perawatan"
        Me.btn5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'RakToolStripMenuItem
        '
        Me.RakToolStripMenuItem.Image = CType(resources.GetObject("RakToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RakToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.RakToolStripMenuItem.Name = "RakToolStripMenuItem"
        Me.RakToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.RakToolStripMenuItem.Text = "Rak"
        '
        'Jenis_PerawatanToolStripMenuItem
        '
        Me.Jenis_PerawatanToolStripMenuItem.Image = CType(resources.GetObject("Jenis_PerawatanToolStripMenuItem.Image"), System.Drawing.Image)
        Me.Jenis_PerawatanToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.Jenis_PerawatanToolStripMenuItem.Name = "Jenis_PerawatanToolStripMenuItem"
        Me.Jenis_PerawatanToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.Jenis_PerawatanToolStripMenuItem.Text = "Jenis Perawatan"
        '
        'JenisKunjunganToolStripMenuItem
        '
        Me.JenisKunjunganToolStripMenuItem.Image = CType(resources.GetObject("JenisKunjunganToolStripMenuItem.Image"), System.Drawing.Image)
        Me.JenisKunjunganToolStripMenuItem.Name = "JenisKunjunganToolStripMenuItem"
        Me.JenisKunjunganToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.JenisKunjunganToolStripMenuItem.Text = "Jenis Kunjungan"
        '
        'btn6
        '
        Me.btn6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.JenisTarifToolStripMenuItem, Me.TarifToolStripMenuItem})
        Me.btn6.Image = CType(resources.GetObject("btn6.Image"), System.Drawing.Image)
        Me.btn6.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(101, 51)
        Me.btn6.Text = "Tarif Pelayanan"
        Me.btn6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'JenisTarifToolStripMenuItem
        '
        Me.JenisTarifToolStripMenuItem.Image = CType(resources.GetObject("JenisTarifToolStripMenuItem.Image"), System.Drawing.Image)
        Me.JenisTarifToolStripMenuItem.Name = "JenisTarifToolStripMenuItem"
        Me.JenisTarifToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.JenisTarifToolStripMenuItem.Text = "Jenis Tarif"
        '
        'TarifToolStripMenuItem
        '
        Me.TarifToolStripMenuItem.Image = CType(resources.GetObject("TarifToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TarifToolStripMenuItem.Name = "TarifToolStripMenuItem"
        Me.TarifToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.TarifToolStripMenuItem.Text = "Tarif Pelayanan"
        '
        'btn7
        '
        Me.btn7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KartuKeluargaToolStripMenuItem, Me.AnggotaKeluargaToolStripMenuItem, Me.HubunganKeluargaToolStripMenuItem, Me.JenisPekerjaanToolStripMenuItem, Me.PekerjaanToolStripMenuItem})
        Me.btn7.Image = CType(resources.GetObject("btn7.Image"), System.Drawing.Image)
        Me.btn7.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(174, 51)
        Me.btn7.Text = "Kartu Keluarga dan Pekerjaan"
        Me.btn7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'KartuKeluargaToolStripMenuItem
        '
        Me.KartuKeluargaToolStripMenuItem.Image = CType(resources.GetObject("KartuKeluargaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KartuKeluargaToolStripMenuItem.Name = "KartuKeluargaToolStripMenuItem"
        Me.KartuKeluargaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.KartuKeluargaToolStripMenuItem.Text = "Kartu Keluarga"
        '
        'AnggotaKeluargaToolStripMenuItem
        '
        Me.AnggotaKeluargaToolStripMenuItem.Image = CType(resources.GetObject("AnggotaKeluargaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AnggotaKeluargaToolStripMenuItem.Name = "AnggotaKeluargaToolStripMenuItem"
        Me.AnggotaKeluargaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.AnggotaKeluargaToolStripMenuItem.Text = "Anggota Keluarga"
        '
        'HubunganKeluargaToolStripMenuItem
        '
        Me.HubunganKeluargaToolStripMenuItem.Image = CType(resources.GetObject("HubunganKeluargaToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HubunganKeluargaToolStripMenuItem.Name = "HubunganKeluargaToolStripMenuItem"
        Me.HubunganKeluargaToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.HubunganKeluargaToolStripMenuItem.Text = "Hubungan Keluarga"
        '
        'JenisPekerjaanToolStripMenuItem
        '
        Me.JenisPekerjaanToolStripMenuItem.Image = CType(resources.GetObject("JenisPekerjaanToolStripMenuItem.Image"), System.Drawing.Image)
        Me.JenisPekerjaanToolStripMenuItem.Name = "JenisPekerjaanToolStripMenuItem"
        Me.JenisPekerjaanToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.JenisPekerjaanToolStripMenuItem.Text = "Jenis Pekerjaan"
        '
        'PekerjaanToolStripMenuItem
        '
        Me.PekerjaanToolStripMenuItem.Image = CType(resources.GetObject("PekerjaanToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PekerjaanToolStripMenuItem.Name = "PekerjaanToolStripMenuItem"
        Me.PekerjaanToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PekerjaanToolStripMenuItem.Text = "Pekerjaan"
        '
        'btnUser
        '
        Me.btnUser.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnUser.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GantiPassToolStripMenuItem, Me.KeluarAplikasiToolStripMenuItem})
        Me.btnUser.Image = CType(resources.GetObject("btnUser.Image"), System.Drawing.Image)
        Me.btnUser.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnUser.ImageTransparentColor = System.Drawing.Color.MediumAquamarine
        Me.btnUser.Name = "btnUser"
        Me.btnUser.Size = New System.Drawing.Size(45, 51)
        Me.btnUser.Text = "User"
        Me.btnUser.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'GantiPassToolStripMenuItem
        '
        Me.GantiPassToolStripMenuItem.Image = CType(resources.GetObject("GantiPassToolStripMenuItem.Image"), System.Drawing.Image)
        Me.GantiPassToolStripMenuItem.Name = "GantiPassToolStripMenuItem"
        Me.GantiPassToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.GantiPassToolStripMenuItem.Text = "Ganti Password"
        Me.GantiPassToolStripMenuItem.Visible = False
        '
        'KeluarAplikasiToolStripMenuItem
        '
        Me.KeluarAplikasiToolStripMenuItem.Image = CType(resources.GetObject("KeluarAplikasiToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KeluarAplikasiToolStripMenuItem.Name = "KeluarAplikasiToolStripMenuItem"
        Me.KeluarAplikasiToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.KeluarAplikasiToolStripMenuItem.Text = "Keluar Aplikasi"
        Me.KeluarAplikasiToolStripMenuItem.Visible = False
        '
        'btn8
        '
        Me.btn8.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.KonfigurasiSistemToolStripMenuItem, Me.HakAksesToolStripMenuItem})
        Me.btn8.Image = CType(resources.GetObject("btn8.Image"), System.Drawing.Image)
        Me.btn8.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btn8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(81, 51)
        Me.btn8.Text = "Pengaturan"
        Me.btn8.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'KonfigurasiSistemToolStripMenuItem
        '
        Me.KonfigurasiSistemToolStripMenuItem.Image = CType(resources.GetObject("KonfigurasiSistemToolStripMenuItem.Image"), System.Drawing.Image)
        Me.KonfigurasiSistemToolStripMenuItem.Name = "KonfigurasiSistemToolStripMenuItem"
        Me.KonfigurasiSistemToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.KonfigurasiSistemToolStripMenuItem.Text = "Konfigurasi Sistem"
        '
        'HakAksesToolStripMenuItem
        '
        Me.HakAksesToolStripMenuItem.Image = CType(resources.GetObject("HakAksesToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HakAksesToolStripMenuItem.Name = "HakAksesToolStripMenuItem"
        Me.HakAksesToolStripMenuItem.Size = New System.Drawing.Size(172, 22)
        Me.HakAksesToolStripMenuItem.Text = "Hak Akses User"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackgroundImage = CType(resources.GetObject("ToolStrip2.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 662)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Size = New System.Drawing.Size(1008, 25)
        Me.ToolStrip2.TabIndex = 1
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'MenuSamping
        '
        Me.MenuSamping.Controls.Add(Me.ToolStrip3)
        Me.MenuSamping.Dock = System.Windows.Forms.DockStyle.Left
        Me.MenuSamping.Location = New System.Drawing.Point(0, 74)
        Me.MenuSamping.Name = "MenuSamping"
        Me.MenuSamping.Size = New System.Drawing.Size(200, 588)
        Me.MenuSamping.TabIndex = 2
        '
        'ToolStrip3
        '
        Me.ToolStrip3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnDashBoard, Me.ToolStripSeparator9, Me.btnPasienLama, Me.ToolStripSeparator2, Me.btnPasienBaru, Me.ToolStripSeparator3, Me.btnRegistrasiPelayanan, Me.ToolStripSeparator4, Me.btnDetailPelayanan, Me.ToolStripSeparator5, Me.btnPembayaran, Me.ToolStripSeparator6, Me.btnResepPasien, Me.ToolStripSeparator8, Me.btnRawatInap, Me.ToolStripSeparator7, Me.btnPelaporan, Me.ToolStripSeparator1})
        Me.ToolStrip3.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip3.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Padding = New System.Windows.Forms.Padding(15, 25, 10, 0)
        Me.ToolStrip3.Size = New System.Drawing.Size(200, 588)
        Me.ToolStrip3.TabIndex = 0
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'btnDashBoard
        '
        Me.btnDashBoard.Image = CType(resources.GetObject("btnDashBoard.Image"), System.Drawing.Image)
        Me.btnDashBoard.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDashBoard.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnDashBoard.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDashBoard.Name = "btnDashBoard"
        Me.btnDashBoard.Size = New System.Drawing.Size(174, 36)
        Me.btnDashBoard.Text = "DashBoard"
        Me.btnDashBoard.ToolTipText = "DashBoard"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(174, 6)
        '
        'btnPasienLama
        '
        Me.btnPasienLama.Image = CType(resources.GetObject("btnPasienLama.Image"), System.Drawing.Image)
        Me.btnPasienLama.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPasienLama.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPasienLama.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPasienLama.Name = "btnPasienLama"
        Me.btnPasienLama.Size = New System.Drawing.Size(174, 36)
        Me.btnPasienLama.Text = "Registrasi Pasien Lama"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(174, 6)
        '
        'btnPasienBaru
        '
        Me.btnPasienBaru.Image = CType(resources.GetObject("btnPasienBaru.Image"), System.Drawing.Image)
        Me.btnPasienBaru.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPasienBaru.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPasienBaru.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPasienBaru.Name = "btnPasienBaru"
        Me.btnPasienBaru.Size = New System.Drawing.Size(174, 36)
        Me.btnPasienBaru.Text = "Registrasi Pasien"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(174, 6)
        '
        'btnRegistrasiPelayanan
        '
        Me.btnRegistrasiPelayanan.Image = CType(resources.GetObject("btnRegistrasiPelayanan.Image"), System.Drawing.Image)
        Me.btnRegistrasiPelayanan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRegistrasiPelayanan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnRegistrasiPelayanan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRegistrasiPelayanan.Name = "btnRegistrasiPelayanan"
        Me.btnRegistrasiPelayanan.Size = New System.Drawing.Size(174, 36)
        Me.btnRegistrasiPelayanan.Text = "Registrasi Pelayanan"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(174, 6)
        '
        'btnDetailPelayanan
        '
        Me.btnDetailPelayanan.Image = CType(resources.GetObject("btnDetailPelayanan.Image"), System.Drawing.Image)
        Me.btnDetailPelayanan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDetailPelayanan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnDetailPelayanan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDetailPelayanan.Name = "btnDetailPelayanan"
        Me.btnDetailPelayanan.Size = New System.Drawing.Size(174, 36)
        Me.btnDetailPelayanan.Text = "Detail Pelayanan"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(174, 6)
        '
        'btnPembayaran
        '
        Me.btnPembayaran.Image = CType(resources.GetObject("btnPembayaran.Image"), System.Drawing.Image)
        Me.btnPembayaran.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPembayaran.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPembayaran.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPembayaran.Name = "btnPembayaran"
        Me.btnPembayaran.Size = New System.Drawing.Size(174, 36)
        Me.btnPembayaran.Text = "Pembayaran/Kasir"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(174, 6)
        '
        'btnResepPasien
        '
        Me.btnResepPasien.Image = CType(resources.GetObject("btnResepPasien.Image"), System.Drawing.Image)
        Me.btnResepPasien.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnResepPasien.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnResepPasien.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnResepPasien.Name = "btnResepPasien"
        Me.btnResepPasien.Size = New System.Drawing.Size(174, 36)
        Me.btnResepPasien.Text = "Resep Pasien"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(174, 6)
        '
        'btnRawatInap
        '
        Me.btnRawatInap.Image = CType(resources.GetObject("btnRawatInap.Image"), System.Drawing.Image)
        Me.btnRawatInap.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnRawatInap.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRawatInap.Name = "btnRawatInap"
        Me.btnRawatInap.Size = New System.Drawing.Size(174, 36)
        Me.btnRawatInap.Text = "Data Pasien Rawat Inap"
        Me.btnRawatInap.Visible = False
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(174, 6)
        Me.ToolStripSeparator7.Visible = False
        '
        'btnPelaporan
        '
        Me.btnPelaporan.Image = CType(resources.GetObject("btnPelaporan.Image"), System.Drawing.Image)
        Me.btnPelaporan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPelaporan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPelaporan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPelaporan.Name = "btnPelaporan"
        Me.btnPelaporan.Size = New System.Drawing.Size(174, 36)
        Me.btnPelaporan.Text = "Pelaporan Data"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(174, 6)
        '
        'PanelIsi
        '
        Me.PanelIsi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelIsi.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelIsi.Location = New System.Drawing.Point(200, 74)
        Me.PanelIsi.Name = "PanelIsi"
        Me.PanelIsi.Size = New System.Drawing.Size(808, 588)
        Me.PanelIsi.TabIndex = 2
        '
        'Main_Menu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(1008, 687)
        Me.Controls.Add(Me.PanelIsi)
        Me.Controls.Add(Me.MenuSamping)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(1024, 726)
        Me.Name = "Main_Menu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuSamping.ResumeLayout(False)
        Me.MenuSamping.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btn1 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents DesaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KecamatanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KabupatenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PropinsiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn2 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents DokterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JabatanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn3 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents PoliKlinikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RuanganToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KategoriPelayananToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn4 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ObatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PenyakitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DiagnosaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SatuanObatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KategoriPenyakitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DarahToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn5 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents RakToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Jenis_PerawatanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn7 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents KartuKeluargaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnggotaKeluargaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnUser As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents MenuSamping As System.Windows.Forms.Panel
    Friend WithEvents PanelIsi As System.Windows.Forms.Panel
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnPasienLama As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPasienBaru As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRegistrasiPelayanan As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnDetailPelayanan As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnPembayaran As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnResepPasien As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnPelaporan As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btn8 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents KonfigurasiSistemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HakAksesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GantiPassToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KeluarAplikasiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HubunganKeluargaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JenisKunjunganToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnRawatInap As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GrupKamarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KelasKamarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btn6 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents JenisTarifToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TarifToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JenisPekerjaanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PekerjaanToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnDashBoard As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
End Class
