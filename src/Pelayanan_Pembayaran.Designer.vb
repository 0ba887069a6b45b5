<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pelayanan_Pembayaran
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Pelayanan_Pembayaran))
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnSimpan = New System.Windows.Forms.ToolStripButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TIDPELAYANAN = New System.Windows.Forms.TextBox()
        Me.TTOTAL = New System.Windows.Forms.TextBox()
        Me.TDESA = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TNAMALENGKAP = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TNOMORINDEK = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TREKAMMEDIS = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnCariPelayanan = New System.Windows.Forms.Button()
        Me.TNOMORPELAYANAN = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.TKEMBALI = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TBAYAR = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ThisGridView = New System.Windows.Forms.DataGridView()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ToolStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.ThisGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSimpan})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 597)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(2)
        Me.ToolStrip1.Size = New System.Drawing.Size(929, 35)
        Me.ToolStrip1.TabIndex = 41
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnSimpan
        '
        Me.btnSimpan.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnSimpan.Image = CType(resources.GetObject("btnSimpan.Image"), System.Drawing.Image)
        Me.btnSimpan.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSimpan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSimpan.Name = "btnSimpan"
        Me.btnSimpan.Size = New System.Drawing.Size(189, 28)
        Me.btnSimpan.Text = "Simpan dan Preview Kwitansi"
        Me.btnSimpan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSimpan.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.TIDPELAYANAN)
        Me.Panel1.Controls.Add(Me.TTOTAL)
        Me.Panel1.Controls.Add(Me.TDESA)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TNAMALENGKAP)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TNOMORINDEK)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TREKAMMEDIS)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btnCariPelayanan)
        Me.Panel1.Controls.Add(Me.TNOMORPELAYANAN)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(929, 231)
        Me.Panel1.TabIndex = 52
        '
        'TIDPELAYANAN
        '
        Me.TIDPELAYANAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TIDPELAYANAN.Location = New System.Drawing.Point(493, 11)
        Me.TIDPELAYANAN.Name = "TIDPELAYANAN"
        Me.TIDPELAYANAN.ReadOnly = True
        Me.TIDPELAYANAN.Size = New System.Drawing.Size(294, 23)
        Me.TIDPELAYANAN.TabIndex = 52
        Me.TIDPELAYANAN.Visible = False
        '
        'TTOTAL
        '
        Me.TTOTAL.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TTOTAL.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TTOTAL.Location = New System.Drawing.Point(0, 184)
        Me.TTOTAL.Multiline = True
        Me.TTOTAL.Name = "TTOTAL"
        Me.TTOTAL.ReadOnly = True
        Me.TTOTAL.Size = New System.Drawing.Size(929, 47)
        Me.TTOTAL.TabIndex = 47
        Me.TTOTAL.Text = "0"
        Me.TTOTAL.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TDESA
        '
        Me.TDESA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TDESA.Location = New System.Drawing.Point(155, 126)
        Me.TDESA.Name = "TDESA"
        Me.TDESA.ReadOnly = True
        Me.TDESA.Size = New System.Drawing.Size(307, 23)
        Me.TDESA.TabIndex = 46
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(84, 129)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 15)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "Asal Desa"
        '
        'TNAMALENGKAP
        '
        Me.TNAMALENGKAP.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNAMALENGKAP.Location = New System.Drawing.Point(155, 97)
        Me.TNAMALENGKAP.Name = "TNAMALENGKAP"
        Me.TNAMALENGKAP.ReadOnly = True
        Me.TNAMALENGKAP.Size = New System.Drawing.Size(307, 23)
        Me.TNAMALENGKAP.TabIndex = 49
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(65, 100)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 15)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "Nama Pasien"
        '
        'TNOMORINDEK
        '
        Me.TNOMORINDEK.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNOMORINDEK.Location = New System.Drawing.Point(155, 68)
        Me.TNOMORINDEK.Name = "TNOMORINDEK"
        Me.TNOMORINDEK.ReadOnly = True
        Me.TNOMORINDEK.Size = New System.Drawing.Size(307, 23)
        Me.TNOMORINDEK.TabIndex = 50
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(64, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 15)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "Nomor Indek"
        '
        'TREKAMMEDIS
        '
        Me.TREKAMMEDIS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TREKAMMEDIS.Location = New System.Drawing.Point(155, 39)
        Me.TREKAMMEDIS.Name = "TREKAMMEDIS"
        Me.TREKAMMEDIS.ReadOnly = True
        Me.TREKAMMEDIS.Size = New System.Drawing.Size(307, 23)
        Me.TREKAMMEDIS.TabIndex = 48
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(22, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(119, 15)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "Nomor Rekam Medis"
        '
        'btnCariPelayanan
        '
        Me.btnCariPelayanan.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariPelayanan.Image = CType(resources.GetObject("btnCariPelayanan.Image"), System.Drawing.Image)
        Me.btnCariPelayanan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariPelayanan.Location = New System.Drawing.Point(366, 10)
        Me.btnCariPelayanan.Name = "btnCariPelayanan"
        Me.btnCariPelayanan.Size = New System.Drawing.Size(96, 23)
        Me.btnCariPelayanan.TabIndex = 40
        Me.btnCariPelayanan.Text = "Cari Data"
        Me.btnCariPelayanan.UseVisualStyleBackColor = True
        '
        'TNOMORPELAYANAN
        '
        Me.TNOMORPELAYANAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNOMORPELAYANAN.Location = New System.Drawing.Point(155, 10)
        Me.TNOMORPELAYANAN.Name = "TNOMORPELAYANAN"
        Me.TNOMORPELAYANAN.ReadOnly = True
        Me.TNOMORPELAYANAN.Size = New System.Drawing.Size(205, 23)
        Me.TNOMORPELAYANAN.TabIndex = 39
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(39, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 15)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Nomor Pelayanan"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.TKEMBALI)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.TBAYAR)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.ThisGridView)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 231)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(929, 366)
        Me.Panel2.TabIndex = 54
        '
        'TKEMBALI
        '
        Me.TKEMBALI.Dock = System.Windows.Forms.DockStyle.Top
        Me.TKEMBALI.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TKEMBALI.Location = New System.Drawing.Point(0, 328)
        Me.TKEMBALI.Multiline = True
        Me.TKEMBALI.Name = "TKEMBALI"
        Me.TKEMBALI.ReadOnly = True
        Me.TKEMBALI.Size = New System.Drawing.Size(929, 47)
        Me.TKEMBALI.TabIndex = 55
        Me.TKEMBALI.Text = "0"
        Me.TKEMBALI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(0, 303)
        Me.Label7.Name = "Label7"
        Me.Label7.Padding = New System.Windows.Forms.Padding(4)
        Me.Label7.Size = New System.Drawing.Size(929, 25)
        Me.Label7.TabIndex = 54
        Me.Label7.Text = "    KEMBALI"
        '
        'TBAYAR
        '
        Me.TBAYAR.Dock = System.Windows.Forms.DockStyle.Top
        Me.TBAYAR.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TBAYAR.Location = New System.Drawing.Point(0, 256)
        Me.TBAYAR.Multiline = True
        Me.TBAYAR.Name = "TBAYAR"
        Me.TBAYAR.Size = New System.Drawing.Size(929, 47)
        Me.TBAYAR.TabIndex = 53
        Me.TBAYAR.Text = "0"
        Me.TBAYAR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightCyan
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(0, 231)
        Me.Label6.Name = "Label6"
        Me.Label6.Padding = New System.Windows.Forms.Padding(4)
        Me.Label6.Size = New System.Drawing.Size(929, 25)
        Me.Label6.TabIndex = 52
        Me.Label6.Text = "    BAYAR"
        '
        'ThisGridView
        '
        DataGridViewCellStyle10.BackColor = System.Drawing.Color.AliceBlue
        Me.ThisGridView.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle10
        Me.ThisGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.ThisGridView.BackgroundColor = System.Drawing.Color.White
        Me.ThisGridView.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ThisGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.ThisGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.Padding = New System.Windows.Forms.Padding(5)
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ThisGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle8
        Me.ThisGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle9.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        DataGridViewCellStyle9.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle9.Format = "Rp #,##"
        DataGridViewCellStyle9.NullValue = Nothing
        DataGridViewCellStyle9.Padding = New System.Windows.Forms.Padding(4)
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle9.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle9.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ThisGridView.DefaultCellStyle = DataGridViewCellStyle9
        Me.ThisGridView.Dock = System.Windows.Forms.DockStyle.Top
        Me.ThisGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ThisGridView.Location = New System.Drawing.Point(0, 25)
        Me.ThisGridView.MultiSelect = False
        Me.ThisGridView.Name = "ThisGridView"
        Me.ThisGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.ThisGridView.RowHeadersWidth = 70
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ThisGridView.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.ThisGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ThisGridView.Size = New System.Drawing.Size(929, 206)
        Me.ThisGridView.TabIndex = 51
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.PowderBlue
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(0, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Padding = New System.Windows.Forms.Padding(4)
        Me.Label10.Size = New System.Drawing.Size(929, 25)
        Me.Label10.TabIndex = 42
        Me.Label10.Text = "    Detail Pelayanan "
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.MistyRose
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(0, 159)
        Me.Label8.Name = "Label8"
        Me.Label8.Padding = New System.Windows.Forms.Padding(4)
        Me.Label8.Size = New System.Drawing.Size(929, 25)
        Me.Label8.TabIndex = 55
        Me.Label8.Text = "    TOTAL HARGA ITEM PELAYANAN"
        '
        'Pelayanan_Pembayaran
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(929, 632)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "Pelayanan_Pembayaran"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Manajemen Pembayaran"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.ThisGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnSimpan As System.Windows.Forms.ToolStripButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TTOTAL As System.Windows.Forms.TextBox
    Friend WithEvents TDESA As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TNAMALENGKAP As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TNOMORINDEK As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TREKAMMEDIS As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnCariPelayanan As System.Windows.Forms.Button
    Friend WithEvents TNOMORPELAYANAN As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TIDPELAYANAN As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TBAYAR As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents ThisGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TKEMBALI As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
End Class
