''' <summary>
''' Fills a grid with province rows from propinsi.php under the id, code and name headers.
''' </summary>
Module Propinsi_Module
    Public Sub ThisLoadPropinsi(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisPropinsiField)("propinsi.php?aksi=view", ThisGrid, ThisSerach, Frm, 2, "id,Kode Propinsi,Nama Propinsi", "10,150,300")
    End Sub
End Module
