<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rawat_Inap_Item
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rawat_Inap_Item))
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnCari = New System.Windows.Forms.Button()
        Me.TDESA = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TPEKERJAAN = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TNAMALENGKAP = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TNOMORINDEK = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TKAMAR = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.TKELUHAN = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnCariItemPelayanan = New System.Windows.Forms.Button()
        Me.THARGAPELAYANAN = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TPELAYANAN = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.btnTambahItem = New System.Windows.Forms.Button()
        Me.TJAM = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TTANGGALPEMERIKSAAN = New System.Windows.Forms.DateTimePicker()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ThisGridView = New System.Windows.Forms.DataGridView()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.btnHapusItem = New System.Windows.Forms.ToolStripButton()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TIDPASIEN = New System.Windows.Forms.TextBox()
        Me.btnSimpan = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.ThisGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCari
        '
        Me.btnCari.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCari.Image = CType(resources.GetObject("btnCari.Image"), System.Drawing.Image)
        Me.btnCari.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCari.Location = New System.Drawing.Point(300, 12)
        Me.btnCari.Name = "btnCari"
        Me.btnCari.Size = New System.Drawing.Size(158, 23)
        Me.btnCari.TabIndex = 41
        Me.btnCari.Text = "Cari Data Pasien"
        Me.btnCari.UseVisualStyleBackColor = True
        '
        'TDESA
        '
        Me.TDESA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TDESA.Location = New System.Drawing.Point(144, 99)
        Me.TDESA.Name = "TDESA"
        Me.TDESA.ReadOnly = True
        Me.TDESA.Size = New System.Drawing.Size(314, 23)
        Me.TDESA.TabIndex = 39
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(73, 102)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 15)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Asal Desa"
        '
        'TPEKERJAAN
        '
        Me.TPEKERJAAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TPEKERJAAN.Location = New System.Drawing.Point(144, 70)
        Me.TPEKERJAAN.Name = "TPEKERJAAN"
        Me.TPEKERJAAN.ReadOnly = True
        Me.TPEKERJAAN.Size = New System.Drawing.Size(314, 23)
        Me.TPEKERJAAN.TabIndex = 38
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(72, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(58, 15)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "Pekerjaan"
        '
        'TNAMALENGKAP
        '
        Me.TNAMALENGKAP.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNAMALENGKAP.Location = New System.Drawing.Point(144, 41)
        Me.TNAMALENGKAP.Name = "TNAMALENGKAP"
        Me.TNAMALENGKAP.ReadOnly = True
        Me.TNAMALENGKAP.Size = New System.Drawing.Size(314, 23)
        Me.TNAMALENGKAP.TabIndex = 37
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(54, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 15)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Nama Pasien"
        '
        'TNOMORINDEK
        '
        Me.TNOMORINDEK.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNOMORINDEK.Location = New System.Drawing.Point(144, 12)
        Me.TNOMORINDEK.Name = "TNOMORINDEK"
        Me.TNOMORINDEK.ReadOnly = True
        Me.TNOMORINDEK.Size = New System.Drawing.Size(149, 23)
        Me.TNOMORINDEK.TabIndex = 40
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(16, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 15)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "Nomor Indek Pasien"
        '
        'TKAMAR
        '
        Me.TKAMAR.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TKAMAR.Location = New System.Drawing.Point(144, 128)
        Me.TKAMAR.Name = "TKAMAR"
        Me.TKAMAR.ReadOnly = True
        Me.TKAMAR.Size = New System.Drawing.Size(314, 23)
        Me.TKAMAR.TabIndex = 43
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label30.Location = New System.Drawing.Point(37, 131)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(93, 15)
        Me.Label30.TabIndex = 42
        Me.Label30.Text = "Berada Di kamar"
        '
        'TKELUHAN
        '
        Me.TKELUHAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TKELUHAN.Location = New System.Drawing.Point(144, 157)
        Me.TKELUHAN.Multiline = True
        Me.TKELUHAN.Name = "TKELUHAN"
        Me.TKELUHAN.Size = New System.Drawing.Size(314, 58)
        Me.TKELUHAN.TabIndex = 51
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(43, 160)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 15)
        Me.Label12.TabIndex = 50
        Me.Label12.Text = "Keluhan Utama"
        '
        'btnCariItemPelayanan
        '
        Me.btnCariItemPelayanan.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariItemPelayanan.Image = CType(resources.GetObject("btnCariItemPelayanan.Image"), System.Drawing.Image)
        Me.btnCariItemPelayanan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariItemPelayanan.Location = New System.Drawing.Point(692, 78)
        Me.btnCariItemPelayanan.Name = "btnCariItemPelayanan"
        Me.btnCariItemPelayanan.Size = New System.Drawing.Size(100, 23)
        Me.btnCariItemPelayanan.TabIndex = 63
        Me.btnCariItemPelayanan.Text = "Cari Data"
        Me.btnCariItemPelayanan.UseVisualStyleBackColor = True
        '
        'THARGAPELAYANAN
        '
        Me.THARGAPELAYANAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.THARGAPELAYANAN.Location = New System.Drawing.Point(577, 157)
        Me.THARGAPELAYANAN.Name = "THARGAPELAYANAN"
        Me.THARGAPELAYANAN.ReadOnly = True
        Me.THARGAPELAYANAN.Size = New System.Drawing.Size(215, 23)
        Me.THARGAPELAYANAN.TabIndex = 62
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label14.Location = New System.Drawing.Point(475, 160)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(96, 15)
        Me.Label14.TabIndex = 60
        Me.Label14.Text = "Harga Pelayanan"
        '
        'TPELAYANAN
        '
        Me.TPELAYANAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TPELAYANAN.Location = New System.Drawing.Point(478, 102)
        Me.TPELAYANAN.Multiline = True
        Me.TPELAYANAN.Name = "TPELAYANAN"
        Me.TPELAYANAN.ReadOnly = True
        Me.TPELAYANAN.Size = New System.Drawing.Size(314, 49)
        Me.TPELAYANAN.TabIndex = 61
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(475, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(170, 15)
        Me.Label1.TabIndex = 59
        Me.Label1.Text = "Pelayanan yang didapat Pasien"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.PowderBlue
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(475, 41)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(4)
        Me.Label10.Size = New System.Drawing.Size(317, 25)
        Me.Label10.TabIndex = 58
        Me.Label10.Text = "Detail Pelayanan yang dilakukan"
        '
        'btnTambahItem
        '
        Me.btnTambahItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnTambahItem.Image = CType(resources.GetObject("btnTambahItem.Image"), System.Drawing.Image)
        Me.btnTambahItem.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnTambahItem.Location = New System.Drawing.Point(478, 186)
        Me.btnTambahItem.Name = "btnTambahItem"
        Me.btnTambahItem.Size = New System.Drawing.Size(314, 29)
        Me.btnTambahItem.TabIndex = 64
        Me.btnTambahItem.Text = "Tambah Ke Detail Item Pelayanan"
        Me.btnTambahItem.UseVisualStyleBackColor = True
        '
        'TJAM
        '
        Me.TJAM.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TJAM.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.TJAM.Location = New System.Drawing.Point(723, 12)
        Me.TJAM.Name = "TJAM"
        Me.TJAM.ShowUpDown = True
        Me.TJAM.Size = New System.Drawing.Size(69, 23)
        Me.TJAM.TabIndex = 83
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(689, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(28, 15)
        Me.Label6.TabIndex = 82
        Me.Label6.Text = "Jam"
        '
        'TTANGGALPEMERIKSAAN
        '
        Me.TTANGGALPEMERIKSAAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TTANGGALPEMERIKSAAN.Location = New System.Drawing.Point(540, 12)
        Me.TTANGGALPEMERIKSAAN.Name = "TTANGGALPEMERIKSAAN"
        Me.TTANGGALPEMERIKSAAN.Size = New System.Drawing.Size(141, 23)
        Me.TTANGGALPEMERIKSAAN.TabIndex = 81
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(476, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 15)
        Me.Label11.TabIndex = 80
        Me.Label11.Text = "Tanggal"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.ItemSize = New System.Drawing.Size(200, 30)
        Me.TabControl1.Location = New System.Drawing.Point(144, 221)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Padding = New System.Drawing.Point(260, 4)
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(648, 282)
        Me.TabControl1.TabIndex = 84
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ThisGridView)
        Me.TabPage1.Controls.Add(Me.ToolStrip2)
        Me.TabPage1.ImageIndex = 0
        Me.TabPage1.Location = New System.Drawing.Point(4, 34)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(1)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(1)
        Me.TabPage1.Size = New System.Drawing.Size(640, 244)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "List Detail Item Pelayanan"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'ThisGridView
        '
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.AliceBlue
        Me.ThisGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.ThisGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.ThisGridView.BackgroundColor = System.Drawing.Color.White
        Me.ThisGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ThisGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ThisGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(5)
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ThisGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.ThisGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle3.Format = "Rp #,##"
        DataGridViewCellStyle3.NullValue = Nothing
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(4)
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ThisGridView.DefaultCellStyle = DataGridViewCellStyle3
        Me.ThisGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ThisGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ThisGridView.Location = New System.Drawing.Point(1, 1)
        Me.ThisGridView.MultiSelect = False
        Me.ThisGridView.Name = "ThisGridView"
        Me.ThisGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.ThisGridView.RowHeadersWidth = 70
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ThisGridView.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.ThisGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ThisGridView.Size = New System.Drawing.Size(638, 215)
        Me.ThisGridView.TabIndex = 49
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackgroundImage = CType(resources.GetObject("ToolStrip2.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnHapusItem})
        Me.ToolStrip2.Location = New System.Drawing.Point(1, 216)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.Padding = New System.Windows.Forms.Padding(2)
        Me.ToolStrip2.Size = New System.Drawing.Size(638, 27)
        Me.ToolStrip2.TabIndex = 48
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'btnHapusItem
        '
        Me.btnHapusItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnHapusItem.Image = CType(resources.GetObject("btnHapusItem.Image"), System.Drawing.Image)
        Me.btnHapusItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnHapusItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnHapusItem.Name = "btnHapusItem"
        Me.btnHapusItem.Size = New System.Drawing.Size(145, 20)
        Me.btnHapusItem.Text = "Hapus Item Pelayanan"
        Me.btnHapusItem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "report.png")
        '
        'TIDPASIEN
        '
        Me.TIDPASIEN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TIDPASIEN.Location = New System.Drawing.Point(20, 192)
        Me.TIDPASIEN.Name = "TIDPASIEN"
        Me.TIDPASIEN.ReadOnly = True
        Me.TIDPASIEN.Size = New System.Drawing.Size(118, 23)
        Me.TIDPASIEN.TabIndex = 86
        Me.TIDPASIEN.Visible = False
        '
        'btnSimpan
        '
        Me.btnSimpan.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnSimpan.Image = CType(resources.GetObject("btnSimpan.Image"), System.Drawing.Image)
        Me.btnSimpan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSimpan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSimpan.Name = "btnSimpan"
        Me.btnSimpan.Size = New System.Drawing.Size(78, 28)
        Me.btnSimpan.Text = "Simpan "
        Me.btnSimpan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSimpan.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSimpan})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 516)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(2)
        Me.ToolStrip1.Size = New System.Drawing.Size(804, 35)
        Me.ToolStrip1.TabIndex = 85
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'Rawat_Inap_Item
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(804, 551)
        Me.Controls.Add(Me.TIDPASIEN)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.TJAM)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TTANGGALPEMERIKSAAN)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnTambahItem)
        Me.Controls.Add(Me.btnCariItemPelayanan)
        Me.Controls.Add(Me.THARGAPELAYANAN)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TPELAYANAN)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TKELUHAN)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TKAMAR)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.btnCari)
        Me.Controls.Add(Me.TDESA)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TPEKERJAAN)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TNAMALENGKAP)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TNOMORINDEK)
        Me.Controls.Add(Me.Label4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Rawat_Inap_Item"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Manajemen Penambahan Item Rawat Inap"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.ThisGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCari As System.Windows.Forms.Button
    Friend WithEvents TDESA As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TPEKERJAAN As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TNAMALENGKAP As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TNOMORINDEK As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TKAMAR As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TKELUHAN As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnCariItemPelayanan As System.Windows.Forms.Button
    Friend WithEvents THARGAPELAYANAN As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TPELAYANAN As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnTambahItem As System.Windows.Forms.Button
    Friend WithEvents TJAM As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TTANGGALPEMERIKSAAN As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Public WithEvents ThisGridView As System.Windows.Forms.DataGridView
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnHapusItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TIDPASIEN As System.Windows.Forms.TextBox
    Friend WithEvents btnSimpan As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
End Class
