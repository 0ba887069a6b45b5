''' <summary>
''' Loads jabatan.php's view action into the grid with four captions and widths.
''' </summary>
Module Jabatan_Module
    Public Sub ThisLoadJabatan(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisJabatanField)("jabatan.php?aksi=view", ThisGrid, ThisSerach, Frm, 3, "id,Kode Jabatan,Nama Jabatan,Keterangan", "10,150,300,300")
    End Sub
End Module
