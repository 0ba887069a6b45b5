''' <summary>
''' Holds four plain string properties for one jenis_perawatan record, with no checks or behaviour.
''' </summary>
Public Class ThisJenisPerawatanField
    Public Property jenis_perawatan_id As String
    Public Property jenis_perawatan_kode As String
    Public Property jenis_perawatan_nama As String
    Public Property jenis_perawatan_keterangan As String
End Class
