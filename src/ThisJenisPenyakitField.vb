''' <summary>
''' Holds the jenis_penyakit id, kode, nama and keterangan values as four string properties.
''' </summary>
Public Class ThisJenisPenyakitField
    Public Property jenis_penyakit_id As String
    Public Property jenis_penyakit_kode As String
    Public Property jenis_penyakit_nama As String
    Public Property jenis_penyakit_keterangan As String
End Class
