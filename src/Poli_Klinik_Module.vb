''' <summary>
''' Fills a grid with poli klinik rows from poliklinik.php, under four headers and matching column
''' widths.
''' </summary>
Module Poli_Klinik_Module
    Public Sub ThisLoadPoliKlinik(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisPoliKlinikField)("poliklinik.php?aksi=view", ThisGrid, ThisSerach, Frm, 3, "id,Kode Poli Klinik,Nama Poli Klinik,Keterangan", "10,150,300,300")
    End Sub
End Module
