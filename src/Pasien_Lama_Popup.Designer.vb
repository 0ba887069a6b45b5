<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pasien_Lama_Popup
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
        Me.TNOMORKARTUKELUARGA = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TNAMAKEPALAKELUARGA = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TDESA = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TRT = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TRW = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TSTATUSHUBUNGAN = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TREKAMMEDIS = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TNAMALENGKAP = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CMBJENISKELAMIN = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TTANGGALLAHIR = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TUMUR = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TTANGGALKUNJUNG = New System.Windows.Forms.DateTimePicker()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TJENISKUNJUNGAN = New System.Windows.Forms.TextBox()
        Me.btnCariJenisKunjungan = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TJENISPERAWATAN = New System.Windows.Forms.TextBox()
        Me.btnCariJenisPerawatan = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TKAMARINAP = New System.Windows.Forms.TextBox()
        Me.btnCariKamar = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.TJENISPELAYANAN = New System.Windows.Forms.TextBox()
        Me.btnCariJenisPelayanan = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TPOLIKLINIK = New System.Windows.Forms.TextBox()
        Me.btnCariPoliKlinik = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TJENISPEKERJAAN = New System.Windows.Forms.TextBox()
        Me.btnCariJenisPekerjaan = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TPEKERJAAN = New System.Windows.Forms.TextBox()
        Me.btnCariPekerjaan = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TKELUHAN = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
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
        Me.Label2.Text = "Nomor Kartu Keluarga"
        Me.Label2.Name = "Label2"
        Me.Label2.TabIndex = 3
        '
        'TNOMORKARTUKELUARGA
        '
        Me.TNOMORKARTUKELUARGA.Location = New System.Drawing.Point(137, 42)
        Me.TNOMORKARTUKELUARGA.Size = New System.Drawing.Size(220, 23)
        Me.TNOMORKARTUKELUARGA.ReadOnly = True
        Me.TNOMORKARTUKELUARGA.Name = "TNOMORKARTUKELUARGA"
        Me.TNOMORKARTUKELUARGA.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 75)
        Me.Label3.Text = "Nama Kepala Keluarga"
        Me.Label3.Name = "Label3"
        Me.Label3.TabIndex = 5
        '
        'TNAMAKEPALAKELUARGA
        '
        Me.TNAMAKEPALAKELUARGA.Location = New System.Drawing.Point(137, 72)
        Me.TNAMAKEPALAKELUARGA.Size = New System.Drawing.Size(220, 23)
        Me.TNAMAKEPALAKELUARGA.ReadOnly = True
        Me.TNAMAKEPALAKELUARGA.Name = "TNAMAKEPALAKELUARGA"
        Me.TNAMAKEPALAKELUARGA.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 105)
        Me.Label4.Text = "Desa"
        Me.Label4.Name = "Label4"
        Me.Label4.TabIndex = 7
        '
        'TDESA
        '
        Me.TDESA.Location = New System.Drawing.Point(137, 102)
        Me.TDESA.Size = New System.Drawing.Size(220, 23)
        Me.TDESA.ReadOnly = True
        Me.TDESA.Name = "TDESA"
        Me.TDESA.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(12, 135)
        Me.Label5.Text = "RT"
        Me.Label5.Name = "Label5"
        Me.Label5.TabIndex = 9
        '
        'TRT
        '
        Me.TRT.Location = New System.Drawing.Point(137, 132)
        Me.TRT.Size = New System.Drawing.Size(60, 23)
        Me.TRT.ReadOnly = True
        Me.TRT.Name = "TRT"
        Me.TRT.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(207, 135)
        Me.Label6.Text = "RW"
        Me.Label6.Name = "Label6"
        Me.Label6.TabIndex = 11
        '
        'TRW
        '
        Me.TRW.Location = New System.Drawing.Point(237, 132)
        Me.TRW.Size = New System.Drawing.Size(60, 23)
        Me.TRW.ReadOnly = True
        Me.TRW.Name = "TRW"
        Me.TRW.TabIndex = 12
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(12, 165)
        Me.Label7.Text = "Status Hubungan"
        Me.Label7.Name = "Label7"
        Me.Label7.TabIndex = 13
        '
        'TSTATUSHUBUNGAN
        '
        Me.TSTATUSHUBUNGAN.Location = New System.Drawing.Point(137, 162)
        Me.TSTATUSHUBUNGAN.Size = New System.Drawing.Size(220, 23)
        Me.TSTATUSHUBUNGAN.ReadOnly = True
        Me.TSTATUSHUBUNGAN.Name = "TSTATUSHUBUNGAN"
        Me.TSTATUSHUBUNGAN.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(12, 195)
        Me.Label8.Text = "Nomor Rekam Medis"
        Me.Label8.Name = "Label8"
        Me.Label8.TabIndex = 15
        '
        'TREKAMMEDIS
        '
        Me.TREKAMMEDIS.Location = New System.Drawing.Point(137, 192)
        Me.TREKAMMEDIS.Size = New System.Drawing.Size(220, 23)
        Me.TREKAMMEDIS.Name = "TREKAMMEDIS"
        Me.TREKAMMEDIS.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(12, 225)
        Me.Label9.Text = "Nama Lengkap"
        Me.Label9.Name = "Label9"
        Me.Label9.TabIndex = 17
        '
        'TNAMALENGKAP
        '
        Me.TNAMALENGKAP.Location = New System.Drawing.Point(137, 222)
        Me.TNAMALENGKAP.Size = New System.Drawing.Size(220, 23)
        Me.TNAMALENGKAP.Name = "TNAMALENGKAP"
        Me.TNAMALENGKAP.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(12, 255)
        Me.Label10.Text = "Jenis Kelamin"
        Me.Label10.Name = "Label10"
        Me.Label10.TabIndex = 19
        '
        'CMBJENISKELAMIN
        '
        Me.CMBJENISKELAMIN.Location = New System.Drawing.Point(137, 252)
        Me.CMBJENISKELAMIN.Size = New System.Drawing.Size(220, 23)
        Me.CMBJENISKELAMIN.Items.AddRange(New Object() {"Laki-laki", "Perempuan"})
        Me.CMBJENISKELAMIN.Name = "CMBJENISKELAMIN"
        Me.CMBJENISKELAMIN.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(12, 285)
        Me.Label11.Text = "Tanggal Lahir"
        Me.Label11.Name = "Label11"
        Me.Label11.TabIndex = 21
        '
        'TTANGGALLAHIR
        '
        Me.TTANGGALLAHIR.Location = New System.Drawing.Point(137, 282)
        Me.TTANGGALLAHIR.Size = New System.Drawing.Size(220, 23)
        Me.TTANGGALLAHIR.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.TTANGGALLAHIR.Name = "TTANGGALLAHIR"
        Me.TTANGGALLAHIR.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 315)
        Me.Label12.Text = "Umur"
        Me.Label12.Name = "Label12"
        Me.Label12.TabIndex = 23
        '
        'TUMUR
        '
        Me.TUMUR.Location = New System.Drawing.Point(137, 312)
        Me.TUMUR.Size = New System.Drawing.Size(60, 23)
        Me.TUMUR.Name = "TUMUR"
        Me.TUMUR.TabIndex = 24
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(450, 15)
        Me.Label13.Text = "Tanggal Kunjung"
        Me.Label13.Name = "Label13"
        Me.Label13.TabIndex = 25
        '
        'TTANGGALKUNJUNG
        '
        Me.TTANGGALKUNJUNG.Location = New System.Drawing.Point(575, 12)
        Me.TTANGGALKUNJUNG.Size = New System.Drawing.Size(220, 23)
        Me.TTANGGALKUNJUNG.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.TTANGGALKUNJUNG.Name = "TTANGGALKUNJUNG"
        Me.TTANGGALKUNJUNG.TabIndex = 26
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(450, 45)
        Me.Label14.Text = "Jenis Kunjungan"
        Me.Label14.Name = "Label14"
        Me.Label14.TabIndex = 27
        '
        'TJENISKUNJUNGAN
        '
        Me.TJENISKUNJUNGAN.Location = New System.Drawing.Point(575, 42)
        Me.TJENISKUNJUNGAN.Size = New System.Drawing.Size(220, 23)
        Me.TJENISKUNJUNGAN.ReadOnly = True
        Me.TJENISKUNJUNGAN.Name = "TJENISKUNJUNGAN"
        Me.TJENISKUNJUNGAN.TabIndex = 28
        '
        'btnCariJenisKunjungan
        '
        Me.btnCariJenisKunjungan.Location = New System.Drawing.Point(799, 41)
        Me.btnCariJenisKunjungan.Size = New System.Drawing.Size(30, 25)
        Me.btnCariJenisKunjungan.Text = "..."
        Me.btnCariJenisKunjungan.Name = "btnCariJenisKunjungan"
        Me.btnCariJenisKunjungan.TabIndex = 29
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(450, 75)
        Me.Label15.Text = "Jenis Perawatan"
        Me.Label15.Name = "Label15"
        Me.Label15.TabIndex = 30
        '
        'TJENISPERAWATAN
        '
        Me.TJENISPERAWATAN.Location = New System.Drawing.Point(575, 72)
        Me.TJENISPERAWATAN.Size = New System.Drawing.Size(220, 23)
        Me.TJENISPERAWATAN.ReadOnly = True
        Me.TJENISPERAWATAN.Name = "TJENISPERAWATAN"
        Me.TJENISPERAWATAN.TabIndex = 31
        '
        'btnCariJenisPerawatan
        '
        Me.btnCariJenisPerawatan.Location = New System.Drawing.Point(799, 71)
        Me.btnCariJenisPerawatan.Size = New System.Drawing.Size(30, 25)
        Me.btnCariJenisPerawatan.Text = "..."
        Me.btnCariJenisPerawatan.Name = "btnCariJenisPerawatan"
        Me.btnCariJenisPerawatan.TabIndex = 32
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(450, 105)
        Me.Label16.Text = "Kamar Inap"
        Me.Label16.Name = "Label16"
        Me.Label16.TabIndex = 33
        '
        'TKAMARINAP
        '
        Me.TKAMARINAP.Location = New System.Drawing.Point(575, 102)
        Me.TKAMARINAP.Size = New System.Drawing.Size(220, 23)
        Me.TKAMARINAP.ReadOnly = True
        Me.TKAMARINAP.Name = "TKAMARINAP"
        Me.TKAMARINAP.TabIndex = 34
        '
        'btnCariKamar
        '
        Me.btnCariKamar.Location = New System.Drawing.Point(799, 101)
        Me.btnCariKamar.Size = New System.Drawing.Size(30, 25)
        Me.btnCariKamar.Text = "..."
        Me.btnCariKamar.Name = "btnCariKamar"
        Me.btnCariKamar.TabIndex = 35
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(450, 135)
        Me.Label17.Text = "Jenis Pelayanan"
        Me.Label17.Name = "Label17"
        Me.Label17.TabIndex = 36
        '
        'TJENISPELAYANAN
        '
        Me.TJENISPELAYANAN.Location = New System.Drawing.Point(575, 132)
        Me.TJENISPELAYANAN.Size = New System.Drawing.Size(220, 23)
        Me.TJENISPELAYANAN.ReadOnly = True
        Me.TJENISPELAYANAN.Name = "TJENISPELAYANAN"
        Me.TJENISPELAYANAN.TabIndex = 37
        '
        'btnCariJenisPelayanan
        '
        Me.btnCariJenisPelayanan.Location = New System.Drawing.Point(799, 131)
        Me.btnCariJenisPelayanan.Size = New System.Drawing.Size(30, 25)
        Me.btnCariJenisPelayanan.Text = "..."
        Me.btnCariJenisPelayanan.Name = "btnCariJenisPelayanan"
        Me.btnCariJenisPelayanan.TabIndex = 38
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(450, 165)
        Me.Label18.Text = "Poli Klinik"
        Me.Label18.Name = "Label18"
        Me.Label18.TabIndex = 39
        '
        'TPOLIKLINIK
        '
        Me.TPOLIKLINIK.Location = New System.Drawing.Point(575, 162)
        Me.TPOLIKLINIK.Size = New System.Drawing.Size(220, 23)
        Me.TPOLIKLINIK.ReadOnly = True
        Me.TPOLIKLINIK.Name = "TPOLIKLINIK"
        Me.TPOLIKLINIK.TabIndex = 40
        '
        'btnCariPoliKlinik
        '
        Me.btnCariPoliKlinik.Location = New System.Drawing.Point(799, 161)
        Me.btnCariPoliKlinik.Size = New System.Drawing.Size(30, 25)
        Me.btnCariPoliKlinik.Text = "..."
        Me.btnCariPoliKlinik.Name = "btnCariPoliKlinik"
        Me.btnCariPoliKlinik.TabIndex = 41
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(450, 195)
        Me.Label19.Text = "Jenis Pekerjaan"
        Me.Label19.Name = "Label19"
        Me.Label19.TabIndex = 42
        '
        'TJENISPEKERJAAN
        '
        Me.TJENISPEKERJAAN.Location = New System.Drawing.Point(575, 192)
        Me.TJENISPEKERJAAN.Size = New System.Drawing.Size(220, 23)
        Me.TJENISPEKERJAAN.ReadOnly = True
        Me.TJENISPEKERJAAN.Name = "TJENISPEKERJAAN"
        Me.TJENISPEKERJAAN.TabIndex = 43
        '
        'btnCariJenisPekerjaan
        '
        Me.btnCariJenisPekerjaan.Location = New System.Drawing.Point(799, 191)
        Me.btnCariJenisPekerjaan.Size = New System.Drawing.Size(30, 25)
        Me.btnCariJenisPekerjaan.Text = "..."
        Me.btnCariJenisPekerjaan.Name = "btnCariJenisPekerjaan"
        Me.btnCariJenisPekerjaan.TabIndex = 44
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(450, 225)
        Me.Label20.Text = "Pekerjaan"
        Me.Label20.Name = "Label20"
        Me.Label20.TabIndex = 45
        '
        'TPEKERJAAN
        '
        Me.TPEKERJAAN.Location = New System.Drawing.Point(575, 222)
        Me.TPEKERJAAN.Size = New System.Drawing.Size(220, 23)
        Me.TPEKERJAAN.ReadOnly = True
        Me.TPEKERJAAN.Name = "TPEKERJAAN"
        Me.TPEKERJAAN.TabIndex = 46
        '
        'btnCariPekerjaan
        '
        Me.btnCariPekerjaan.Location = New System.Drawing.Point(799, 221)
        Me.btnCariPekerjaan.Size = New System.Drawing.Size(30, 25)
        Me.btnCariPekerjaan.Text = "..."
        Me.btnCariPekerjaan.Name = "btnCariPekerjaan"
        Me.btnCariPekerjaan.TabIndex = 47
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(450, 255)
        Me.Label21.Text = "Keluhan"
        Me.Label21.Name = "Label21"
        Me.Label21.TabIndex = 48
        '
        'TKELUHAN
        '
        Me.TKELUHAN.Location = New System.Drawing.Point(575, 252)
        Me.TKELUHAN.Size = New System.Drawing.Size(220, 80)
        Me.TKELUHAN.Multiline = True
        Me.TKELUHAN.Name = "TKELUHAN"
        Me.TKELUHAN.TabIndex = 49
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(12, 375)
        Me.Label22.Text = "Kunjungan Sebelumnya"
        Me.Label22.Name = "Label22"
        Me.Label22.TabIndex = 50
        '
        'ThisGridView
        '
        Me.ThisGridView.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.ThisGridView.BackgroundColor = System.Drawing.Color.White
        Me.ThisGridView.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.ThisGridView.MultiSelect = False
        Me.ThisGridView.RowHeadersWidth = 70
        Me.ThisGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ThisGridView.Location = New System.Drawing.Point(12, 400)
        Me.ThisGridView.Size = New System.Drawing.Size(816, 190)
        Me.ThisGridView.Name = "ThisGridView"
        Me.ThisGridView.TabIndex = 51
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
        Me.ToolStrip1.TabIndex = 53
        '
        'Pasien_Lama_Popup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(840, 640)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TNOMORINDEK)
        Me.Controls.Add(Me.btnCariPasien)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TNOMORKARTUKELUARGA)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TNAMAKEPALAKELUARGA)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TDESA)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TRT)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.TRW)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.TSTATUSHUBUNGAN)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TREKAMMEDIS)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TNAMALENGKAP)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.CMBJENISKELAMIN)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TTANGGALLAHIR)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.TUMUR)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TTANGGALKUNJUNG)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TJENISKUNJUNGAN)
        Me.Controls.Add(Me.btnCariJenisKunjungan)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TJENISPERAWATAN)
        Me.Controls.Add(Me.btnCariJenisPerawatan)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TKAMARINAP)
        Me.Controls.Add(Me.btnCariKamar)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.TJENISPELAYANAN)
        Me.Controls.Add(Me.btnCariJenisPelayanan)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.TPOLIKLINIK)
        Me.Controls.Add(Me.btnCariPoliKlinik)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.TJENISPEKERJAAN)
        Me.Controls.Add(Me.btnCariJenisPekerjaan)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.TPEKERJAAN)
        Me.Controls.Add(Me.btnCariPekerjaan)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.TKELUHAN)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.ThisGridView)
        Me.Controls.Add(Me.ToolStrip1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Name = "Pasien_Lama_Popup"
        Me.Text = "Registrasi Pasien Lama"
        CType(Me.ThisGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TNOMORINDEK As System.Windows.Forms.TextBox
    Friend WithEvents btnCariPasien As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TNOMORKARTUKELUARGA As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TNAMAKEPALAKELUARGA As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TDESA As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TRT As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TRW As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TSTATUSHUBUNGAN As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TREKAMMEDIS As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TNAMALENGKAP As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CMBJENISKELAMIN As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TTANGGALLAHIR As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TUMUR As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TTANGGALKUNJUNG As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TJENISKUNJUNGAN As System.Windows.Forms.TextBox
    Friend WithEvents btnCariJenisKunjungan As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TJENISPERAWATAN As System.Windows.Forms.TextBox
    Friend WithEvents btnCariJenisPerawatan As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TKAMARINAP As System.Windows.Forms.TextBox
    Friend WithEvents btnCariKamar As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TJENISPELAYANAN As System.Windows.Forms.TextBox
    Friend WithEvents btnCariJenisPelayanan As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TPOLIKLINIK As System.Windows.Forms.TextBox
    Friend WithEvents btnCariPoliKlinik As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TJENISPEKERJAAN As System.Windows.Forms.TextBox
    Friend WithEvents btnCariJenisPekerjaan As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TPEKERJAAN As System.Windows.Forms.TextBox
    Friend WithEvents btnCariPekerjaan As System.Windows.Forms.Button
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TKELUHAN As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Public WithEvents ThisGridView As System.Windows.Forms.DataGridView
    Friend WithEvents btnSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
End Class
