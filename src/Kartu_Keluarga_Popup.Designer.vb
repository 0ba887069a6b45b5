<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Kartu_Keluarga_Popup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kartu_Keluarga_Popup))
        Me.btnBuatNomorIndek = New System.Windows.Forms.Button()
        Me.TNOMORKARTUKELUARGA = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TNOMORINDEK = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TNAMAKEPALAKELUARGA = New System.Windows.Forms.TextBox()
        Me.btnCariPropinsi = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TPROPINSI = New System.Windows.Forms.TextBox()
        Me.btnCariKabupaten = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TKABUPATEN = New System.Windows.Forms.TextBox()
        Me.btnCariKecamatan = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TKECAMATAN = New System.Windows.Forms.TextBox()
        Me.btnCariDesa = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TDESA = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TRT = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TRW = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TKODEPOS = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.btnSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnBuatNomorIndek
        '
        Me.btnBuatNomorIndek.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnBuatNomorIndek.Image = CType(resources.GetObject("btnBuatNomorIndek.Image"), System.Drawing.Image)
        Me.btnBuatNomorIndek.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBuatNomorIndek.Location = New System.Drawing.Point(347, 41)
        Me.btnBuatNomorIndek.Name = "btnBuatNomorIndek"
        Me.btnBuatNomorIndek.Size = New System.Drawing.Size(170, 23)
        Me.btnBuatNomorIndek.TabIndex = 32
        Me.btnBuatNomorIndek.Text = "Klik Buat Nomor Indek"
        Me.btnBuatNomorIndek.UseVisualStyleBackColor = True
        '
        'TNOMORKARTUKELUARGA
        '
        Me.TNOMORKARTUKELUARGA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNOMORKARTUKELUARGA.Location = New System.Drawing.Point(148, 12)
        Me.TNOMORKARTUKELUARGA.Name = "TNOMORKARTUKELUARGA"
        Me.TNOMORKARTUKELUARGA.Size = New System.Drawing.Size(369, 23)
        Me.TNOMORKARTUKELUARGA.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(17, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 15)
        Me.Label2.TabIndex = 31
        Me.Label2.Text = "Nomor Kartu Keluarga"
        '
        'TNOMORINDEK
        '
        Me.TNOMORINDEK.Font = New System.Drawing.Font("Segoe UI Semibold", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TNOMORINDEK.Location = New System.Drawing.Point(148, 41)
        Me.TNOMORINDEK.Name = "TNOMORINDEK"
        Me.TNOMORINDEK.Size = New System.Drawing.Size(193, 23)
        Me.TNOMORINDEK.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(65, 44)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(77, 15)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "Nomor Indek"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(16, 73)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(126, 15)
        Me.Label1.TabIndex = 34
        Me.Label1.Text = "Nama Kepala Keluarga"
        '
        'TNAMAKEPALAKELUARGA
        '
        Me.TNAMAKEPALAKELUARGA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNAMAKEPALAKELUARGA.Location = New System.Drawing.Point(148, 70)
        Me.TNAMAKEPALAKELUARGA.Name = "TNAMAKEPALAKELUARGA"
        Me.TNAMAKEPALAKELUARGA.Size = New System.Drawing.Size(369, 23)
        Me.TNAMAKEPALAKELUARGA.TabIndex = 2
        '
        'btnCariPropinsi
        '
        Me.btnCariPropinsi.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariPropinsi.Image = CType(resources.GetObject("btnCariPropinsi.Image"), System.Drawing.Image)
        Me.btnCariPropinsi.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariPropinsi.Location = New System.Drawing.Point(397, 99)
        Me.btnCariPropinsi.Name = "btnCariPropinsi"
        Me.btnCariPropinsi.Size = New System.Drawing.Size(121, 23)
        Me.btnCariPropinsi.TabIndex = 3
        Me.btnCariPropinsi.Text = "Cari Data"
        Me.btnCariPropinsi.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(92, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 15)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Propinsi"
        '
        'TPROPINSI
        '
        Me.TPROPINSI.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TPROPINSI.Location = New System.Drawing.Point(148, 99)
        Me.TPROPINSI.Name = "TPROPINSI"
        Me.TPROPINSI.ReadOnly = True
        Me.TPROPINSI.Size = New System.Drawing.Size(243, 23)
        Me.TPROPINSI.TabIndex = 33
        '
        'btnCariKabupaten
        '
        Me.btnCariKabupaten.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariKabupaten.Image = CType(resources.GetObject("btnCariKabupaten.Image"), System.Drawing.Image)
        Me.btnCariKabupaten.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariKabupaten.Location = New System.Drawing.Point(397, 128)
        Me.btnCariKabupaten.Name = "btnCariKabupaten"
        Me.btnCariKabupaten.Size = New System.Drawing.Size(121, 23)
        Me.btnCariKabupaten.TabIndex = 4
        Me.btnCariKabupaten.Text = "Cari Data"
        Me.btnCariKabupaten.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label4.Location = New System.Drawing.Point(49, 131)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(93, 15)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "Kabupaten/Kota"
        '
        'TKABUPATEN
        '
        Me.TKABUPATEN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TKABUPATEN.Location = New System.Drawing.Point(148, 128)
        Me.TKABUPATEN.Name = "TKABUPATEN"
        Me.TKABUPATEN.ReadOnly = True
        Me.TKABUPATEN.Size = New System.Drawing.Size(243, 23)
        Me.TKABUPATEN.TabIndex = 33
        '
        'btnCariKecamatan
        '
        Me.btnCariKecamatan.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariKecamatan.Image = CType(resources.GetObject("btnCariKecamatan.Image"), System.Drawing.Image)
        Me.btnCariKecamatan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariKecamatan.Location = New System.Drawing.Point(397, 157)
        Me.btnCariKecamatan.Name = "btnCariKecamatan"
        Me.btnCariKecamatan.Size = New System.Drawing.Size(121, 23)
        Me.btnCariKecamatan.TabIndex = 5
        Me.btnCariKecamatan.Text = "Cari Data"
        Me.btnCariKecamatan.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label6.Location = New System.Drawing.Point(76, 160)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 15)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "Kecamatan"
        '
        'TKECAMATAN
        '
        Me.TKECAMATAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TKECAMATAN.Location = New System.Drawing.Point(148, 157)
        Me.TKECAMATAN.Name = "TKECAMATAN"
        Me.TKECAMATAN.ReadOnly = True
        Me.TKECAMATAN.Size = New System.Drawing.Size(243, 23)
        Me.TKECAMATAN.TabIndex = 33
        '
        'btnCariDesa
        '
        Me.btnCariDesa.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariDesa.Image = CType(resources.GetObject("btnCariDesa.Image"), System.Drawing.Image)
        Me.btnCariDesa.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariDesa.Location = New System.Drawing.Point(397, 186)
        Me.btnCariDesa.Name = "btnCariDesa"
        Me.btnCariDesa.Size = New System.Drawing.Size(121, 23)
        Me.btnCariDesa.TabIndex = 6
        Me.btnCariDesa.Text = "Cari Data"
        Me.btnCariDesa.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(110, 189)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 15)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "Desa"
        '
        'TDESA
        '
        Me.TDESA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TDESA.Location = New System.Drawing.Point(148, 186)
        Me.TDESA.Name = "TDESA"
        Me.TDESA.ReadOnly = True
        Me.TDESA.Size = New System.Drawing.Size(243, 23)
        Me.TDESA.TabIndex = 33
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label8.Location = New System.Drawing.Point(124, 218)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(18, 15)
        Me.Label8.TabIndex = 34
        Me.Label8.Text = "Rt"
        '
        'TRT
        '
        Me.TRT.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TRT.Location = New System.Drawing.Point(148, 215)
        Me.TRT.Name = "TRT"
        Me.TRT.Size = New System.Drawing.Size(76, 23)
        Me.TRT.TabIndex = 7
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label9.Location = New System.Drawing.Point(119, 247)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(23, 15)
        Me.Label9.TabIndex = 34
        Me.Label9.Text = "Rw"
        '
        'TRW
        '
        Me.TRW.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TRW.Location = New System.Drawing.Point(148, 244)
        Me.TRW.Name = "TRW"
        Me.TRW.Size = New System.Drawing.Size(76, 23)
        Me.TRW.TabIndex = 8
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label10.Location = New System.Drawing.Point(86, 276)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 15)
        Me.Label10.TabIndex = 34
        Me.Label10.Text = "Kode Pos"
        '
        'TKODEPOS
        '
        Me.TKODEPOS.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TKODEPOS.Location = New System.Drawing.Point(148, 273)
        Me.TKODEPOS.Name = "TKODEPOS"
        Me.TKODEPOS.Size = New System.Drawing.Size(369, 23)
        Me.TKODEPOS.TabIndex = 9
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSave})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 306)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(2)
        Me.ToolStrip1.Size = New System.Drawing.Size(529, 35)
        Me.ToolStrip1.TabIndex = 35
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
        'Kartu_Keluarga_Popup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(529, 341)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.TNAMAKEPALAKELUARGA)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TKODEPOS)
        Me.Controls.Add(Me.TRW)
        Me.Controls.Add(Me.TRT)
        Me.Controls.Add(Me.TDESA)
        Me.Controls.Add(Me.TKECAMATAN)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TKABUPATEN)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TPROPINSI)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TNOMORINDEK)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.btnCariDesa)
        Me.Controls.Add(Me.btnCariKecamatan)
        Me.Controls.Add(Me.btnCariKabupaten)
        Me.Controls.Add(Me.btnCariPropinsi)
        Me.Controls.Add(Me.btnBuatNomorIndek)
        Me.Controls.Add(Me.TNOMORKARTUKELUARGA)
        Me.Controls.Add(Me.Label2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Kartu_Keluarga_Popup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Manajemen Kartu Keluarga"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnBuatNomorIndek As System.Windows.Forms.Button
    Friend WithEvents TNOMORKARTUKELUARGA As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TNOMORINDEK As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TNAMAKEPALAKELUARGA As System.Windows.Forms.TextBox
    Friend WithEvents btnCariPropinsi As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TPROPINSI As System.Windows.Forms.TextBox
    Friend WithEvents btnCariKabupaten As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TKABUPATEN As System.Windows.Forms.TextBox
    Friend WithEvents btnCariKecamatan As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TKECAMATAN As System.Windows.Forms.TextBox
    Friend WithEvents btnCariDesa As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TDESA As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TRT As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TRW As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TKODEPOS As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
End Class
