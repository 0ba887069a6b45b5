''' <summary>
''' Loads kelaskamar.php's view action with five captions and widths, including a 150-wide price
''' column.
''' </summary>
Module Kamar_Kelas_Module
    Public Sub ThisLoadKelasKamar(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisKamarKelasField)("kelaskamar.php?aksi=view", ThisGrid, ThisSerach, Frm, 4, "id,Kode Kelas Kamar,Nama Kelas Kamar,Harga,Keterangan", "10,150,300,150,300")
    End Sub
End Module
