''' <summary>
''' Loads desa.php's view action into the grid with four captions and widths; like the kabupaten
''' loader, it passes an extra trailing 4 that the other loaders omit.
''' </summary>
Module Desa_Module
    Public Sub ThisLoadDesa(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisDesaField)("desa.php?aksi=view", ThisGrid, ThisSerach, Frm, 3, "id,Kode Desa,Nama Desa,Kecamatan", "10,150,300,300", 4)
    End Sub
End Module
