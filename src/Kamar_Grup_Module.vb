''' <summary>
''' Loads grupkamar.php's view action through ThisLoadGrid with four column captions and their
''' widths.
''' </summary>
Module Kamar_Grup_Module
    Public Sub ThisLoadGrupKamar(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisKamarGrupField)("grupkamar.php?aksi=view", ThisGrid, ThisSerach, Frm, 3, "id,Kode Grup Kamar,Nama Grup Kamar,Keterangan", "10,150,300,300")
    End Sub
End Module
