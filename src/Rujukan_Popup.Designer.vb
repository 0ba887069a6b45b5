<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Rujukan_Popup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Rujukan_Popup))
        Me.btnPreview = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.TNOMORRUJUKAN = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCariDiagnosa = New System.Windows.Forms.Button()
        Me.TDIAGNOSA = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnCariPoli = New System.Windows.Forms.Button()
        Me.TPOLIKLINIK = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TTERAPI = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TRUMAHSAKIT = New System.Windows.Forms.TextBox()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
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
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnPreview})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 219)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(2)
        Me.ToolStrip1.Size = New System.Drawing.Size(533, 35)
        Me.ToolStrip1.TabIndex = 65
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'TNOMORRUJUKAN
        '
        Me.TNOMORRUJUKAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNOMORRUJUKAN.Location = New System.Drawing.Point(134, 12)
        Me.TNOMORRUJUKAN.Name = "TNOMORRUJUKAN"
        Me.TNOMORRUJUKAN.Size = New System.Drawing.Size(390, 23)
        Me.TNOMORRUJUKAN.TabIndex = 67
        Me.TNOMORRUJUKAN.Text = "No. 440 /(no)/bln /201"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(7, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(121, 15)
        Me.Label1.TabIndex = 68
        Me.Label1.Text = "Nomor Surat Rujukan"
        '
        'btnCariDiagnosa
        '
        Me.btnCariDiagnosa.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariDiagnosa.Image = CType(resources.GetObject("btnCariDiagnosa.Image"), System.Drawing.Image)
        Me.btnCariDiagnosa.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariDiagnosa.Location = New System.Drawing.Point(424, 41)
        Me.btnCariDiagnosa.Name = "btnCariDiagnosa"
        Me.btnCariDiagnosa.Size = New System.Drawing.Size(100, 23)
        Me.btnCariDiagnosa.TabIndex = 71
        Me.btnCariDiagnosa.Text = "Cari Data"
        Me.btnCariDiagnosa.UseVisualStyleBackColor = True
        '
        'TDIAGNOSA
        '
        Me.TDIAGNOSA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TDIAGNOSA.Location = New System.Drawing.Point(134, 41)
        Me.TDIAGNOSA.Multiline = True
        Me.TDIAGNOSA.Name = "TDIAGNOSA"
        Me.TDIAGNOSA.ReadOnly = True
        Me.TDIAGNOSA.Size = New System.Drawing.Size(284, 23)
        Me.TDIAGNOSA.TabIndex = 70
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label13.Location = New System.Drawing.Point(35, 44)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(93, 15)
        Me.Label13.TabIndex = 69
        Me.Label13.Text = "Diagnosa Pasien"
        '
        'btnCariPoli
        '
        Me.btnCariPoli.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariPoli.Image = CType(resources.GetObject("btnCariPoli.Image"), System.Drawing.Image)
        Me.btnCariPoli.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariPoli.Location = New System.Drawing.Point(424, 145)
        Me.btnCariPoli.Name = "btnCariPoli"
        Me.btnCariPoli.Size = New System.Drawing.Size(100, 23)
        Me.btnCariPoli.TabIndex = 74
        Me.btnCariPoli.Text = "Cari Data"
        Me.btnCariPoli.UseVisualStyleBackColor = True
        '
        'TPOLIKLINIK
        '
        Me.TPOLIKLINIK.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TPOLIKLINIK.Location = New System.Drawing.Point(134, 145)
        Me.TPOLIKLINIK.Name = "TPOLIKLINIK"
        Me.TPOLIKLINIK.ReadOnly = True
        Me.TPOLIKLINIK.Size = New System.Drawing.Size(284, 23)
        Me.TPOLIKLINIK.TabIndex = 73
        Me.TPOLIKLINIK.Text = " "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label11.Location = New System.Drawing.Point(61, 148)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(59, 15)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "Poli Klinik"
        '
        'TTERAPI
        '
        Me.TTERAPI.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TTERAPI.Location = New System.Drawing.Point(134, 70)
        Me.TTERAPI.Multiline = True
        Me.TTERAPI.Name = "TTERAPI"
        Me.TTERAPI.Size = New System.Drawing.Size(390, 69)
        Me.TTERAPI.TabIndex = 76
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(88, 73)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 15)
        Me.Label9.TabIndex = 75
        Me.Label9.Text = "Terapi"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(15, 177)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(113, 15)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "Rumah Sakit Tujuan"
        '
        'TRUMAHSAKIT
        '
        Me.TRUMAHSAKIT.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TRUMAHSAKIT.Location = New System.Drawing.Point(134, 174)
        Me.TRUMAHSAKIT.Name = "TRUMAHSAKIT"
        Me.TRUMAHSAKIT.Size = New System.Drawing.Size(390, 23)
        Me.TRUMAHSAKIT.TabIndex = 67
        '
        'Rujukan_Popup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(533, 254)
        Me.Controls.Add(Me.TTERAPI)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.btnCariPoli)
        Me.Controls.Add(Me.TPOLIKLINIK)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.btnCariDiagnosa)
        Me.Controls.Add(Me.TDIAGNOSA)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TRUMAHSAKIT)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TNOMORRUJUKAN)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Rujukan_Popup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Cetak Surat Rujukan Umum"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnPreview As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents TNOMORRUJUKAN As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCariDiagnosa As System.Windows.Forms.Button
    Friend WithEvents TDIAGNOSA As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents btnCariPoli As System.Windows.Forms.Button
    Friend WithEvents TPOLIKLINIK As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TTERAPI As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TRUMAHSAKIT As System.Windows.Forms.TextBox
End Class
