<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Resep_Pasien_Popup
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
        Me.TNAMALENGKAP = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TREKAMMEDIS = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TDESA = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TKELUHAN = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TNAMADOKTER = New System.Windows.Forms.TextBox()
        Me.btnCariDokter = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TKODEOBAT = New System.Windows.Forms.TextBox()
        Me.btnCariObat = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TNAMAOBAT = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TSATUANOBAT = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TJUMLAH = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TATURAN = New System.Windows.Forms.TextBox()
        Me.btnAddItem = New System.Windows.Forms.Button()
        Me.btnHapusItem = New System.Windows.Forms.Button()
        Me.ThisGridView = New System.Windows.Forms.DataGridView()
        Me.btnSave = New System.Windows.Forms.ToolStripButton()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        CType(Me.ThisGridView, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'TNAMALENGKAP
        '
        Me.TNAMALENGKAP.Location = New System.Drawing.Point(137, 72)
        Me.TNAMALENGKAP.Size = New System.Drawing.Size(220, 23)
        Me.TNAMALENGKAP.ReadOnly = True
        Me.TNAMALENGKAP.Name = "TNAMALENGKAP"
        Me.TNAMALENGKAP.TabIndex = 7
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
        Me.Label5.Text = "Desa"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 10
        '
        'TDESA
        '
        Me.TDESA.Location = New System.Drawing.Point(137, 132)
        Me.TDESA.Size = New System.Drawing.Size(220, 23)
        Me.TDESA.ReadOnly = True
        Me.TDESA.Name = "TDESA"
        Me.TDESA.TabIndex = 11
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(12, 165)
        Me.Label6.Text = "Keluhan"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 12
        '
        'TKELUHAN
        '
        Me.TKELUHAN.Location = New System.Drawing.Point(137, 162)
        Me.TKELUHAN.Size = New System.Drawing.Size(220, 53)
        Me.TKELUHAN.ReadOnly = True
        Me.TKELUHAN.Multiline = True
        Me.TKELUHAN.Name = "TKELUHAN"
        Me.TKELUHAN.TabIndex = 13
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(410, 15)
        Me.Label7.Text = "Dokter"
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 14
        '
        'TNAMADOKTER
        '
        Me.TNAMADOKTER.Location = New System.Drawing.Point(535, 12)
        Me.TNAMADOKTER.Size = New System.Drawing.Size(220, 23)
        Me.TNAMADOKTER.ReadOnly = True
        Me.TNAMADOKTER.Name = "TNAMADOKTER"
        Me.TNAMADOKTER.TabIndex = 15
        '
        'btnCariDokter
        '
        Me.btnCariDokter.Location = New System.Drawing.Point(759, 11)
        Me.btnCariDokter.Size = New System.Drawing.Size(30, 25)
        Me.btnCariDokter.Text = "..."
        Me.btnCariDokter.Name = "btnCariDokter"
        Me.btnCariDokter.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(410, 45)
        Me.Label8.Text = "Kode Obat"
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 17
        '
        'TKODEOBAT
        '
        Me.TKODEOBAT.Location = New System.Drawing.Point(535, 42)
        Me.TKODEOBAT.Size = New System.Drawing.Size(220, 23)
        Me.TKODEOBAT.ReadOnly = True
        Me.TKODEOBAT.Name = "TKODEOBAT"
        Me.TKODEOBAT.TabIndex = 18
        '
        'btnCariObat
        '
        Me.btnCariObat.Location = New System.Drawing.Point(759, 41)
        Me.btnCariObat.Size = New System.Drawing.Size(30, 25)
        Me.btnCariObat.Text = "..."
        Me.btnCariObat.Name = "btnCariObat"
        Me.btnCariObat.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(410, 75)
        Me.Label9.Text = "Nama Obat"
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 20
        '
        'TNAMAOBAT
        '
        Me.TNAMAOBAT.Location = New System.Drawing.Point(535, 72)
        Me.TNAMAOBAT.Size = New System.Drawing.Size(220, 23)
        Me.TNAMAOBAT.ReadOnly = True
        Me.TNAMAOBAT.Name = "TNAMAOBAT"
        Me.TNAMAOBAT.TabIndex = 21
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(410, 105)
        Me.Label10.Text = "Satuan"
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 22
        '
        'TSATUANOBAT
        '
        Me.TSATUANOBAT.Location = New System.Drawing.Point(535, 102)
        Me.TSATUANOBAT.Size = New System.Drawing.Size(220, 23)
        Me.TSATUANOBAT.ReadOnly = True
        Me.TSATUANOBAT.Name = "TSATUANOBAT"
        Me.TSATUANOBAT.TabIndex = 23
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(410, 135)
        Me.Label11.Text = "Jumlah"
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 24
        '
        'TJUMLAH
        '
        Me.TJUMLAH.Location = New System.Drawing.Point(535, 132)
        Me.TJUMLAH.Size = New System.Drawing.Size(60, 23)
        Me.TJUMLAH.Name = "TJUMLAH"
        Me.TJUMLAH.TabIndex = 25
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(410, 165)
        Me.Label12.Text = "Aturan Minum"
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 26
        '
        'TATURAN
        '
        Me.TATURAN.Location = New System.Drawing.Point(535, 162)
        Me.TATURAN.Size = New System.Drawing.Size(220, 23)
        Me.TATURAN.Name = "TATURAN"
        Me.TATURAN.TabIndex = 27
        '
        'btnAddItem
        '
        Me.btnAddItem.Location = New System.Drawing.Point(535, 192)
        Me.btnAddItem.Size = New System.Drawing.Size(105, 25)
        Me.btnAddItem.Text = "Tambah Obat"
        Me.btnAddItem.Name = "btnAddItem"
        Me.btnAddItem.TabIndex = 28
        '
        'btnHapusItem
        '
        Me.btnHapusItem.Location = New System.Drawing.Point(650, 192)
        Me.btnHapusItem.Size = New System.Drawing.Size(105, 25)
        Me.btnHapusItem.Text = "Hapus Obat"
        Me.btnHapusItem.Name = "btnHapusItem"
        Me.btnHapusItem.TabIndex = 29
        '
        'ThisGridView
        '
        Me.ThisGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.ThisGridView.BackgroundColor = System.Drawing.Color.White
        Me.ThisGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ThisGridView.MultiSelect = False
        Me.ThisGridView.RowHeadersWidth = 70
        Me.ThisGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ThisGridView.Location = New System.Drawing.Point(12, 245)
        Me.ThisGridView.Size = New System.Drawing.Size(796, 305)
        Me.ThisGridView.Name = "ThisGridView"
        Me.ThisGridView.TabIndex = 30
        '
        'btnSave
        '
        Me.btnSave.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.btnSave.Text = "Simpan Resep"
        Me.btnSave.Name = "btnSave"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.btnSave})
        Me.ToolStrip1.Padding = New System.Windows.Forms.Padding(2)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.TabIndex = 32
        '
        'Resep_Pasien_Popup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(820, 590)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TNOMORPELAYANAN)
        Me.Controls.Add(Me.btnCariPelayanan)
        Me.Controls.Add(Me.TIDPELAYANAN)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TNOMORINDEK)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TNAMALENGKAP)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TREKAMMEDIS)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TDESA)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TKELUHAN)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TNAMADOKTER)
        Me.Controls.Add(Me.btnCariDokter)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TKODEOBAT)
        Me.Controls.Add(Me.btnCariObat)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TNAMAOBAT)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TSATUANOBAT)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TJUMLAH)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TATURAN)
        Me.Controls.Add(Me.btnAddItem)
        Me.Controls.Add(Me.btnHapusItem)
        Me.Controls.Add(Me.ThisGridView)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "Resep_Pasien_Popup"
        Me.Text = "Resep Pasien"
        CType(Me.ThisGridView, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents TNAMALENGKAP As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TREKAMMEDIS As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TDESA As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TKELUHAN As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TNAMADOKTER As System.Windows.Forms.TextBox
    Friend WithEvents btnCariDokter As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TKODEOBAT As System.Windows.Forms.TextBox
    Friend WithEvents btnCariObat As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TNAMAOBAT As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TSATUANOBAT As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TJUMLAH As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TATURAN As System.Windows.Forms.TextBox
    Friend WithEvents btnAddItem As System.Windows.Forms.Button
    Friend WithEvents btnHapusItem As System.Windows.Forms.Button
    Public WithEvents ThisGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
End Class
