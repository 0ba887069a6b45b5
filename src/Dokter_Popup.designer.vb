<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dokter_Popup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dokter_Popup))
        Me.TKODE = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.ToolStripButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.TNAMA = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.CMBJENISKELAMIN = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TTEMPATLAHIR = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TTELPON = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TALAMAT = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TJABATAN = New System.Windows.Forms.TextBox
        Me.TTANGGALLAHIR = New System.Windows.Forms.DateTimePicker
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TEMAIL = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.btnCari = New System.Windows.Forms.Button
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TKODE
        '
        Me.TKODE.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TKODE.Location = New System.Drawing.Point(101, 12)
        Me.TKODE.Name = "TKODE"
        Me.TKODE.Size = New System.Drawing.Size(314, 23)
        Me.TKODE.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(66, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 15)
        Me.Label5.TabIndex = 49
        Me.Label5.Text = "NIP"
        '
        'btnSave
        '
        Me.btnSave.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnSave.Image = CType(resources.GetObject("btnSave.Image"), System.Drawing.Image)
        Me.btnSave.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(75, 28)
        Me.btnSave.Text = "Simpan"
        Me.btnSave.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSave.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(14, 132)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(78, 15)
        Me.Label2.TabIndex = 50
        Me.Label2.Text = "Jenis Kelamin"
        '
        'TNAMA
        '
        Me.TNAMA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNAMA.Location = New System.Drawing.Point(101, 41)
        Me.TNAMA.Name = "TNAMA"
        Me.TNAMA.Size = New System.Drawing.Size(314, 23)
        Me.TNAMA.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(5, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(87, 15)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "Nama Lengkap"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSave})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 361)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(2)
        Me.ToolStrip1.Size = New System.Drawing.Size(424, 35)
        Me.ToolStrip1.TabIndex = 48
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'CMBJENISKELAMIN
        '
        Me.CMBJENISKELAMIN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.CMBJENISKELAMIN.FormattingEnabled = True
        Me.CMBJENISKELAMIN.Location = New System.Drawing.Point(101, 130)
        Me.CMBJENISKELAMIN.Name = "CMBJENISKELAMIN"
        Me.CMBJENISKELAMIN.Size = New System.Drawing.Size(314, 23)
        Me.CMBJENISKELAMIN.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(15, 162)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 15)
        Me.Label3.TabIndex = 51
        Me.Label3.Text = "Tempat Lahir"
        '
        'TTEMPATLAHIR
        '
        Me.TTEMPATLAHIR.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TTEMPATLAHIR.Location = New System.Drawing.Point(101, 159)
        Me.TTEMPATLAHIR.Name = "TTEMPATLAHIR"
        Me.TTEMPATLAHIR.Size = New System.Drawing.Size(314, 23)
        Me.TTEMPATLAHIR.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(42, 221)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 15)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "Telepon"
        '
        'TTELPON
        '
        Me.TTELPON.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TTELPON.Location = New System.Drawing.Point(100, 218)
        Me.TTELPON.Name = "TTELPON"
        Me.TTELPON.Size = New System.Drawing.Size(314, 23)
        Me.TTELPON.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(47, 280)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(45, 15)
        Me.Label6.TabIndex = 51
        Me.Label6.Text = "Alamat"
        '
        'TALAMAT
        '
        Me.TALAMAT.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TALAMAT.Location = New System.Drawing.Point(100, 277)
        Me.TALAMAT.Multiline = True
        Me.TALAMAT.Name = "TALAMAT"
        Me.TALAMAT.Size = New System.Drawing.Size(314, 69)
        Me.TALAMAT.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(45, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(47, 15)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "Jabatan"
        '
        'TJABATAN
        '
        Me.TJABATAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TJABATAN.Location = New System.Drawing.Point(101, 101)
        Me.TJABATAN.Name = "TJABATAN"
        Me.TJABATAN.ReadOnly = True
        Me.TJABATAN.Size = New System.Drawing.Size(211, 23)
        Me.TJABATAN.TabIndex = 2
        '
        'TTANGGALLAHIR
        '
        Me.TTANGGALLAHIR.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TTANGGALLAHIR.Location = New System.Drawing.Point(101, 188)
        Me.TTANGGALLAHIR.Name = "TTANGGALLAHIR"
        Me.TTANGGALLAHIR.Size = New System.Drawing.Size(200, 23)
        Me.TTANGGALLAHIR.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(13, 194)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(79, 15)
        Me.Label8.TabIndex = 51
        Me.Label8.Text = "Tanggal Lahir"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(56, 250)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(36, 15)
        Me.Label9.TabIndex = 51
        Me.Label9.Text = "Email"
        '
        'TEMAIL
        '
        Me.TEMAIL.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TEMAIL.Location = New System.Drawing.Point(100, 247)
        Me.TEMAIL.Name = "TEMAIL"
        Me.TEMAIL.Size = New System.Drawing.Size(314, 23)
        Me.TEMAIL.TabIndex = 7
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(98, 67)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(206, 15)
        Me.Label10.TabIndex = 51
        Me.Label10.Text = "(* Beserta Gelar Jika Mempunyai Gelar"
        '
        'btnCari
        '
        Me.btnCari.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCari.Image = CType(resources.GetObject("btnCari.Image"), System.Drawing.Image)
        Me.btnCari.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCari.Location = New System.Drawing.Point(318, 101)
        Me.btnCari.Name = "btnCari"
        Me.btnCari.Size = New System.Drawing.Size(97, 23)
        Me.btnCari.TabIndex = 54
        Me.btnCari.Text = "Cari Data"
        Me.btnCari.UseVisualStyleBackColor = True
        '
        'Dokter_Popup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(424, 396)
        Me.Controls.Add(Me.btnCari)
        Me.Controls.Add(Me.TTANGGALLAHIR)
        Me.Controls.Add(Me.CMBJENISKELAMIN)
        Me.Controls.Add(Me.TKODE)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TALAMAT)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TEMAIL)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TTELPON)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TTEMPATLAHIR)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TJABATAN)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TNAMA)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dokter_Popup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Manajemen Dokter dan Pegawai"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TKODE As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TNAMA As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents CMBJENISKELAMIN As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TTEMPATLAHIR As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TTELPON As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TALAMAT As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TJABATAN As System.Windows.Forms.TextBox
    Friend WithEvents TTANGGALLAHIR As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TEMAIL As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents btnCari As System.Windows.Forms.Button
End Class
