<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Compani_Popup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Compani_Popup))
        Me.TKODE = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TNAMA = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TALAMAT = New System.Windows.Forms.TextBox()
        Me.TDESA = New System.Windows.Forms.TextBox()
        Me.TKECAMATAN = New System.Windows.Forms.TextBox()
        Me.TKABUPATEN = New System.Windows.Forms.TextBox()
        Me.TPROPINSI = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnCariDesa = New System.Windows.Forms.Button()
        Me.btnCariKecamatan = New System.Windows.Forms.Button()
        Me.btnCariKabupaten = New System.Windows.Forms.Button()
        Me.btnCariPropinsi = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TKODEPOS = New System.Windows.Forms.TextBox()
        Me.btnCariDokter = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TNAMAKEPALA = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TKODE
        '
        Me.TKODE.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TKODE.Location = New System.Drawing.Point(123, 12)
        Me.TKODE.Name = "TKODE"
        Me.TKODE.Size = New System.Drawing.Size(458, 23)
        Me.TKODE.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(22, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(95, 15)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Kode Puskesmas"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(17, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(100, 15)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Nama Puskesmas"
        '
        'TNAMA
        '
        Me.TNAMA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNAMA.Location = New System.Drawing.Point(123, 41)
        Me.TNAMA.Name = "TNAMA"
        Me.TNAMA.Size = New System.Drawing.Size(458, 23)
        Me.TNAMA.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(72, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(45, 15)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Alamat"
        '
        'TALAMAT
        '
        Me.TALAMAT.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TALAMAT.Location = New System.Drawing.Point(123, 70)
        Me.TALAMAT.Multiline = True
        Me.TALAMAT.Name = "TALAMAT"
        Me.TALAMAT.Size = New System.Drawing.Size(458, 54)
        Me.TALAMAT.TabIndex = 6
        '
        'TDESA
        '
        Me.TDESA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TDESA.Location = New System.Drawing.Point(123, 217)
        Me.TDESA.Name = "TDESA"
        Me.TDESA.ReadOnly = True
        Me.TDESA.Size = New System.Drawing.Size(331, 23)
        Me.TDESA.TabIndex = 39
        '
        'TKECAMATAN
        '
        Me.TKECAMATAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TKECAMATAN.Location = New System.Drawing.Point(123, 188)
        Me.TKECAMATAN.Name = "TKECAMATAN"
        Me.TKECAMATAN.ReadOnly = True
        Me.TKECAMATAN.Size = New System.Drawing.Size(331, 23)
        Me.TKECAMATAN.TabIndex = 40
        '
        'TKABUPATEN
        '
        Me.TKABUPATEN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TKABUPATEN.Location = New System.Drawing.Point(123, 159)
        Me.TKABUPATEN.Name = "TKABUPATEN"
        Me.TKABUPATEN.ReadOnly = True
        Me.TKABUPATEN.Size = New System.Drawing.Size(331, 23)
        Me.TKABUPATEN.TabIndex = 41
        '
        'TPROPINSI
        '
        Me.TPROPINSI.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TPROPINSI.Location = New System.Drawing.Point(123, 130)
        Me.TPROPINSI.Name = "TPROPINSI"
        Me.TPROPINSI.ReadOnly = True
        Me.TPROPINSI.Size = New System.Drawing.Size(331, 23)
        Me.TPROPINSI.TabIndex = 42
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(85, 220)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 15)
        Me.Label7.TabIndex = 46
        Me.Label7.Text = "Desa"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(51, 191)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 15)
        Me.Label6.TabIndex = 43
        Me.Label6.Text = "Kecamatan"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(24, 162)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 15)
        Me.Label4.TabIndex = 44
        Me.Label4.Text = "Kabupaten/Kota"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(67, 133)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 15)
        Me.Label3.TabIndex = 45
        Me.Label3.Text = "Propinsi"
        '
        'btnCariDesa
        '
        Me.btnCariDesa.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariDesa.Image = CType(resources.GetObject("btnCariDesa.Image"), System.Drawing.Image)
        Me.btnCariDesa.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariDesa.Location = New System.Drawing.Point(460, 217)
        Me.btnCariDesa.Name = "btnCariDesa"
        Me.btnCariDesa.Size = New System.Drawing.Size(121, 23)
        Me.btnCariDesa.TabIndex = 38
        Me.btnCariDesa.Text = "Cari Data"
        Me.btnCariDesa.UseVisualStyleBackColor = True
        '
        'btnCariKecamatan
        '
        Me.btnCariKecamatan.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariKecamatan.Image = CType(resources.GetObject("btnCariKecamatan.Image"), System.Drawing.Image)
        Me.btnCariKecamatan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariKecamatan.Location = New System.Drawing.Point(460, 188)
        Me.btnCariKecamatan.Name = "btnCariKecamatan"
        Me.btnCariKecamatan.Size = New System.Drawing.Size(121, 23)
        Me.btnCariKecamatan.TabIndex = 37
        Me.btnCariKecamatan.Text = "Cari Data"
        Me.btnCariKecamatan.UseVisualStyleBackColor = True
        '
        'btnCariKabupaten
        '
        Me.btnCariKabupaten.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariKabupaten.Image = CType(resources.GetObject("btnCariKabupaten.Image"), System.Drawing.Image)
        Me.btnCariKabupaten.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariKabupaten.Location = New System.Drawing.Point(460, 159)
        Me.btnCariKabupaten.Name = "btnCariKabupaten"
        Me.btnCariKabupaten.Size = New System.Drawing.Size(121, 23)
        Me.btnCariKabupaten.TabIndex = 36
        Me.btnCariKabupaten.Text = "Cari Data"
        Me.btnCariKabupaten.UseVisualStyleBackColor = True
        '
        'btnCariPropinsi
        '
        Me.btnCariPropinsi.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariPropinsi.Image = CType(resources.GetObject("btnCariPropinsi.Image"), System.Drawing.Image)
        Me.btnCariPropinsi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariPropinsi.Location = New System.Drawing.Point(460, 130)
        Me.btnCariPropinsi.Name = "btnCariPropinsi"
        Me.btnCariPropinsi.Size = New System.Drawing.Size(121, 23)
        Me.btnCariPropinsi.TabIndex = 35
        Me.btnCariPropinsi.Text = "Cari Data"
        Me.btnCariPropinsi.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(61, 249)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 15)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Kode Pos"
        '
        'TKODEPOS
        '
        Me.TKODEPOS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TKODEPOS.Location = New System.Drawing.Point(123, 246)
        Me.TKODEPOS.Name = "TKODEPOS"
        Me.TKODEPOS.Size = New System.Drawing.Size(458, 23)
        Me.TKODEPOS.TabIndex = 6
        '
        'btnCariDokter
        '
        Me.btnCariDokter.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariDokter.Image = CType(resources.GetObject("btnCariDokter.Image"), System.Drawing.Image)
        Me.btnCariDokter.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariDokter.Location = New System.Drawing.Point(460, 275)
        Me.btnCariDokter.Name = "btnCariDokter"
        Me.btnCariDokter.Size = New System.Drawing.Size(121, 23)
        Me.btnCariDokter.TabIndex = 38
        Me.btnCariDokter.Text = "Cari Data"
        Me.btnCariDokter.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(14, 278)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 15)
        Me.Label9.TabIndex = 46
        Me.Label9.Text = "Kepala Puskesmas"
        '
        'TNAMAKEPALA
        '
        Me.TNAMAKEPALA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNAMAKEPALA.Location = New System.Drawing.Point(123, 275)
        Me.TNAMAKEPALA.Name = "TNAMAKEPALA"
        Me.TNAMAKEPALA.ReadOnly = True
        Me.TNAMAKEPALA.Size = New System.Drawing.Size(331, 23)
        Me.TNAMAKEPALA.TabIndex = 39
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSave})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 315)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(2)
        Me.ToolStrip1.Size = New System.Drawing.Size(593, 35)
        Me.ToolStrip1.TabIndex = 47
        Me.ToolStrip1.Text = "ToolStrip1"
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
        'Compani_Popup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(593, 350)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TNAMAKEPALA)
        Me.Controls.Add(Me.TDESA)
        Me.Controls.Add(Me.TKECAMATAN)
        Me.Controls.Add(Me.TKABUPATEN)
        Me.Controls.Add(Me.TPROPINSI)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnCariDokter)
        Me.Controls.Add(Me.btnCariDesa)
        Me.Controls.Add(Me.btnCariKecamatan)
        Me.Controls.Add(Me.btnCariKabupaten)
        Me.Controls.Add(Me.btnCariPropinsi)
        Me.Controls.Add(Me.TKODEPOS)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TALAMAT)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TNAMA)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TKODE)
        Me.Controls.Add(Me.Label5)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Compani_Popup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Setting Profil Puskesmas"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TKODE As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TNAMA As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TALAMAT As System.Windows.Forms.TextBox
    Friend WithEvents TDESA As System.Windows.Forms.TextBox
    Friend WithEvents TKECAMATAN As System.Windows.Forms.TextBox
    Friend WithEvents TKABUPATEN As System.Windows.Forms.TextBox
    Friend WithEvents TPROPINSI As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCariDesa As System.Windows.Forms.Button
    Friend WithEvents btnCariKecamatan As System.Windows.Forms.Button
    Friend WithEvents btnCariKabupaten As System.Windows.Forms.Button
    Friend WithEvents btnCariPropinsi As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TKODEPOS As System.Windows.Forms.TextBox
    Friend WithEvents btnCariDokter As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TNAMAKEPALA As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
End Class
