''' <summary>
''' Loads hubungankeluarga.php's view action with five captions and five widths, one more column
''' than most loaders here.
''' </summary>
Module Hubungan_Keluarga_Module
    Public Sub ThisLoadHubunganKeluarga(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisHubunganKeluargaField)("hubungankeluarga.php?aksi=view", ThisGrid, ThisSerach, Frm, 4, "id,Kode Hubungan,Nama Hubungan,Nomor,Keterangan", "10,150,300,100,300")
    End Sub
End Module
