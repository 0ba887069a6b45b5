''' <summary>
''' Fills a grid with job types from pekerjaanjenis.php; unlike the other loaders here, it passes no
''' trailing column index.
''' </summary>
Module Pekerjaan_Jenis_Module
    Public Sub ThisLoadPekerjaanJenis(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisPekerjaanJenisField)("pekerjaanjenis.php?aksi=view", ThisGrid, ThisSerach, Frm, 3, "id,Kode Jenis Pekerjaan,Nama Jenis Pekerjaan,Keterangan", "10,150,300,300")
    End Sub
End Module
