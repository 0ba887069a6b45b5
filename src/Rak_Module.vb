''' <summary>
''' Fills a grid with rak rows from rak.php under four headers and matching widths.
''' </summary>
Module Rak_Module
    Public Sub ThisLoadRak(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisRakField)("rak.php?aksi=view", ThisGrid, ThisSerach, Frm, 3, "id,Kode Rak,Nama Rak,Keterangan", "10,150,300,300")
    End Sub
End Module
