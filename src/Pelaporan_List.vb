''' <summary>
''' Shows server-built reports of several kinds in the ThisPreview control, for either the current
''' month or a month and year the user picks. Each report button, and Load for "kegiatan", stores a
''' kind key in ThisParam and loads that kind for the current month. btnTampilkan later reloads
''' whichever kind ThisParam names, using the chosen month and year. Every load clears the shared
''' CreateItemData, adds "bulan" and "tahun", and hands ThisPreview, an http URL built on
''' ThisServer, and the form to ThisLoadPelaporan. The URL for a kind is written twice, once in its
''' button and once in its btnTampilkan branch, so the two copies must stay identical.
''' </summary>
Public Class Pelaporan_List
    ''' <summary>
    ''' Holds the chosen month as a number without a leading zero, "1" to "12". The buttons instead
    ''' send Format(Now, "MM"), so in March a button sends "03" while btnTampilkan sends "3".
    ''' </summary>
    Private ThisNumberMonth As String
    ''' <summary>
    ''' Report kind key, compared as exact text in btnTampilkan. A key set here that has no branch
    ''' there makes btnTampilkan load nothing.
    ''' </summary>
    Private ThisParam As String
    Private Sub Pelaporan_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Starts on the same report, with the same key, as btnKegiatan, so btnTampilkan works
        ' before any button is pressed.
        ThisParam = "kegiatan"
        ' Cleared first so it holds only the two entries added next, whatever an earlier load left
        ' in it.
        CreateItemData.Clear()
        ' "MM" gives a two-digit month and "yyyy" a four-digit year, both from the local clock.
        CreateItemData.Add("bulan", Format(Now, "MM"))
        CreateItemData.Add("tahun", Format(Now, "yyyy"))
        ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/lapkegiatan.php?aksi=kegiatan", Me)
    End Sub

    Private Sub CMBBULAN_DropDown(sender As Object, e As EventArgs) Handles CMBBULAN.DropDown
        ' The list is rebuilt on every opening; without Clear it would grow by twelve names each
        ' time. These names must match the ones btnTampilkan maps, including the spelling
        ' "Febuari", or that month is rejected.
        CMBBULAN.Items.Clear()
        CMBBULAN.Items.Add("Januari")
        CMBBULAN.Items.Add("Febuari")
        CMBBULAN.Items.Add("Maret")
        CMBBULAN.Items.Add("April")
        CMBBULAN.Items.Add("Mei")
        CMBBULAN.Items.Add("Juni")
        CMBBULAN.Items.Add("Juli")
        CMBBULAN.Items.Add("Agustus")
        CMBBULAN.Items.Add("September")
        CMBBULAN.Items.Add("Oktober")
        CMBBULAN.Items.Add("November")
        CMBBULAN.Items.Add("Desember")
    End Sub

    Private Sub btnPreview_Click(sender As Object, e As EventArgs) Handles btnPreview.Click
        ' Only opens the dialog for what ThisPreview already holds; nothing is reloaded.
        ThisPreview.ShowPrintPreviewDialog()
    End Sub

    Private Sub btnKunjunganBaru_Click(sender As Object, e As EventArgs) Handles btnKunjunganBaru.Click
        ' Each report button follows this pattern: store the key btnTampilkan looks for, then load
        ' the current month. The key text must match its btnTampilkan branch exactly.
        ThisParam = "kunjungan baru"
        CreateItemData.Clear()
        CreateItemData.Add("bulan", Format(Now, "MM"))
        CreateItemData.Add("tahun", Format(Now, "yyyy"))
        ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporankunjungan.php?aksi=laporankunjungan", Me)
    End Sub

    Private Sub btnKununganLama_Click(sender As Object, e As EventArgs) Handles btnKununganLama.Click
        ThisParam = "kunjungan lama"
        CreateItemData.Clear()
        CreateItemData.Add("bulan", Format(Now, "MM"))
        CreateItemData.Add("tahun", Format(Now, "yyyy"))
        ' Uses the same aksi value as the "kunjungan baru" report but a different script.
        ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporankunjunganlama.php?aksi=laporankunjungan", Me)
    End Sub

    Private Sub btnPelayanan_Click(sender As Object, e As EventArgs) Handles btnPelayanan.Click
        ThisParam = "pelayanan"
        CreateItemData.Clear()
        CreateItemData.Add("bulan", Format(Now, "MM"))
        CreateItemData.Add("tahun", Format(Now, "yyyy"))
        ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporanpelayanan.php?aksi=laporanpelayanan", Me)
    End Sub

    Private Sub btnKegiatan_Click(sender As Object, e As EventArgs) Handles btnKegiatan.Click
        ThisParam = "kegiatan"
        CreateItemData.Clear()
        CreateItemData.Add("bulan", Format(Now, "MM"))
        CreateItemData.Add("tahun", Format(Now, "yyyy"))
        ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/lapkegiatan.php?aksi=kegiatan", Me)
    End Sub

    Private Sub btnKebutuhanObat_Click(sender As Object, e As EventArgs) Handles btnKebutuhanObat.Click
        ' Key and URL must match the "kebutuhan obat" branch in btnTampilkan.
        ThisParam = "kebutuhan obat"
        CreateItemData.Clear()
        CreateItemData.Add("bulan", Format(Now, "MM"))
        CreateItemData.Add("tahun", Format(Now, "yyyy"))
        ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporanobat.php?aksi=laporanobat", Me)
    End Sub

    Private Sub btnPBInonPBI_Click(sender As Object, e As EventArgs) Handles btnPBInonPBI.Click
        ' The key "pbi" is shorter than the button name, so search for "pbi" when changing it.
        ThisParam = "pbi"
        CreateItemData.Clear()
        CreateItemData.Add("bulan", Format(Now, "MM"))
        CreateItemData.Add("tahun", Format(Now, "yyyy"))
        ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporanPBIdanNonPBI.php?aksi=laporan", Me)
    End Sub

    Private Sub btnRujukan_Click(sender As Object, e As EventArgs) Handles btnRujukan.Click
        ' Key and URL must match the "rujukan" branch in btnTampilkan.
        ThisParam = "rujukan"
        CreateItemData.Clear()
        CreateItemData.Add("bulan", Format(Now, "MM"))
        CreateItemData.Add("tahun", Format(Now, "yyyy"))
        ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporanrujukan.php?aksi=laporan", Me)
    End Sub

    Private Sub btnPekerjaan_Click(sender As Object, e As EventArgs) Handles btnPekerjaan.Click
        ThisParam = "pekerjaan"
        CreateItemData.Clear()
        CreateItemData.Add("bulan", Format(Now, "MM"))
        CreateItemData.Add("tahun", Format(Now, "yyyy"))
        ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporanpekerjaan.php?aksi=laporan", Me)
    End Sub

    Private Sub btnPoli_Click(sender As Object, e As EventArgs) Handles btnPoli.Click
        ' The key "kunjungan poli" differs from the button name btnPoli.
        ThisParam = "kunjungan poli"
        CreateItemData.Clear()
        CreateItemData.Add("bulan", Format(Now, "MM"))
        CreateItemData.Add("tahun", Format(Now, "yyyy"))
        ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporanperpoli.php?aksi=laporan", Me)
    End Sub

    Private Sub btnTampilkan_Click(sender As Object, e As EventArgs) Handles btnTampilkan.Click
        ' The year is passed on exactly as typed; the month must be one of the list's names.
        If CMBBULAN.Text = "" Or TTAHUN.Text = "" Then
            MsgBox("Bulan dan tahun tidak boleh kosong", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        Else
            ' Maps the month name to its number, for example "Oktober" to "10". Text that matches
            ' none of the names gets a message and loads nothing.
            ThisNumberMonth = ""
            If CMBBULAN.Text = "Januari" Then
                ThisNumberMonth = "1"
            ElseIf CMBBULAN.Text = "Febuari" Then
                ThisNumberMonth = "2"
            ElseIf CMBBULAN.Text = "Maret" Then
                ThisNumberMonth = "3"
            ElseIf CMBBULAN.Text = "April" Then
                ThisNumberMonth = "4"
            ElseIf CMBBULAN.Text = "Mei" Then
                ThisNumberMonth = "5"
            ElseIf CMBBULAN.Text = "Juni" Then
                ThisNumberMonth = "6"
            ElseIf CMBBULAN.Text = "Juli" Then
                ThisNumberMonth = "7"
            ElseIf CMBBULAN.Text = "Agustus" Then
                ThisNumberMonth = "8"
            ElseIf CMBBULAN.Text = "September" Then
                ThisNumberMonth = "9"
            ElseIf CMBBULAN.Text = "Oktober" Then
                ThisNumberMonth = "10"
            ElseIf CMBBULAN.Text = "November" Then
                ThisNumberMonth = "11"
            ElseIf CMBBULAN.Text = "Desember" Then
                ThisNumberMonth = "12"
            End If
            ' Reached when the text was typed rather than picked, or was misspelt. For example,
            ' "Februari" finds no match and is rejected here.
            If ThisNumberMonth = "" Then
                MsgBox("Pilih bulan dari daftar", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
                Exit Sub
            End If
            ' Picks the report last chosen by a button or by Load. The month and year replace the
            ' current-month values that the button sent.
            If ThisParam = "kunjungan baru" Then
                CreateItemData.Clear()
                CreateItemData.Add("bulan", ThisNumberMonth)
                CreateItemData.Add("tahun", TTAHUN.Text)
                ' Must stay the same URL as in btnKunjunganBaru_Click.
                ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporankunjungan.php?aksi=laporankunjungan", Me)
            ElseIf ThisParam = "kunjungan lama" Then
                CreateItemData.Clear()
                CreateItemData.Add("bulan", ThisNumberMonth)
                CreateItemData.Add("tahun", TTAHUN.Text)
                ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporankunjunganlama.php?aksi=laporankunjungan", Me)
            ElseIf ThisParam = "pelayanan" Then
                CreateItemData.Clear()
                CreateItemData.Add("bulan", ThisNumberMonth)
                CreateItemData.Add("tahun", TTAHUN.Text)
                ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporanpelayanan.php?aksi=laporanpelayanan", Me)
            ElseIf ThisParam = "kegiatan" Then
                CreateItemData.Clear()
                CreateItemData.Add("bulan", ThisNumberMonth)
                CreateItemData.Add("tahun", TTAHUN.Text)
                ' Also the report reloaded when no button has been pressed since Load.
                ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/lapkegiatan.php?aksi=kegiatan", Me)
            ElseIf ThisParam = "kebutuhan obat" Then
                CreateItemData.Clear()
                CreateItemData.Add("bulan", ThisNumberMonth)
                CreateItemData.Add("tahun", TTAHUN.Text)
                ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporanobat.php?aksi=laporanobat", Me)
            ElseIf ThisParam = "pbi" Then
                CreateItemData.Clear()
                CreateItemData.Add("bulan", ThisNumberMonth)
                CreateItemData.Add("tahun", TTAHUN.Text)
                ' Must stay the same URL as in btnPBInonPBI_Click.
                ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporanPBIdanNonPBI.php?aksi=laporan", Me)
            ElseIf ThisParam = "rujukan" Then
                CreateItemData.Clear()
                CreateItemData.Add("bulan", ThisNumberMonth)
                CreateItemData.Add("tahun", TTAHUN.Text)
                ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporanrujukan.php?aksi=laporan", Me)
            ElseIf ThisParam = "pekerjaan" Then
                ThisParam = "pekerjaan"
                CreateItemData.Clear()
                CreateItemData.Add("bulan", ThisNumberMonth)
                CreateItemData.Add("tahun", TTAHUN.Text)
                ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporanpekerjaan.php?aksi=laporan", Me)
            ElseIf ThisParam = "kunjungan poli" Then
                CreateItemData.Clear()
                CreateItemData.Add("bulan", ThisNumberMonth)
                CreateItemData.Add("tahun", TTAHUN.Text)
                ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporanperpoli.php?aksi=laporan", Me)
            ElseIf ThisParam = "hasil diagnosa" Then
                CreateItemData.Clear()
                CreateItemData.Add("bulan", ThisNumberMonth)
                CreateItemData.Add("tahun", TTAHUN.Text)
                ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporandiagnosa.php?aksi=laporandiagnosa", Me)
            End If
        End If
    End Sub

    Private Sub btnDiagnosaLapor_Click(sender As Object, e As EventArgs) Handles btnDiagnosaLapor.Click
        ' Stores the key matched by the last branch of btnTampilkan, so a filtered reload stays on
        ' the diagnosis report.
        ThisParam = "hasil diagnosa"
        CreateItemData.Clear()
        CreateItemData.Add("bulan", Format(Now, "MM"))
        CreateItemData.Add("tahun", Format(Now, "yyyy"))
        ThisLoadPelaporan(ThisPreview, "http://" & ThisServer & "/AppPuskesmasli/laporandiagnosa.php?aksi=laporandiagnosa", Me)
    End Sub
End Class
