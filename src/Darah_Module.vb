''' <summary>
''' Loads darah.php's view action into the given grid through ThisLoadGrid, with four column
''' captions and widths.
''' </summary>
Module Darah_Module
    Public Sub ThisLoadDarah(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisDarahField)("darah.php?aksi=view", ThisGrid, ThisSerach, Frm, 3, "id,Kode Golongan Darah,Nama Golongan Darah,Keterangan", "10,150,300,300")
    End Sub
End Module
