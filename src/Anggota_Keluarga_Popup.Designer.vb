<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Anggota_Keluarga_Popup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Anggota_Keluarga_Popup))
        Me.btnCariKK = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TNIK = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TNAMA = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TTEMPATLAHIR = New System.Windows.Forms.TextBox()
        Me.CMBJENISKELAMIN = New System.Windows.Forms.ComboBox()
        Me.TTANGGALLAHIR = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TUMUR = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.btnCariPekerjaan = New System.Windows.Forms.Button()
        Me.TPEKERJAAN = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CMBAGAMA = New System.Windows.Forms.ComboBox()
        Me.CMBPENDIDIKAN = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CMBSTATUS = New System.Windows.Forms.ComboBox()
        Me.btnCariHubungan = New System.Windows.Forms.Button()
        Me.TSTATUSHUBUNGAN = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CMBKEWARGANEGARAAN = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TAYAH = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TIBU = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnSave = New System.Windows.Forms.ToolStripButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TNOMORINDEK = New System.Windows.Forms.TextBox()
        Me.TNOMORKK = New System.Windows.Forms.TextBox()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        'btnCariKK
        Me.btnCariKK.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariKK.Image = CType(resources.GetObject("btnCariKK.Image"), System.Drawing.Image)
        Me.btnCariKK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariKK.Location = New System.Drawing.Point(429, 11)
        Me.btnCariKK.Name = "btnCariKK"
        Me.btnCariKK.Size = New System.Drawing.Size(172, 23)
        Me.btnCariKK.TabIndex = 10
        Me.btnCariKK.Text = "Cari Kartu Keluarga"
        Me.btnCariKK.UseVisualStyleBackColor = True
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(8, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(125, 15)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Nomor Kartu Keluarga"
        'TNIK
        Me.TNIK.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNIK.Location = New System.Drawing.Point(147, 70)
        Me.TNIK.Name = "TNIK"
        Me.TNIK.Size = New System.Drawing.Size(456, 23)
        Me.TNIK.TabIndex = 12
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(107, 73)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 15)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "NIK"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(46, 102)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 15)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Nama Lengkap"
        'TNAMA
        Me.TNAMA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNAMA.Location = New System.Drawing.Point(147, 99)
        Me.TNAMA.Name = "TNAMA"
        Me.TNAMA.Size = New System.Drawing.Size(456, 23)
        Me.TNAMA.TabIndex = 12
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(56, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 15)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "Tempat Lahir"
        'TTEMPATLAHIR
        Me.TTEMPATLAHIR.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TTEMPATLAHIR.Location = New System.Drawing.Point(147, 128)
        Me.TTEMPATLAHIR.Name = "TTEMPATLAHIR"
        Me.TTEMPATLAHIR.Size = New System.Drawing.Size(456, 23)
        Me.TTEMPATLAHIR.TabIndex = 12
        'CMBJENISKELAMIN
        Me.CMBJENISKELAMIN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.CMBJENISKELAMIN.FormattingEnabled = True
        Me.CMBJENISKELAMIN.Location = New System.Drawing.Point(147, 186)
        Me.CMBJENISKELAMIN.Name = "CMBJENISKELAMIN"
        Me.CMBJENISKELAMIN.Size = New System.Drawing.Size(156, 23)
        Me.CMBJENISKELAMIN.TabIndex = 28
        'TTANGGALLAHIR
        Me.TTANGGALLAHIR.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TTANGGALLAHIR.Location = New System.Drawing.Point(147, 157)
        Me.TTANGGALLAHIR.Name = "TTANGGALLAHIR"
        Me.TTANGGALLAHIR.Size = New System.Drawing.Size(156, 23)
        Me.TTANGGALLAHIR.TabIndex = 27
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(54, 163)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(79, 15)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Tanggal Lahir"
        'TUMUR
        Me.TUMUR.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TUMUR.Location = New System.Drawing.Point(147, 215)
        Me.TUMUR.Name = "TUMUR"
        Me.TUMUR.Size = New System.Drawing.Size(156, 23)
        Me.TUMUR.TabIndex = 26
        'Label22
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label22.Location = New System.Drawing.Point(55, 189)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(78, 15)
        Me.Label22.TabIndex = 24
        Me.Label22.Text = "Jenis Kelamin"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(96, 218)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 15)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Umur"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(358, 160)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 15)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "Agama"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label12.Location = New System.Drawing.Point(337, 189)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(66, 15)
        Me.Label12.TabIndex = 23
        Me.Label12.Text = "Pendidikan"
        'btnCariPekerjaan
        Me.btnCariPekerjaan.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariPekerjaan.Image = CType(resources.GetObject("btnCariPekerjaan.Image"), System.Drawing.Image)
        Me.btnCariPekerjaan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariPekerjaan.Location = New System.Drawing.Point(418, 244)
        Me.btnCariPekerjaan.Name = "btnCariPekerjaan"
        Me.btnCariPekerjaan.Size = New System.Drawing.Size(181, 23)
        Me.btnCariPekerjaan.TabIndex = 33
        Me.btnCariPekerjaan.Text = "Cari Pekerjaan"
        Me.btnCariPekerjaan.UseVisualStyleBackColor = True
        'TPEKERJAAN
        Me.TPEKERJAAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TPEKERJAAN.Location = New System.Drawing.Point(147, 244)
        Me.TPEKERJAAN.Name = "TPEKERJAAN"
        Me.TPEKERJAAN.ReadOnly = True
        Me.TPEKERJAAN.Size = New System.Drawing.Size(265, 23)
        Me.TPEKERJAAN.TabIndex = 32
        'Label21
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label21.Location = New System.Drawing.Point(75, 247)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(58, 15)
        Me.Label21.TabIndex = 29
        Me.Label21.Text = "Pekerjaan"
        'CMBAGAMA
        Me.CMBAGAMA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.CMBAGAMA.FormattingEnabled = True
        Me.CMBAGAMA.Location = New System.Drawing.Point(408, 157)
        Me.CMBAGAMA.Name = "CMBAGAMA"
        Me.CMBAGAMA.Size = New System.Drawing.Size(195, 23)
        Me.CMBAGAMA.TabIndex = 35
        'CMBPENDIDIKAN
        Me.CMBPENDIDIKAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.CMBPENDIDIKAN.FormattingEnabled = True
        Me.CMBPENDIDIKAN.Location = New System.Drawing.Point(408, 186)
        Me.CMBPENDIDIKAN.Name = "CMBPENDIDIKAN"
        Me.CMBPENDIDIKAN.Size = New System.Drawing.Size(195, 23)
        Me.CMBPENDIDIKAN.TabIndex = 35
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(30, 276)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 15)
        Me.Label13.TabIndex = 23
        Me.Label13.Text = "Status Perkawinan"
        'CMBSTATUS
        Me.CMBSTATUS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.CMBSTATUS.FormattingEnabled = True
        Me.CMBSTATUS.Location = New System.Drawing.Point(147, 273)
        Me.CMBSTATUS.Name = "CMBSTATUS"
        Me.CMBSTATUS.Size = New System.Drawing.Size(265, 23)
        Me.CMBSTATUS.TabIndex = 35
        'btnCariHubungan
        Me.btnCariHubungan.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariHubungan.Image = CType(resources.GetObject("btnCariHubungan.Image"), System.Drawing.Image)
        Me.btnCariHubungan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariHubungan.Location = New System.Drawing.Point(418, 301)
        Me.btnCariHubungan.Name = "btnCariHubungan"
        Me.btnCariHubungan.Size = New System.Drawing.Size(183, 23)
        Me.btnCariHubungan.TabIndex = 38
        Me.btnCariHubungan.Text = "Cari Hubungan Keluarga"
        Me.btnCariHubungan.UseVisualStyleBackColor = True
        'TSTATUSHUBUNGAN
        Me.TSTATUSHUBUNGAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TSTATUSHUBUNGAN.Location = New System.Drawing.Point(147, 302)
        Me.TSTATUSHUBUNGAN.Name = "TSTATUSHUBUNGAN"
        Me.TSTATUSHUBUNGAN.ReadOnly = True
        Me.TSTATUSHUBUNGAN.Size = New System.Drawing.Size(265, 23)
        Me.TSTATUSHUBUNGAN.TabIndex = 37
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label14.Location = New System.Drawing.Point(34, 305)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(99, 15)
        Me.Label14.TabIndex = 36
        Me.Label14.Text = "Status Hubungan"
        'Label16
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label16.Location = New System.Drawing.Point(32, 334)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(101, 15)
        Me.Label16.TabIndex = 23
        Me.Label16.Text = "Kewarganegaraan"
        'CMBKEWARGANEGARAAN
        Me.CMBKEWARGANEGARAAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.CMBKEWARGANEGARAAN.FormattingEnabled = True
        Me.CMBKEWARGANEGARAAN.Location = New System.Drawing.Point(147, 331)
        Me.CMBKEWARGANEGARAAN.Name = "CMBKEWARGANEGARAAN"
        Me.CMBKEWARGANEGARAAN.Size = New System.Drawing.Size(265, 23)
        Me.CMBKEWARGANEGARAAN.TabIndex = 35
        'Label17
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label17.Location = New System.Drawing.Point(64, 363)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 15)
        Me.Label17.TabIndex = 11
        Me.Label17.Text = "Nama Ayah"
        'TAYAH
        Me.TAYAH.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TAYAH.Location = New System.Drawing.Point(147, 360)
        Me.TAYAH.Name = "TAYAH"
        Me.TAYAH.Size = New System.Drawing.Size(265, 23)
        Me.TAYAH.TabIndex = 12
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label18.Location = New System.Drawing.Point(74, 392)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(59, 15)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Nama Ibu"
        'TIBU
        Me.TIBU.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TIBU.Location = New System.Drawing.Point(147, 389)
        Me.TIBU.Name = "TIBU"
        Me.TIBU.Size = New System.Drawing.Size(265, 23)
        Me.TIBU.TabIndex = 12
        'ToolStrip1
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSave})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 433)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(2)
        Me.ToolStrip1.Size = New System.Drawing.Size(613, 35)
        Me.ToolStrip1.TabIndex = 70
        Me.ToolStrip1.Text = "ToolStrip1"
        'btnSave
        Me.btnSave.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 28)
        Me.btnSave.Text = "Simpan"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(53, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 15)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Nomor Indek "
        'TNOMORINDEK
        Me.TNOMORINDEK.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNOMORINDEK.Location = New System.Drawing.Point(147, 41)
        Me.TNOMORINDEK.Name = "TNOMORINDEK"
        Me.TNOMORINDEK.ReadOnly = True
        Me.TNOMORINDEK.Size = New System.Drawing.Size(276, 23)
        Me.TNOMORINDEK.TabIndex = 9
        'TNOMORKK
        Me.TNOMORKK.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNOMORKK.Location = New System.Drawing.Point(147, 12)
        Me.TNOMORKK.Name = "TNOMORKK"
        Me.TNOMORKK.ReadOnly = True
        Me.TNOMORKK.Size = New System.Drawing.Size(276, 23)
        Me.TNOMORKK.TabIndex = 71
        'Anggota_Keluarga_Popup
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(613, 468)
        Me.Controls.Add(Me.TNOMORKK)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.btnCariHubungan)
        Me.Controls.Add(Me.TSTATUSHUBUNGAN)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.CMBKEWARGANEGARAAN)
        Me.Controls.Add(Me.CMBSTATUS)
        Me.Controls.Add(Me.CMBPENDIDIKAN)
        Me.Controls.Add(Me.CMBAGAMA)
        Me.Controls.Add(Me.btnCariPekerjaan)
        Me.Controls.Add(Me.TPEKERJAAN)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.CMBJENISKELAMIN)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TTANGGALLAHIR)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TUMUR)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TIBU)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TAYAH)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TTEMPATLAHIR)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TNAMA)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TNIK)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnCariKK)
        Me.Controls.Add(Me.TNOMORINDEK)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Anggota_Keluarga_Popup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Manajemen Anggota Keluarga"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCariKK As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TNIK As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TNAMA As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TTEMPATLAHIR As System.Windows.Forms.TextBox
    Friend WithEvents CMBJENISKELAMIN As System.Windows.Forms.ComboBox
    Friend WithEvents TTANGGALLAHIR As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TUMUR As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnCariPekerjaan As System.Windows.Forms.Button
    Friend WithEvents TPEKERJAAN As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CMBAGAMA As System.Windows.Forms.ComboBox
    Friend WithEvents CMBPENDIDIKAN As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CMBSTATUS As System.Windows.Forms.ComboBox
    Friend WithEvents btnCariHubungan As System.Windows.Forms.Button
    Friend WithEvents TSTATUSHUBUNGAN As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CMBKEWARGANEGARAAN As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TAYAH As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TIBU As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TNOMORINDEK As System.Windows.Forms.TextBox
    Friend WithEvents TNOMORKK As System.Windows.Forms.TextBox
End Class
