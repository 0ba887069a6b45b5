''' <summary>
''' Loads jenispenyakit.php's view action through ThisLoadGrid with four column captions and their
''' widths.
''' </summary>
Module Jenis_Penyakit_Module
    Public Sub ThisLoadJenisPenyakit(ByVal ThisGrid As DataGridView, ByVal ThisSerach As Object, ByVal Frm As Form)
        ThisLoadGrid(Of ThisJenisPenyakitField)("jenispenyakit.php?aksi=view", ThisGrid, ThisSerach, Frm, 3, "id,Kode Jenis Penyakit,Nama Jenis Penyakit,Keterangan", "10,150,300,300")
    End Sub
End Module
