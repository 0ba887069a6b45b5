''' <summary>
''' Loads kabupaten.php's view action with four captions and widths, plus the same trailing 4 that
''' the desa loader passes.
''' </summary>
Module Kabupaten_Module
    Public Sub ThisLoadKabupaten(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisKabupatenField)("kabupaten.php?aksi=view", ThisGrid, ThisSerach, Frm, 3, "id,Kode Kabupaten,Nama Kabupaten,Propinsi", "10,150,300,300", 4)
    End Sub
End Module
