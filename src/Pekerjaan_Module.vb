''' <summary>
''' Fills a grid with jobs from pekerjaan.php; the trailing 5 is the job-type id column that
''' Pekerjaan_List reads.
''' </summary>
Module Pekerjaan_Module
    Public Sub ThisLoadPekerjaan(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisPekerjaanField)("pekerjaan.php?aksi=view", ThisGrid, ThisSerach, Frm, 4, "id,Kode Pekerjaan,Nama Pekerjaan,Jenis Pekerjaan,Keterangan", "10,150,300,300,300", 5)
    End Sub
End Module
