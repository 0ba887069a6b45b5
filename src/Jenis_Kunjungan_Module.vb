''' <summary>
''' Loads jeniskunjungan.php's view action through ThisLoadGrid with four column captions and their
''' widths.
''' </summary>
Module Jenis_Kunjungan_Module
    Public Sub ThisLoadJenisKunjungan(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisJenisKunjunganField)("jeniskunjungan.php?aksi=view", ThisGrid, ThisSerach, Frm, 3, "id,Kode Jenis Kunjungan,Nama Jenis Kunjungan,Keterangan", "10,150,300,300")
    End Sub
End Module
