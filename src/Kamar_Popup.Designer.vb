<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Kamar_Popup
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kamar_Popup))
        Me.TKODE = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TNAMA = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TKETERANGAN = New System.Windows.Forms.TextBox
        Me.btnSave = New System.Windows.Forms.ToolStripButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip
        Me.btnCariGrup = New System.Windows.Forms.Button
        Me.TGRUPKAMAR = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TKELASKAMAR = New System.Windows.Forms.TextBox
        Me.btnCriKelas = New System.Windows.Forms.Button
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TKODE
        '
        Me.TKODE.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TKODE.Location = New System.Drawing.Point(141, 12)
        Me.TKODE.Name = "TKODE"
        Me.TKODE.Size = New System.Drawing.Size(319, 23)
        Me.TKODE.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(68, 131)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(67, 15)
        Me.Label2.TabIndex = 57
        Me.Label2.Text = "Keterangan"
        '
        'TNAMA
        '
        Me.TNAMA.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TNAMA.Location = New System.Drawing.Point(141, 41)
        Me.TNAMA.Name = "TNAMA"
        Me.TNAMA.Size = New System.Drawing.Size(319, 23)
        Me.TNAMA.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label1.Location = New System.Drawing.Point(20, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(115, 15)
        Me.Label1.TabIndex = 58
        Me.Label1.Text = "Nama Ruang/Kamar"
        '
        'TKETERANGAN
        '
        Me.TKETERANGAN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TKETERANGAN.Location = New System.Drawing.Point(141, 128)
        Me.TKETERANGAN.Multiline = True
        Me.TKETERANGAN.Name = "TKETERANGAN"
        Me.TKETERANGAN.Size = New System.Drawing.Size(319, 79)
        Me.TKETERANGAN.TabIndex = 2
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
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(12, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(123, 15)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = "Kode Ruangan/Kamar"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSave})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 225)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(2)
        Me.ToolStrip1.Size = New System.Drawing.Size(474, 35)
        Me.ToolStrip1.TabIndex = 55
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'btnCariGrup
        '
        Me.btnCariGrup.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCariGrup.Image = CType(resources.GetObject("btnCariGrup.Image"), System.Drawing.Image)
        Me.btnCariGrup.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCariGrup.Location = New System.Drawing.Point(363, 70)
        Me.btnCariGrup.Name = "btnCariGrup"
        Me.btnCariGrup.Size = New System.Drawing.Size(97, 23)
        Me.btnCariGrup.TabIndex = 61
        Me.btnCariGrup.Text = "Cari Data"
        Me.btnCariGrup.UseVisualStyleBackColor = True
        '
        'TGRUPKAMAR
        '
        Me.TGRUPKAMAR.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TGRUPKAMAR.Location = New System.Drawing.Point(141, 70)
        Me.TGRUPKAMAR.Name = "TGRUPKAMAR"
        Me.TGRUPKAMAR.ReadOnly = True
        Me.TGRUPKAMAR.Size = New System.Drawing.Size(216, 23)
        Me.TGRUPKAMAR.TabIndex = 59
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label7.Location = New System.Drawing.Point(65, 73)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(70, 15)
        Me.Label7.TabIndex = 60
        Me.Label7.Text = "Grup Kamar"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Label3.Location = New System.Drawing.Point(64, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 15)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = "Kelas Kamar"
        '
        'TKELASKAMAR
        '
        Me.TKELASKAMAR.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TKELASKAMAR.Location = New System.Drawing.Point(141, 99)
        Me.TKELASKAMAR.Name = "TKELASKAMAR"
        Me.TKELASKAMAR.ReadOnly = True
        Me.TKELASKAMAR.Size = New System.Drawing.Size(216, 23)
        Me.TKELASKAMAR.TabIndex = 59
        '
        'btnCriKelas
        '
        Me.btnCriKelas.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.btnCriKelas.Image = CType(resources.GetObject("btnCriKelas.Image"), System.Drawing.Image)
        Me.btnCriKelas.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCriKelas.Location = New System.Drawing.Point(363, 99)
        Me.btnCriKelas.Name = "btnCriKelas"
        Me.btnCriKelas.Size = New System.Drawing.Size(97, 23)
        Me.btnCriKelas.TabIndex = 61
        Me.btnCriKelas.Text = "Cari Data"
        Me.btnCriKelas.UseVisualStyleBackColor = True
        '
        'Kamar_Popup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(474, 260)
        Me.Controls.Add(Me.btnCriKelas)
        Me.Controls.Add(Me.TKELASKAMAR)
        Me.Controls.Add(Me.btnCariGrup)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TGRUPKAMAR)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TKODE)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TNAMA)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TKETERANGAN)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Kamar_Popup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Manajemen Ruangan dan Kamar "
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TKODE As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TNAMA As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TKETERANGAN As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents btnCariGrup As System.Windows.Forms.Button
    Friend WithEvents TGRUPKAMAR As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TKELASKAMAR As System.Windows.Forms.TextBox
    Friend WithEvents btnCriKelas As System.Windows.Forms.Button
End Class
