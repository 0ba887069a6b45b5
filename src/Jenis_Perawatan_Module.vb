''' <summary>
''' Loads jenisperawatan.php's view action through ThisLoadGrid with four column captions and their
''' widths.
''' </summary>
Module Jenis_Perawatan_Module
    Public Sub ThisLoadJenisPerawatan(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisJenisPerawatanField)("jenisperawatan.php?aksi=view", ThisGrid, ThisSerach, Frm, 3, "id,Kode Jenis Perawatan,Nama Jenis Perawatan,Keterangan", "10,150,300,300")
    End Sub
End Module
