<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rawat_Inap_Popup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rawat_Inap_Popup))
        Me.TNOMORREGISTER = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnCari = New System.Windows.Forms.Button
        Me.TDESA = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TNAMALENGKAP = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TNOMORINDEK = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.TPEKERJAAN = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TTANGGALPEMERIKSAAN = New System.Windows.Forms.DateTimePicker
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TKELUHAN = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TRIWAYATSEKARANG = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TRIWAYATDULU = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TTENSI = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TNADI = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TRESPIRASI = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TSUHU = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TBERATBADAN = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TTHORAX = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TABDOMEN = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.TDIAGNOSASEMENTARA = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.TDIAGNOSAAKHIR = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.CMBKEADAAN = New System.Windows.Forms.ComboBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnSave = New System.Windows.Forms.ToolStripButton
        Me.btnRujukan = New System.Windows.Forms.ToolStripButton
        Me.Label29 = New System.Windows.Forms.Label
        Me.TDOKTER = New System.Windows.Forms.TextBox
        Me.btnCariDokter = New System.Windows.Forms.Button
        Me.TJAM = New System.Windows.Forms.DateTimePicker
        Me.Label30 = New System.Windows.Forms.Label
        Me.TKAMAR = New System.Windows.Forms.TextBox
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TNOMORREGISTER
        '
        Me.TNOMORREGISTER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNOMORREGISTER.Location = New System.Drawing.Point(135, 12)
        Me.TNOMORREGISTER.Name = "TNOMORREGISTER"
        Me.TNOMORREGISTER.ReadOnly = True
        Me.TNOMORREGISTER.Size = New System.Drawing.Size(314, 23)
        Me.TNOMORREGISTER.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(31, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 15)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Nomor Register"
        '
        'btnCari
        '
        Me.btnCari.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCari.Image = CType(resources.GetObject("btnCari.Image"), System.Drawing.Image)
        Me.btnCari.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCari.Location = New System.Drawing.Point(291, 41)
        Me.btnCari.Name = "btnCari"
        Me.btnCari.Size = New System.Drawing.Size(158, 23)
        Me.btnCari.TabIndex = 0
        Me.btnCari.Text = "Cari Data Pasien"
        Me.btnCari.UseVisualStyleBackColor = True
        '
        'TDESA
        '
        Me.TDESA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TDESA.Location = New System.Drawing.Point(135, 128)
        Me.TDESA.Name = "TDESA"
        Me.TDESA.ReadOnly = True
        Me.TDESA.Size = New System.Drawing.Size(314, 23)
        Me.TDESA.TabIndex = 30
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(64, 131)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 15)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "Asal Desa"
        '
        'TNAMALENGKAP
        '
        Me.TNAMALENGKAP.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNAMALENGKAP.Location = New System.Drawing.Point(135, 70)
        Me.TNAMALENGKAP.Name = "TNAMALENGKAP"
        Me.TNAMALENGKAP.ReadOnly = True
        Me.TNAMALENGKAP.Size = New System.Drawing.Size(314, 23)
        Me.TNAMALENGKAP.TabIndex = 29
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(45, 73)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 15)
        Me.Label3.TabIndex = 27
        Me.Label3.Text = "Nama Pasien"
        '
        'TNOMORINDEK
        '
        Me.TNOMORINDEK.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNOMORINDEK.Location = New System.Drawing.Point(135, 41)
        Me.TNOMORINDEK.Name = "TNOMORINDEK"
        Me.TNOMORINDEK.ReadOnly = True
        Me.TNOMORINDEK.Size = New System.Drawing.Size(149, 23)
        Me.TNOMORINDEK.TabIndex = 31
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(7, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 15)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Nomor Indek Pasien"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(63, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 15)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Pekerjaan"
        '
        'TPEKERJAAN
        '
        Me.TPEKERJAAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TPEKERJAAN.Location = New System.Drawing.Point(135, 99)
        Me.TPEKERJAAN.Name = "TPEKERJAAN"
        Me.TPEKERJAAN.ReadOnly = True
        Me.TPEKERJAAN.Size = New System.Drawing.Size(314, 23)
        Me.TPEKERJAAN.TabIndex = 29
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.PowderBlue
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(10, 201)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(4)
        Me.Label10.Size = New System.Drawing.Size(439, 25)
        Me.Label10.TabIndex = 33
        Me.Label10.Text = "  Keluhan Pasien"
        '
        'TTANGGALPEMERIKSAAN
        '
        Me.TTANGGALPEMERIKSAAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TTANGGALPEMERIKSAAN.Location = New System.Drawing.Point(135, 239)
        Me.TTANGGALPEMERIKSAAN.Name = "TTANGGALPEMERIKSAAN"
        Me.TTANGGALPEMERIKSAAN.Size = New System.Drawing.Size(149, 23)
        Me.TTANGGALPEMERIKSAAN.TabIndex = 1
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(71, 242)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 15)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "Tanggal"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label14.Location = New System.Drawing.Point(290, 242)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(28, 15)
        Me.Label14.TabIndex = 46
        Me.Label14.Text = "Jam"
        '
        'TKELUHAN
        '
        Me.TKELUHAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TKELUHAN.Location = New System.Drawing.Point(135, 268)
        Me.TKELUHAN.Multiline = True
        Me.TKELUHAN.Name = "TKELUHAN"
        Me.TKELUHAN.Size = New System.Drawing.Size(314, 53)
        Me.TKELUHAN.TabIndex = 3
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(34, 271)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 15)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "Keluhan Utama"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(31, 327)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(98, 53)
        Me.Label6.TabIndex = 48
        Me.Label6.Text = "Riwayat Penyakit Sekarang"
        '
        'TRIWAYATSEKARANG
        '
        Me.TRIWAYATSEKARANG.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TRIWAYATSEKARANG.Location = New System.Drawing.Point(135, 327)
        Me.TRIWAYATSEKARANG.Multiline = True
        Me.TRIWAYATSEKARANG.Name = "TRIWAYATSEKARANG"
        Me.TRIWAYATSEKARANG.Size = New System.Drawing.Size(314, 53)
        Me.TRIWAYATSEKARANG.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(39, 386)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 53)
        Me.Label7.TabIndex = 48
        Me.Label7.Text = "Riwayat Penyakit Dulu"
        '
        'TRIWAYATDULU
        '
        Me.TRIWAYATDULU.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TRIWAYATDULU.Location = New System.Drawing.Point(135, 386)
        Me.TRIWAYATDULU.Multiline = True
        Me.TRIWAYATDULU.Name = "TRIWAYATDULU"
        Me.TRIWAYATDULU.Size = New System.Drawing.Size(314, 59)
        Me.TRIWAYATDULU.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.PowderBlue
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(474, 11)
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New System.Windows.Forms.Padding(4)
        Me.Label8.Size = New System.Drawing.Size(454, 25)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "  Pemeriksaan Fisik"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(509, 45)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(35, 15)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "Tensi"
        '
        'TTENSI
        '
        Me.TTENSI.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TTENSI.Location = New System.Drawing.Point(558, 43)
        Me.TTENSI.Name = "TTENSI"
        Me.TTENSI.Size = New System.Drawing.Size(83, 23)
        Me.TTENSI.TabIndex = 6
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(512, 74)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 15)
        Me.Label13.TabIndex = 46
        Me.Label13.Text = "Nadi"
        '
        'TNADI
        '
        Me.TNADI.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNADI.Location = New System.Drawing.Point(558, 72)
        Me.TNADI.Name = "TNADI"
        Me.TNADI.Size = New System.Drawing.Size(83, 23)
        Me.TNADI.TabIndex = 47
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label15.Location = New System.Drawing.Point(491, 103)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(53, 15)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "Respirasi"
        '
        'TRESPIRASI
        '
        Me.TRESPIRASI.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TRESPIRASI.Location = New System.Drawing.Point(558, 101)
        Me.TRESPIRASI.Name = "TRESPIRASI"
        Me.TRESPIRASI.Size = New System.Drawing.Size(83, 23)
        Me.TRESPIRASI.TabIndex = 8
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label16.Location = New System.Drawing.Point(510, 132)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(34, 15)
        Me.Label16.TabIndex = 46
        Me.Label16.Text = "Suhu"
        '
        'TSUHU
        '
        Me.TSUHU.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TSUHU.Location = New System.Drawing.Point(558, 130)
        Me.TSUHU.Name = "TSUHU"
        Me.TSUHU.Size = New System.Drawing.Size(83, 23)
        Me.TSUHU.TabIndex = 9
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label17.Location = New System.Drawing.Point(474, 161)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(70, 15)
        Me.Label17.TabIndex = 46
        Me.Label17.Text = "Berat Badan"
        '
        'TBERATBADAN
        '
        Me.TBERATBADAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TBERATBADAN.Location = New System.Drawing.Point(558, 159)
        Me.TBERATBADAN.Name = "TBERATBADAN"
        Me.TBERATBADAN.Size = New System.Drawing.Size(83, 23)
        Me.TBERATBADAN.TabIndex = 10
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label18.Location = New System.Drawing.Point(737, 45)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(43, 15)
        Me.Label18.TabIndex = 46
        Me.Label18.Text = "Thorax"
        '
        'TTHORAX
        '
        Me.TTHORAX.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TTHORAX.Location = New System.Drawing.Point(794, 43)
        Me.TTHORAX.Name = "TTHORAX"
        Me.TTHORAX.Size = New System.Drawing.Size(134, 23)
        Me.TTHORAX.TabIndex = 11
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label19.Location = New System.Drawing.Point(720, 74)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(60, 15)
        Me.Label19.TabIndex = 46
        Me.Label19.Text = "Abdomen"
        '
        'TABDOMEN
        '
        Me.TABDOMEN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TABDOMEN.Location = New System.Drawing.Point(794, 72)
        Me.TABDOMEN.Name = "TABDOMEN"
        Me.TABDOMEN.Size = New System.Drawing.Size(134, 23)
        Me.TABDOMEN.TabIndex = 12
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label20.Location = New System.Drawing.Point(647, 45)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(45, 15)
        Me.Label20.TabIndex = 46
        Me.Label20.Text = "mmHg"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label21.Location = New System.Drawing.Point(647, 74)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(50, 15)
        Me.Label21.TabIndex = 46
        Me.Label21.Text = "X/menit"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label22.Location = New System.Drawing.Point(647, 103)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(50, 15)
        Me.Label22.TabIndex = 46
        Me.Label22.Text = "X/menit"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label23.Location = New System.Drawing.Point(647, 162)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(21, 15)
        Me.Label23.TabIndex = 46
        Me.Label23.Text = "Kg"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.PowderBlue
        Me.Label24.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label24.Location = New System.Drawing.Point(474, 201)
        Me.Label24.Name = "Label24"
        Me.Label24.Padding = New System.Windows.Forms.Padding(4)
        Me.Label24.Size = New System.Drawing.Size(454, 25)
        Me.Label24.TabIndex = 51
        Me.Label24.Text = "  Diagnosa Sementara dan Diagnosa Akhir"
        '
        'TDIAGNOSASEMENTARA
        '
        Me.TDIAGNOSASEMENTARA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TDIAGNOSASEMENTARA.Location = New System.Drawing.Point(558, 234)
        Me.TDIAGNOSASEMENTARA.Multiline = True
        Me.TDIAGNOSASEMENTARA.Name = "TDIAGNOSASEMENTARA"
        Me.TDIAGNOSASEMENTARA.Size = New System.Drawing.Size(370, 46)
        Me.TDIAGNOSASEMENTARA.TabIndex = 13
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label25.Location = New System.Drawing.Point(481, 237)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(63, 15)
        Me.Label25.TabIndex = 72
        Me.Label25.Text = "Sementara"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label26.Location = New System.Drawing.Point(509, 289)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(35, 15)
        Me.Label26.TabIndex = 72
        Me.Label26.Text = "Akhir"
        '
        'TDIAGNOSAAKHIR
        '
        Me.TDIAGNOSAAKHIR.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TDIAGNOSAAKHIR.Location = New System.Drawing.Point(558, 286)
        Me.TDIAGNOSAAKHIR.Multiline = True
        Me.TDIAGNOSAAKHIR.Name = "TDIAGNOSAAKHIR"
        Me.TDIAGNOSAAKHIR.Size = New System.Drawing.Size(370, 46)
        Me.TDIAGNOSAAKHIR.TabIndex = 14
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.PowderBlue
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label27.Location = New System.Drawing.Point(474, 341)
        Me.Label27.Name = "Label27"
        Me.Label27.Padding = New System.Windows.Forms.Padding(4)
        Me.Label27.Size = New System.Drawing.Size(454, 25)
        Me.Label27.TabIndex = 75
        Me.Label27.Text = "  Keadaan Penderita Keluar dan Dokter Pemeriksa"
        '
        'CMBKEADAAN
        '
        Me.CMBKEADAAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.CMBKEADAAN.FormattingEnabled = True
        Me.CMBKEADAAN.Location = New System.Drawing.Point(558, 373)
        Me.CMBKEADAAN.Name = "CMBKEADAAN"
        Me.CMBKEADAAN.Size = New System.Drawing.Size(259, 23)
        Me.CMBKEADAAN.TabIndex = 15
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label28.Location = New System.Drawing.Point(489, 376)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(55, 15)
        Me.Label28.TabIndex = 76
        Me.Label28.Text = "Keadaan "
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSave, Me.btnRujukan})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 486)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(2)
        Me.ToolStrip1.Size = New System.Drawing.Size(937, 35)
        Me.ToolStrip1.TabIndex = 78
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnSave
        '
        Me.btnSave.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(172, 28)
        Me.btnSave.Text = "Simpan Data Pemeriksaan"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'btnRujukan
        '
        Me.btnRujukan.Image = CType(resources.GetObject("btnRujukan.Image"), System.Drawing.Image)
        Me.btnRujukan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnRujukan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRujukan.Name = "btnRujukan"
        Me.btnRujukan.Size = New System.Drawing.Size(155, 28)
        Me.btnRujukan.Text = "Buatkan Kartu Rujukan"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label29.Location = New System.Drawing.Point(499, 405)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(45, 15)
        Me.Label29.TabIndex = 72
        Me.Label29.Text = "Dokter "
        '
        'TDOKTER
        '
        Me.TDOKTER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TDOKTER.Location = New System.Drawing.Point(558, 402)
        Me.TDOKTER.Multiline = True
        Me.TDOKTER.Name = "TDOKTER"
        Me.TDOKTER.ReadOnly = True
        Me.TDOKTER.Size = New System.Drawing.Size(259, 23)
        Me.TDOKTER.TabIndex = 73
        '
        'btnCariDokter
        '
        Me.btnCariDokter.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariDokter.Image = CType(resources.GetObject("btnCariDokter.Image"), System.Drawing.Image)
        Me.btnCariDokter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariDokter.Location = New System.Drawing.Point(828, 401)
        Me.btnCariDokter.Name = "btnCariDokter"
        Me.btnCariDokter.Size = New System.Drawing.Size(100, 23)
        Me.btnCariDokter.TabIndex = 16
        Me.btnCariDokter.Text = "Cari Data"
        Me.btnCariDokter.UseVisualStyleBackColor = True
        '
        'TJAM
        '
        Me.TJAM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TJAM.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.TJAM.Location = New System.Drawing.Point(324, 239)
        Me.TJAM.Name = "TJAM"
        Me.TJAM.ShowUpDown = True
        Me.TJAM.Size = New System.Drawing.Size(125, 23)
        Me.TJAM.TabIndex = 2
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label30.Location = New System.Drawing.Point(28, 160)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(93, 15)
        Me.Label30.TabIndex = 26
        Me.Label30.Text = "Berada Di kamar"
        '
        'TKAMAR
        '
        Me.TKAMAR.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TKAMAR.Location = New System.Drawing.Point(135, 157)
        Me.TKAMAR.Name = "TKAMAR"
        Me.TKAMAR.ReadOnly = True
        Me.TKAMAR.Size = New System.Drawing.Size(314, 23)
        Me.TKAMAR.TabIndex = 30
        '
        'Rawat_Inap_Popup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(937, 521)
        Me.Controls.Add(Me.TJAM)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.CMBKEADAAN)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.btnCariDokter)
        Me.Controls.Add(Me.TDOKTER)
        Me.Controls.Add(Me.TDIAGNOSAAKHIR)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.TDIAGNOSASEMENTARA)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TRIWAYATDULU)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TRIWAYATSEKARANG)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TKELUHAN)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TABDOMEN)
        Me.Controls.Add(Me.TSUHU)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TTHORAX)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TRESPIRASI)
        Me.Controls.Add(Me.TBERATBADAN)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TNADI)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TTENSI)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TTANGGALPEMERIKSAAN)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.btnCari)
        Me.Controls.Add(Me.TKAMAR)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.TDESA)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TPEKERJAAN)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TNAMALENGKAP)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TNOMORINDEK)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TNOMORREGISTER)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Rawat_Inap_Popup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Manajemen Hasil Pemeriksaan Harian Pasien Rawat Inap"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TNOMORREGISTER As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCari As System.Windows.Forms.Button
    Friend WithEvents TDESA As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TNAMALENGKAP As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TNOMORINDEK As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TPEKERJAAN As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TTANGGALPEMERIKSAAN As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TKELUHAN As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TRIWAYATSEKARANG As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TRIWAYATDULU As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TTENSI As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TNADI As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TRESPIRASI As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TSUHU As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TBERATBADAN As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TTHORAX As System.Windows.Forms.TextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TABDOMEN As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TDIAGNOSASEMENTARA As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TDIAGNOSAAKHIR As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents CMBKEADAAN As System.Windows.Forms.ComboBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TDOKTER As System.Windows.Forms.TextBox
    Friend WithEvents btnCariDokter As System.Windows.Forms.Button
    Friend WithEvents TJAM As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TKAMAR As System.Windows.Forms.TextBox
    Friend WithEvents btnRujukan As System.Windows.Forms.ToolStripButton
End Class
