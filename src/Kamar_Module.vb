''' <summary>
''' Fills a grid with rooms from kamar.php; the trailing 6 and 7 are the id columns that Kamar_List
''' reads last.
''' </summary>
Module Kamar_Module
    Public Sub ThisLoadRuangan(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisRuanganField)("kamar.php?aksi=view", ThisGrid, ThisSerach, Frm, 5, "id,Kode Kamar,Nama Kamar,Grup Kamar,Kelas Kamar,Keterangan", "10,150,250,200,200,300", 6, 7)
    End Sub
End Module
