<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pelayanan_Detail_Popup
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
        Me.TNOMORPELAYANAN = New System.Windows.Forms.TextBox()
        Me.btnCariPelayanan = New System.Windows.Forms.Button()
        Me.TIDPELAYANAN = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TNOMORINDEK = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TNAMAPASIEN = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TREKAMMEDIS = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TUMUR = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TDESA = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TKECAMATAN = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TJENISKUNUNGAN = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TJENISPELAYANAN = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TKELUHAN = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TNAMADOKTER = New System.Windows.Forms.TextBox()
        Me.btnCariDokter = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TPELAYANAN = New System.Windows.Forms.TextBox()
        Me.btnCariTarif = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.THARGAPELAYANAN = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TDIAGNOSA = New System.Windows.Forms.TextBox()
        Me.btnCariDiagnosa = New System.Windows.Forms.Button()
        Me.btnTambahItem = New System.Windows.Forms.Button()
        Me.btnHapusItem = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.ThisGridView = New System.Windows.Forms.DataGridView()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.ThisGridHistori = New System.Windows.Forms.DataGridView()
        Me.btnRujukanBPJS = New System.Windows.Forms.ToolStripButton()
        Me.btnRujukan = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        CType(Me.ThisGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ThisGridHistori, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Text = "Nomor Pelayanan"
        Me.Label1.Name = "Label1"
        Me.Label1.TabIndex = 0
        '
        'TNOMORPELAYANAN
        '
        Me.TNOMORPELAYANAN.Location = New System.Drawing.Point(137, 12)
        Me.TNOMORPELAYANAN.Size = New System.Drawing.Size(220, 23)
        Me.TNOMORPELAYANAN.ReadOnly = True
        Me.TNOMORPELAYANAN.Name = "TNOMORPELAYANAN"
        Me.TNOMORPELAYANAN.TabIndex = 1
        '
        'btnCariPelayanan
        '
        Me.btnCariPelayanan.Location = New System.Drawing.Point(361, 11)
        Me.btnCariPelayanan.Size = New System.Drawing.Size(30, 25)
        Me.btnCariPelayanan.Text = "..."
        Me.btnCariPelayanan.Name = "btnCariPelayanan"
        Me.btnCariPelayanan.TabIndex = 2
        '
        'TIDPELAYANAN
        '
        Me.TIDPELAYANAN.Location = New System.Drawing.Point(397, 12)
        Me.TIDPELAYANAN.ReadOnly = True
        Me.TIDPELAYANAN.Size = New System.Drawing.Size(40, 23)
        Me.TIDPELAYANAN.Visible = False
        Me.TIDPELAYANAN.Name = "TIDPELAYANAN"
        Me.TIDPELAYANAN.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 45)
        Me.Label2.Text = "Nomor Indek"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 4
        '
        'TNOMORINDEK
        '
        Me.TNOMORINDEK.Location = New System.Drawing.Point(137, 42)
        Me.TNOMORINDEK.Size = New System.Drawing.Size(220, 23)
        Me.TNOMORINDEK.ReadOnly = True
        Me.TNOMORINDEK.Name = "TNOMORINDEK"
        Me.TNOMORINDEK.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.Text = "Nama Pasien"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 6
        '
        'TNAMAPASIEN
        '
        Me.TNAMAPASIEN.Location = New System.Drawing.Point(137, 72)
        Me.TNAMAPASIEN.Size = New System.Drawing.Size(220, 23)
        Me.TNAMAPASIEN.ReadOnly = True
        Me.TNAMAPASIEN.Name = "TNAMAPASIEN"
        Me.TNAMAPASIEN.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 105)
        Me.Label4.Text = "Nomor Rekam Medis"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 8
        '
        'TREKAMMEDIS
        '
        Me.TREKAMMEDIS.Location = New System.Drawing.Point(137, 102)
        Me.TREKAMMEDIS.Size = New System.Drawing.Size(220, 23)
        Me.TREKAMMEDIS.ReadOnly = True
        Me.TREKAMMEDIS.Name = "TREKAMMEDIS"
        Me.TREKAMMEDIS.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 135)
        Me.Label5.Text = "Umur"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 10
        '
        'TUMUR
        '
        Me.TUMUR.Location = New System.Drawing.Point(137, 132)
        Me.TUMUR.Size = New System.Drawing.Size(220, 23)
        Me.TUMUR.ReadOnly = True
        Me.TUMUR.Name = "TUMUR"
        Me.TUMUR.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 165)
        Me.Label6.Text = "Desa"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 12
        '
        'TDESA
        '
        Me.TDESA.Location = New System.Drawing.Point(137, 162)
        Me.TDESA.Size = New System.Drawing.Size(220, 23)
        Me.TDESA.ReadOnly = True
        Me.TDESA.Name = "TDESA"
        Me.TDESA.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 195)
        Me.Label7.Text = "Kecamatan"
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 14
        '
        'TKECAMATAN
        '
        Me.TKECAMATAN.Location = New System.Drawing.Point(137, 192)
        Me.TKECAMATAN.Size = New System.Drawing.Size(220, 23)
        Me.TKECAMATAN.ReadOnly = True
        Me.TKECAMATAN.Name = "TKECAMATAN"
        Me.TKECAMATAN.TabIndex = 15
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(410, 15)
        Me.Label8.Text = "Jenis Kunjungan"
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 16
        '
        'TJENISKUNUNGAN
        '
        Me.TJENISKUNUNGAN.Location = New System.Drawing.Point(535, 12)
        Me.TJENISKUNUNGAN.Size = New System.Drawing.Size(220, 23)
        Me.TJENISKUNUNGAN.ReadOnly = True
        Me.TJENISKUNUNGAN.Name = "TJENISKUNUNGAN"
        Me.TJENISKUNUNGAN.TabIndex = 17
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(410, 45)
        Me.Label9.Text = "Jenis Pelayanan"
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 18
        '
        'TJENISPELAYANAN
        '
        Me.TJENISPELAYANAN.Location = New System.Drawing.Point(535, 42)
        Me.TJENISPELAYANAN.Size = New System.Drawing.Size(220, 23)
        Me.TJENISPELAYANAN.ReadOnly = True
        Me.TJENISPELAYANAN.Name = "TJENISPELAYANAN"
        Me.TJENISPELAYANAN.TabIndex = 19
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(410, 75)
        Me.Label10.Text = "Keluhan"
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 20
        '
        'TKELUHAN
        '
        Me.TKELUHAN.Location = New System.Drawing.Point(535, 72)
        Me.TKELUHAN.Size = New System.Drawing.Size(220, 23)
        Me.TKELUHAN.ReadOnly = True
        Me.TKELUHAN.Name = "TKELUHAN"
        Me.TKELUHAN.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(410, 105)
        Me.Label11.Text = "Dokter"
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 22
        '
        'TNAMADOKTER
        '
        Me.TNAMADOKTER.Location = New System.Drawing.Point(535, 102)
        Me.TNAMADOKTER.Size = New System.Drawing.Size(220, 23)
        Me.TNAMADOKTER.ReadOnly = True
        Me.TNAMADOKTER.Name = "TNAMADOKTER"
        Me.TNAMADOKTER.TabIndex = 23
        '
        'btnCariDokter
        '
        Me.btnCariDokter.Location = New System.Drawing.Point(759, 101)
        Me.btnCariDokter.Size = New System.Drawing.Size(30, 25)
        Me.btnCariDokter.Text = "..."
        Me.btnCariDokter.Name = "btnCariDokter"
        Me.btnCariDokter.TabIndex = 24
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(410, 135)
        Me.Label12.Text = "Pelayanan"
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 25
        '
        'TPELAYANAN
        '
        Me.TPELAYANAN.Location = New System.Drawing.Point(535, 132)
        Me.TPELAYANAN.Size = New System.Drawing.Size(220, 23)
        Me.TPELAYANAN.ReadOnly = True
        Me.TPELAYANAN.Name = "TPELAYANAN"
        Me.TPELAYANAN.TabIndex = 26
        '
        'btnCariTarif
        '
        Me.btnCariTarif.Location = New System.Drawing.Point(759, 131)
        Me.btnCariTarif.Size = New System.Drawing.Size(30, 25)
        Me.btnCariTarif.Text = "..."
        Me.btnCariTarif.Name = "btnCariTarif"
        Me.btnCariTarif.TabIndex = 27
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(410, 165)
        Me.Label13.Text = "Harga Pelayanan"
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 28
        '
        'THARGAPELAYANAN
        '
        Me.THARGAPELAYANAN.Location = New System.Drawing.Point(535, 162)
        Me.THARGAPELAYANAN.Size = New System.Drawing.Size(220, 23)
        Me.THARGAPELAYANAN.ReadOnly = True
        Me.THARGAPELAYANAN.Name = "THARGAPELAYANAN"
        Me.THARGAPELAYANAN.TabIndex = 29
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(410, 195)
        Me.Label14.Text = "Diagnosa"
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 30
        '
        'TDIAGNOSA
        '
        Me.TDIAGNOSA.Location = New System.Drawing.Point(535, 192)
        Me.TDIAGNOSA.Size = New System.Drawing.Size(220, 23)
        Me.TDIAGNOSA.ReadOnly = True
        Me.TDIAGNOSA.Name = "TDIAGNOSA"
        Me.TDIAGNOSA.TabIndex = 31
        '
        'btnCariDiagnosa
        '
        Me.btnCariDiagnosa.Location = New System.Drawing.Point(759, 191)
        Me.btnCariDiagnosa.Size = New System.Drawing.Size(30, 25)
        Me.btnCariDiagnosa.Text = "..."
        Me.btnCariDiagnosa.Name = "btnCariDiagnosa"
        Me.btnCariDiagnosa.TabIndex = 32
        '
        'btnTambahItem
        '
        Me.btnTambahItem.Location = New System.Drawing.Point(535, 222)
        Me.btnTambahItem.Size = New System.Drawing.Size(105, 25)
        Me.btnTambahItem.Text = "Tambah Item"
        Me.btnTambahItem.Name = "btnTambahItem"
        Me.btnTambahItem.TabIndex = 33
        '
        'btnHapusItem
        '
        Me.btnHapusItem.Location = New System.Drawing.Point(650, 222)
        Me.btnHapusItem.Size = New System.Drawing.Size(105, 25)
        Me.btnHapusItem.Text = "Hapus Item"
        Me.btnHapusItem.Name = "btnHapusItem"
        Me.btnHapusItem.TabIndex = 34
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(12, 243)
        Me.Label15.Text = "Item Pelayanan"
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 35
        '
        'ThisGridView
        '
        Me.ThisGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.ThisGridView.BackgroundColor = System.Drawing.Color.White
        Me.ThisGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ThisGridView.MultiSelect = False
        Me.ThisGridView.RowHeadersWidth = 70
        Me.ThisGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ThisGridView.Location = New System.Drawing.Point(12, 265)
        Me.ThisGridView.Size = New System.Drawing.Size(796, 160)
        Me.ThisGridView.Name = "ThisGridView"
        Me.ThisGridView.TabIndex = 36
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 433)
        Me.Label16.Text = "Riwayat Diagnosa Pasien"
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 37
        '
        'ThisGridHistori
        '
        Me.ThisGridHistori.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.ThisGridHistori.BackgroundColor = System.Drawing.Color.White
        Me.ThisGridHistori.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ThisGridHistori.MultiSelect = False
        Me.ThisGridHistori.RowHeadersWidth = 70
        Me.ThisGridHistori.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ThisGridHistori.Location = New System.Drawing.Point(12, 455)
        Me.ThisGridHistori.Size = New System.Drawing.Size(796, 150)
        Me.ThisGridHistori.Name = "ThisGridHistori"
        Me.ThisGridHistori.TabIndex = 38
        '
        'btnRujukanBPJS
        '
        Me.btnRujukanBPJS.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnRujukanBPJS.Text = "Rujukan BPJS"
        Me.btnRujukanBPJS.Name = "btnRujukanBPJS"
        '
        'btnRujukan
        '
        Me.btnRujukan.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnRujukan.Text = "Rujukan"
        Me.btnRujukan.Name = "btnRujukan"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnRujukanBPJS, Me.btnRujukan})
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(2)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.TabIndex = 41
        '
        'Pelayanan_Detail_Popup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(820, 650)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TNOMORPELAYANAN)
        Me.Controls.Add(Me.btnCariPelayanan)
        Me.Controls.Add(Me.TIDPELAYANAN)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TNOMORINDEK)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TNAMAPASIEN)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TREKAMMEDIS)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TUMUR)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TDESA)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TKECAMATAN)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TJENISKUNUNGAN)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TJENISPELAYANAN)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TKELUHAN)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TNAMADOKTER)
        Me.Controls.Add(Me.btnCariDokter)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TPELAYANAN)
        Me.Controls.Add(Me.btnCariTarif)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.THARGAPELAYANAN)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TDIAGNOSA)
        Me.Controls.Add(Me.btnCariDiagnosa)
        Me.Controls.Add(Me.btnTambahItem)
        Me.Controls.Add(Me.btnHapusItem)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.ThisGridView)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.ThisGridHistori)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "Pelayanan_Detail_Popup"
        Me.Text = "Detail Pelayanan Pasien"
        CType(Me.ThisGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ThisGridHistori, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TNOMORPELAYANAN As System.Windows.Forms.TextBox
    Friend WithEvents btnCariPelayanan As System.Windows.Forms.Button
    Friend WithEvents TIDPELAYANAN As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TNOMORINDEK As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TNAMAPASIEN As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TREKAMMEDIS As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TUMUR As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TDESA As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TKECAMATAN As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TJENISKUNUNGAN As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TJENISPELAYANAN As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TKELUHAN As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TNAMADOKTER As System.Windows.Forms.TextBox
    Friend WithEvents btnCariDokter As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TPELAYANAN As System.Windows.Forms.TextBox
    Friend WithEvents btnCariTarif As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents THARGAPELAYANAN As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TDIAGNOSA As System.Windows.Forms.TextBox
    Friend WithEvents btnCariDiagnosa As System.Windows.Forms.Button
    Friend WithEvents btnTambahItem As System.Windows.Forms.Button
    Friend WithEvents btnHapusItem As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents ThisGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Public WithEvents ThisGridHistori As System.Windows.Forms.DataGridView
    Friend WithEvents btnRujukanBPJS As System.Windows.Forms.ToolStripButton
    Friend WithEvents btnRujukan As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
End Class
