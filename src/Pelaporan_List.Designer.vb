<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pelaporan_List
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pelaporan_List))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnPreview = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel1 = New System.Windows.Forms.ToolStripLabel()
        Me.CMBBULAN = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripLabel2 = New System.Windows.Forms.ToolStripLabel()
        Me.TTAHUN = New System.Windows.Forms.ToolStripTextBox()
        Me.btnTampilkan = New System.Windows.Forms.ToolStripButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ToolStrip3 = New System.Windows.Forms.ToolStrip()
        Me.btnKunjunganBaru = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnKununganLama = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnPelayanan = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnKegiatan = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnKebutuhanObat = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnPBInonPBI = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnRujukan = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnPekerjaan = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnPoli = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.btnDiagnosaLapor = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.ThisPreview = New System.Windows.Forms.WebBrowser()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.ToolStrip3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(996, 49)
        Me.Panel1.TabIndex = 7
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(50, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(74, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Pelaporan"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(11, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnPreview, Me.ToolStripSeparator1, Me.ToolStripButton2, Me.ToolStripLabel1, Me.CMBBULAN, Me.ToolStripSeparator3, Me.ToolStripButton3, Me.ToolStripLabel2, Me.TTAHUN, Me.btnTampilkan})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 49)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(4)
        Me.ToolStrip1.Size = New System.Drawing.Size(996, 31)
        Me.ToolStrip1.TabIndex = 8
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnPreview
        '
        Me.btnPreview.Image = CType(resources.GetObject("btnPreview.Image"), System.Drawing.Image)
        Me.btnPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(96, 20)
        Me.btnPreview.Text = "Print Preview"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton2.Text = "ToolStripButton2"
        '
        'ToolStripLabel1
        '
        Me.ToolStripLabel1.Name = "ToolStripLabel1"
        Me.ToolStripLabel1.Size = New System.Drawing.Size(43, 20)
        Me.ToolStripLabel1.Text = "Bulan :"
        '
        'CMBBULAN
        '
        Me.CMBBULAN.Name = "CMBBULAN"
        Me.CMBBULAN.Size = New System.Drawing.Size(121, 23)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 23)
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 20)
        Me.ToolStripButton3.Text = "ToolStripButton3"
        '
        'ToolStripLabel2
        '
        Me.ToolStripLabel2.Name = "ToolStripLabel2"
        Me.ToolStripLabel2.Size = New System.Drawing.Size(50, 20)
        Me.ToolStripLabel2.Text = "Tahun : "
        '
        'TTAHUN
        '
        Me.TTAHUN.Name = "TTAHUN"
        Me.TTAHUN.Size = New System.Drawing.Size(100, 23)
        Me.TTAHUN.TextBox.MinimumSize = New System.Drawing.Size(100, 0)
        '
        'btnTampilkan
        '
        Me.btnTampilkan.Image = CType(resources.GetObject("btnTampilkan.Image"), System.Drawing.Image)
        Me.btnTampilkan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnTampilkan.Name = "btnTampilkan"
        Me.btnTampilkan.Size = New System.Drawing.Size(129, 20)
        Me.btnTampilkan.Text = "Tampilkan Laporan"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.ToolStrip3)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Right
        Me.Panel2.Location = New System.Drawing.Point(723, 80)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(273, 552)
        Me.Panel2.TabIndex = 9
        '
        'ToolStrip3
        '
        Me.ToolStrip3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ToolStrip3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolStrip3.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnKunjunganBaru, Me.ToolStripSeparator6, Me.btnKununganLama, Me.ToolStripSeparator2, Me.btnPelayanan, Me.ToolStripSeparator4, Me.btnKegiatan, Me.ToolStripSeparator5, Me.btnKebutuhanObat, Me.ToolStripSeparator8, Me.btnPBInonPBI, Me.ToolStripSeparator7, Me.btnRujukan, Me.ToolStripSeparator9, Me.btnPekerjaan, Me.ToolStripSeparator10, Me.btnPoli, Me.ToolStripSeparator11, Me.btnDiagnosaLapor, Me.ToolStripSeparator12})
        Me.ToolStrip3.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.ToolStrip3.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip3.Name = "ToolStrip3"
        Me.ToolStrip3.Padding = New System.Windows.Forms.Padding(15, 25, 10, 0)
        Me.ToolStrip3.Size = New System.Drawing.Size(273, 552)
        Me.ToolStrip3.TabIndex = 23
        Me.ToolStrip3.Text = "ToolStrip3"
        '
        'btnKunjunganBaru
        '
        Me.btnKunjunganBaru.Image = CType(resources.GetObject("btnKunjunganBaru.Image"), System.Drawing.Image)
        Me.btnKunjunganBaru.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKunjunganBaru.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnKunjunganBaru.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnKunjunganBaru.Name = "btnKunjunganBaru"
        Me.btnKunjunganBaru.Size = New System.Drawing.Size(247, 36)
        Me.btnKunjunganBaru.Text = "Data Kunjungan Baru"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(247, 6)
        '
        'btnKununganLama
        '
        Me.btnKununganLama.Image = CType(resources.GetObject("btnKununganLama.Image"), System.Drawing.Image)
        Me.btnKununganLama.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKununganLama.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnKununganLama.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnKununganLama.Name = "btnKununganLama"
        Me.btnKununganLama.Size = New System.Drawing.Size(247, 36)
        Me.btnKununganLama.Text = "Data Kunjungan Lama"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(247, 6)
        '
        'btnPelayanan
        '
        Me.btnPelayanan.Image = CType(resources.GetObject("btnPelayanan.Image"), System.Drawing.Image)
        Me.btnPelayanan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPelayanan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPelayanan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPelayanan.Name = "btnPelayanan"
        Me.btnPelayanan.Size = New System.Drawing.Size(247, 36)
        Me.btnPelayanan.Text = "Data Pelayanan"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(247, 6)
        '
        'btnKegiatan
        '
        Me.btnKegiatan.Image = CType(resources.GetObject("btnKegiatan.Image"), System.Drawing.Image)
        Me.btnKegiatan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKegiatan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnKegiatan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnKegiatan.Name = "btnKegiatan"
        Me.btnKegiatan.Size = New System.Drawing.Size(247, 36)
        Me.btnKegiatan.Text = "Data Kegiatan Puskesmas"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(247, 6)
        '
        'btnKebutuhanObat
        '
        Me.btnKebutuhanObat.Image = CType(resources.GetObject("btnKebutuhanObat.Image"), System.Drawing.Image)
        Me.btnKebutuhanObat.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnKebutuhanObat.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnKebutuhanObat.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnKebutuhanObat.Name = "btnKebutuhanObat"
        Me.btnKebutuhanObat.Size = New System.Drawing.Size(247, 36)
        Me.btnKebutuhanObat.Text = "Kebutuhan Obat"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(247, 6)
        '
        'btnPBInonPBI
        '
        Me.btnPBInonPBI.Image = CType(resources.GetObject("btnPBInonPBI.Image"), System.Drawing.Image)
        Me.btnPBInonPBI.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPBInonPBI.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPBInonPBI.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPBInonPBI.Name = "btnPBInonPBI"
        Me.btnPBInonPBI.Size = New System.Drawing.Size(247, 36)
        Me.btnPBInonPBI.Text = "Pelayanan PBI dan Non PBI"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(247, 6)
        '
        'btnRujukan
        '
        Me.btnRujukan.Image = CType(resources.GetObject("btnRujukan.Image"), System.Drawing.Image)
        Me.btnRujukan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnRujukan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnRujukan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnRujukan.Name = "btnRujukan"
        Me.btnRujukan.Size = New System.Drawing.Size(247, 36)
        Me.btnRujukan.Text = "Rujukan"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(247, 6)
        '
        'btnPekerjaan
        '
        Me.btnPekerjaan.Image = CType(resources.GetObject("btnPekerjaan.Image"), System.Drawing.Image)
        Me.btnPekerjaan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPekerjaan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPekerjaan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPekerjaan.Name = "btnPekerjaan"
        Me.btnPekerjaan.Size = New System.Drawing.Size(247, 36)
        Me.btnPekerjaan.Text = "Kunjungan Per Pekerjaan"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(247, 6)
        '
        'btnPoli
        '
        Me.btnPoli.Image = CType(resources.GetObject("btnPoli.Image"), System.Drawing.Image)
        Me.btnPoli.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPoli.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPoli.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPoli.Name = "btnPoli"
        Me.btnPoli.Size = New System.Drawing.Size(247, 36)
        Me.btnPoli.Text = "Kunjungan Per Poli Klinik"
        Me.btnPoli.ToolTipText = "Kunjungan Per Poli Klinik"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(247, 6)
        '
        'btnDiagnosaLapor
        '
        Me.btnDiagnosaLapor.Image = CType(resources.GetObject("btnDiagnosaLapor.Image"), System.Drawing.Image)
        Me.btnDiagnosaLapor.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDiagnosaLapor.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnDiagnosaLapor.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnDiagnosaLapor.Name = "btnDiagnosaLapor"
        Me.btnDiagnosaLapor.Size = New System.Drawing.Size(247, 36)
        Me.btnDiagnosaLapor.Text = "Per Hasil Diagnosa"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(247, 6)
        '
        'ThisPreview
        '
        Me.ThisPreview.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThisPreview.Location = New System.Drawing.Point(0, 80)
        Me.ThisPreview.MinimumSize = New System.Drawing.Size(20, 20)
        Me.ThisPreview.Name = "ThisPreview"
        Me.ThisPreview.Size = New System.Drawing.Size(723, 552)
        Me.ThisPreview.TabIndex = 40
        '
        'Pelaporan_List
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(996, 632)
        Me.Controls.Add(Me.ThisPreview)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Pelaporan_List"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "pane"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ToolStrip3.ResumeLayout(False)
        Me.ToolStrip3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ThisPreview As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStripLabel1 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents CMBBULAN As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripLabel2 As System.Windows.Forms.ToolStripLabel
    Friend WithEvents TTAHUN As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents ToolStrip3 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnKununganLama As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnPelayanan As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnKegiatan As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnKebutuhanObat As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnTampilkan As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnKunjunganBaru As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnPBInonPBI As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnRujukan As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnPekerjaan As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnPoli As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents btnDiagnosaLapor As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
End Class
