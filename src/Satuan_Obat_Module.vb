''' <summary>
''' Fills a grid with drug unit rows from satuanobat.php under four headers and their column widths.
''' </summary>
Module Satuan_Obat_Module
    Public Sub ThisLoadSatuanObat(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisSatuanObatField)("satuanobat.php?aksi=view", ThisGrid, ThisSerach, Frm, 3, "id,Kode Satuan,Nama Satuan,Keterangan", "10,150,300,300")
    End Sub
End Module
