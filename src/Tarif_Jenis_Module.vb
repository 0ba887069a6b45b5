''' <summary>
''' Fills a grid with tariff type rows from tarifjenis.php, for both the list and the select list.
''' </summary>
Module Tarif_Jenis_Module
    Public Sub ThisLoadTarifJenis(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisTarifJenisField)("tarifjenis.php?aksi=view", ThisGrid, ThisSerach, Frm, 3, "id,Kode Jenis Tarif,Nama Jenis Tarif,Keterangan", "10,150,300,300")
    End Sub
End Module
