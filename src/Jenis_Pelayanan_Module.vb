''' <summary>
''' Loads jenispelayanan.php's view action through ThisLoadGrid with four column captions and their
''' widths.
''' </summary>
Module Jenis_Pelayanan_Module
    Public Sub ThisLoadJenisPelayanan(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisJenisPelayananField)("jenispelayanan.php?aksi=view", ThisGrid, ThisSerach, Frm, 3, "id,Kode Jenis Pelayanan,Nama Jenis Pelayanan,Keterangan", "10,150,300,300")
    End Sub
End Module
