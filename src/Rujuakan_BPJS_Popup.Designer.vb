<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rujuakan_BPJS_Popup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rujuakan_BPJS_Popup))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnPreview = New System.Windows.Forms.ToolStripButton()
        Me.TNOMORRUJUKAN = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCariPoli = New System.Windows.Forms.Button()
        Me.TPOLIKLINIK = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.btnCariDiagnosa = New System.Windows.Forms.Button()
        Me.TDIAGNOSA = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TTERAPI = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.btnCariDokter = New System.Windows.Forms.Button()
        Me.TNAMADOKTER = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TNOMORBPJS = New System.Windows.Forms.TextBox()
        Me.TRUMAHSAKIT = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TNAMAPASIEN = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TUMUR = New System.Windows.Forms.TextBox()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnPreview})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 365)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(2)
        Me.ToolStrip1.Size = New System.Drawing.Size(548, 35)
        Me.ToolStrip1.TabIndex = 66
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnPreview
        '
        Me.btnPreview.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnPreview.Image = CType(resources.GetObject("btnPreview.Image"), System.Drawing.Image)
        Me.btnPreview.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.btnPreview.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.btnPreview.Name = "btnPreview"
        Me.btnPreview.Size = New System.Drawing.Size(152, 28)
        Me.btnPreview.Text = "Preview Surat Rujukan"
        Me.btnPreview.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnPreview.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        '
        'TNOMORRUJUKAN
        '
        Me.TNOMORRUJUKAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNOMORRUJUKAN.Location = New System.Drawing.Point(146, 97)
        Me.TNOMORRUJUKAN.Name = "TNOMORRUJUKAN"
        Me.TNOMORRUJUKAN.Size = New System.Drawing.Size(390, 23)
        Me.TNOMORRUJUKAN.TabIndex = 69
        Me.TNOMORRUJUKAN.Text = "No. 440 /(no)/bln /201"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(19, 100)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 15)
        Me.Label1.TabIndex = 70
        Me.Label1.Text = "Nomor Surat Rujukan"
        '
        'btnCariPoli
        '
        Me.btnCariPoli.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariPoli.Image = CType(resources.GetObject("btnCariPoli.Image"), System.Drawing.Image)
        Me.btnCariPoli.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariPoli.Location = New System.Drawing.Point(435, 155)
        Me.btnCariPoli.Name = "btnCariPoli"
        Me.btnCariPoli.Size = New System.Drawing.Size(100, 23)
        Me.btnCariPoli.TabIndex = 77
        Me.btnCariPoli.Text = "Cari Data"
        Me.btnCariPoli.UseVisualStyleBackColor = True
        '
        'TPOLIKLINIK
        '
        Me.TPOLIKLINIK.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TPOLIKLINIK.Location = New System.Drawing.Point(146, 155)
        Me.TPOLIKLINIK.Name = "TPOLIKLINIK"
        Me.TPOLIKLINIK.ReadOnly = True
        Me.TPOLIKLINIK.Size = New System.Drawing.Size(284, 23)
        Me.TPOLIKLINIK.TabIndex = 76
        Me.TPOLIKLINIK.Text = " "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(41, 158)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(99, 15)
        Me.Label11.TabIndex = 75
        Me.Label11.Text = "Poli Klinik Tujuan"
        '
        'btnCariDiagnosa
        '
        Me.btnCariDiagnosa.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariDiagnosa.Image = CType(resources.GetObject("btnCariDiagnosa.Image"), System.Drawing.Image)
        Me.btnCariDiagnosa.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariDiagnosa.Location = New System.Drawing.Point(435, 184)
        Me.btnCariDiagnosa.Name = "btnCariDiagnosa"
        Me.btnCariDiagnosa.Size = New System.Drawing.Size(100, 23)
        Me.btnCariDiagnosa.TabIndex = 80
        Me.btnCariDiagnosa.Text = "Cari Data"
        Me.btnCariDiagnosa.UseVisualStyleBackColor = True
        '
        'TDIAGNOSA
        '
        Me.TDIAGNOSA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TDIAGNOSA.Location = New System.Drawing.Point(146, 184)
        Me.TDIAGNOSA.Multiline = True
        Me.TDIAGNOSA.Name = "TDIAGNOSA"
        Me.TDIAGNOSA.ReadOnly = True
        Me.TDIAGNOSA.Size = New System.Drawing.Size(284, 49)
        Me.TDIAGNOSA.TabIndex = 79
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(47, 187)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(93, 15)
        Me.Label13.TabIndex = 78
        Me.Label13.Text = "Diagnosa Pasien"
        '
        'TTERAPI
        '
        Me.TTERAPI.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TTERAPI.Location = New System.Drawing.Point(146, 239)
        Me.TTERAPI.Multiline = True
        Me.TTERAPI.Name = "TTERAPI"
        Me.TTERAPI.Size = New System.Drawing.Size(390, 69)
        Me.TTERAPI.TabIndex = 82
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(52, 242)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 15)
        Me.Label9.TabIndex = 81
        Me.Label9.Text = "Telah diberikan"
        '
        'btnCariDokter
        '
        Me.btnCariDokter.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariDokter.Image = CType(resources.GetObject("btnCariDokter.Image"), System.Drawing.Image)
        Me.btnCariDokter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariDokter.Location = New System.Drawing.Point(436, 314)
        Me.btnCariDokter.Name = "btnCariDokter"
        Me.btnCariDokter.Size = New System.Drawing.Size(100, 23)
        Me.btnCariDokter.TabIndex = 85
        Me.btnCariDokter.Text = "Cari Data"
        Me.btnCariDokter.UseVisualStyleBackColor = True
        '
        'TNAMADOKTER
        '
        Me.TNAMADOKTER.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNAMADOKTER.Location = New System.Drawing.Point(146, 314)
        Me.TNAMADOKTER.Name = "TNAMADOKTER"
        Me.TNAMADOKTER.ReadOnly = True
        Me.TNAMADOKTER.Size = New System.Drawing.Size(284, 23)
        Me.TNAMADOKTER.TabIndex = 84
        Me.TNAMADOKTER.Text = " "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(20, 317)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(115, 15)
        Me.Label2.TabIndex = 83
        Me.Label2.Text = "Dokter Atau Petugas"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(68, 71)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(72, 15)
        Me.Label3.TabIndex = 70
        Me.Label3.Text = "Nomor BPJS"
        '
        'TNOMORBPJS
        '
        Me.TNOMORBPJS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNOMORBPJS.Location = New System.Drawing.Point(146, 68)
        Me.TNOMORBPJS.Name = "TNOMORBPJS"
        Me.TNOMORBPJS.Size = New System.Drawing.Size(390, 23)
        Me.TNOMORBPJS.TabIndex = 69
        '
        'TRUMAHSAKIT
        '
        Me.TRUMAHSAKIT.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TRUMAHSAKIT.Location = New System.Drawing.Point(146, 126)
        Me.TRUMAHSAKIT.Name = "TRUMAHSAKIT"
        Me.TRUMAHSAKIT.Size = New System.Drawing.Size(390, 23)
        Me.TRUMAHSAKIT.TabIndex = 86
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(27, 129)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(113, 15)
        Me.Label4.TabIndex = 87
        Me.Label4.Text = "Rumah Sakit Tujuan"
        '
        'TNAMAPASIEN
        '
        Me.TNAMAPASIEN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNAMAPASIEN.Location = New System.Drawing.Point(145, 12)
        Me.TNAMAPASIEN.Name = "TNAMAPASIEN"
        Me.TNAMAPASIEN.ReadOnly = True
        Me.TNAMAPASIEN.Size = New System.Drawing.Size(390, 23)
        Me.TNAMAPASIEN.TabIndex = 88
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(64, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 15)
        Me.Label5.TabIndex = 89
        Me.Label5.Text = "Nama Pasien"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(64, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(74, 15)
        Me.Label6.TabIndex = 89
        Me.Label6.Text = "Umur Pasien"
        '
        'TUMUR
        '
        Me.TUMUR.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TUMUR.Location = New System.Drawing.Point(145, 39)
        Me.TUMUR.Name = "TUMUR"
        Me.TUMUR.ReadOnly = True
        Me.TUMUR.Size = New System.Drawing.Size(390, 23)
        Me.TUMUR.TabIndex = 88
        '
        'Rujuakan_BPJS_Popup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(548, 400)
        Me.Controls.Add(Me.TUMUR)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TNAMAPASIEN)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TRUMAHSAKIT)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnCariDokter)
        Me.Controls.Add(Me.TNAMADOKTER)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TTERAPI)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnCariDiagnosa)
        Me.Controls.Add(Me.TDIAGNOSA)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btnCariPoli)
        Me.Controls.Add(Me.TPOLIKLINIK)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TNOMORBPJS)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TNOMORRUJUKAN)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Rujuakan_BPJS_Popup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cetak Surat Rujukan BPJS"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents TNOMORRUJUKAN As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCariPoli As System.Windows.Forms.Button
    Friend WithEvents TPOLIKLINIK As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents btnCariDiagnosa As System.Windows.Forms.Button
    Friend WithEvents TDIAGNOSA As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TTERAPI As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents btnCariDokter As System.Windows.Forms.Button
    Friend WithEvents TNAMADOKTER As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TNOMORBPJS As System.Windows.Forms.TextBox
    Friend WithEvents TRUMAHSAKIT As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TNAMAPASIEN As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TUMUR As System.Windows.Forms.TextBox
End Class
