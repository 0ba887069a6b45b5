<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pelayanan_Popup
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TNOMORINDEK = New System.Windows.Forms.TextBox()
        Me.btnCariPasien = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TREKAMMEDIS = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TNAMALENGKAP = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TUMUR = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TDESA = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TJENISKUNJUNGAN = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TJENISPELAYANAN = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TPOLIKLINIK = New System.Windows.Forms.TextBox()
        Me.btnCariPoliKlinik = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TKELUHAN = New System.Windows.Forms.TextBox()
        Me.btnSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "Nomor Indek"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'TNOMORINDEK
        '
        Me.TNOMORINDEK.Location = New System.Drawing.Point(137, 12)
        Me.TNOMORINDEK.Size = New System.Drawing.Size(220, 23)
        Me.TNOMORINDEK.ReadOnly = True
        Me.TNOMORINDEK.Name = "TNOMORINDEK"
        Me.TNOMORINDEK.TabIndex = 1
        '
        'btnCariPasien
        '
        Me.btnCariPasien.Location = New System.Drawing.Point(361, 11)
        Me.btnCariPasien.Size = New System.Drawing.Size(30, 25)
        Me.btnCariPasien.Text = "..."
        Me.btnCariPasien.Name = "btnCariPasien"
        Me.btnCariPasien.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Text = "Nomor Rekam Medis"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        '
        'TREKAMMEDIS
        '
        Me.TREKAMMEDIS.Location = New System.Drawing.Point(137, 42)
        Me.TREKAMMEDIS.Size = New System.Drawing.Size(220, 23)
        Me.TREKAMMEDIS.ReadOnly = True
        Me.TREKAMMEDIS.Name = "TREKAMMEDIS"
        Me.TREKAMMEDIS.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.Text = "Nama Lengkap"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        '
        'TNAMALENGKAP
        '
        Me.TNAMALENGKAP.Location = New System.Drawing.Point(137, 72)
        Me.TNAMALENGKAP.Size = New System.Drawing.Size(220, 23)
        Me.TNAMALENGKAP.ReadOnly = True
        Me.TNAMALENGKAP.Name = "TNAMALENGKAP"
        Me.TNAMALENGKAP.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 105)
        Me.Label4.Text = "Umur"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 7
        '
        'TUMUR
        '
        Me.TUMUR.Location = New System.Drawing.Point(137, 102)
        Me.TUMUR.Size = New System.Drawing.Size(60, 23)
        Me.TUMUR.ReadOnly = True
        Me.TUMUR.Name = "TUMUR"
        Me.TUMUR.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 135)
        Me.Label5.Text = "Desa"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 9
        '
        'TDESA
        '
        Me.TDESA.Location = New System.Drawing.Point(137, 132)
        Me.TDESA.Size = New System.Drawing.Size(220, 23)
        Me.TDESA.ReadOnly = True
        Me.TDESA.Name = "TDESA"
        Me.TDESA.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 165)
        Me.Label6.Text = "Jenis Kunjungan"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 11
        '
        'TJENISKUNJUNGAN
        '
        Me.TJENISKUNJUNGAN.Location = New System.Drawing.Point(137, 162)
        Me.TJENISKUNJUNGAN.Size = New System.Drawing.Size(220, 23)
        Me.TJENISKUNJUNGAN.ReadOnly = True
        Me.TJENISKUNJUNGAN.Name = "TJENISKUNJUNGAN"
        Me.TJENISKUNJUNGAN.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 195)
        Me.Label7.Text = "Jenis Pelayanan"
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 13
        '
        'TJENISPELAYANAN
        '
        Me.TJENISPELAYANAN.Location = New System.Drawing.Point(137, 192)
        Me.TJENISPELAYANAN.Size = New System.Drawing.Size(220, 23)
        Me.TJENISPELAYANAN.ReadOnly = True
        Me.TJENISPELAYANAN.Name = "TJENISPELAYANAN"
        Me.TJENISPELAYANAN.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 225)
        Me.Label8.Text = "Poli Klinik"
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 15
        '
        'TPOLIKLINIK
        '
        Me.TPOLIKLINIK.Location = New System.Drawing.Point(137, 222)
        Me.TPOLIKLINIK.Size = New System.Drawing.Size(220, 23)
        Me.TPOLIKLINIK.ReadOnly = True
        Me.TPOLIKLINIK.Name = "TPOLIKLINIK"
        Me.TPOLIKLINIK.TabIndex = 16
        '
        'btnCariPoliKlinik
        '
        Me.btnCariPoliKlinik.Location = New System.Drawing.Point(361, 221)
        Me.btnCariPoliKlinik.Size = New System.Drawing.Size(30, 25)
        Me.btnCariPoliKlinik.Text = "..."
        Me.btnCariPoliKlinik.Name = "btnCariPoliKlinik"
        Me.btnCariPoliKlinik.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 255)
        Me.Label9.Text = "Keluhan"
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 18
        '
        'TKELUHAN
        '
        Me.TKELUHAN.Location = New System.Drawing.Point(137, 252)
        Me.TKELUHAN.Size = New System.Drawing.Size(220, 60)
        Me.TKELUHAN.Multiline = True
        Me.TKELUHAN.Name = "TKELUHAN"
        Me.TKELUHAN.TabIndex = 19
        '
        'btnSave
        '
        Me.btnSave.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnSave.Text = "Simpan"
        Me.btnSave.Name = "btnSave"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSave})
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(2)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.TabIndex = 21
        '
        'Pelayanan_Popup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(420, 360)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TNOMORINDEK)
        Me.Controls.Add(Me.btnCariPasien)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TREKAMMEDIS)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TNAMALENGKAP)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TUMUR)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TDESA)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TJENISKUNJUNGAN)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TJENISPELAYANAN)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TPOLIKLINIK)
        Me.Controls.Add(Me.btnCariPoliKlinik)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TKELUHAN)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "Pelayanan_Popup"
        Me.Text = "Registrasi Pelayanan"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TNOMORINDEK As System.Windows.Forms.TextBox
    Friend WithEvents btnCariPasien As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TREKAMMEDIS As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TNAMALENGKAP As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TUMUR As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TDESA As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TJENISKUNJUNGAN As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TJENISPELAYANAN As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TPOLIKLINIK As System.Windows.Forms.TextBox
    Friend WithEvents btnCariPoliKlinik As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TKELUHAN As System.Windows.Forms.TextBox
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
End Class
