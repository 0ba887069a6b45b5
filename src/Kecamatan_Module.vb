''' <summary>
''' Fills a grid with districts from kecamatan.php; the trailing 4 is the regency-id column that
''' Kecamatan_List reads.
''' </summary>
Module Kecamatan_Module
    Public Sub ThisLoadKecamatan(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisKecamatanField)("kecamatan.php?aksi=view", ThisGrid, ThisSerach, Frm, 3, "id,Kode Kecamatan,Nama Kecamatan,Kabupaten", "10,150,300,300", 4)
    End Sub
End Module
