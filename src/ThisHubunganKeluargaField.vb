''' <summary>
''' A record whose string properties ThisLoadGrid can bind, as T, to grid columns.
''' </summary>
Public Class ThisHubunganKeluargaField
    Public Property status_keluarga_id As String
    Public Property status_keluarga_kode As String
    Public Property status_keluarga_nama As String
    Public Property status_keluarga_nomor As String
    Public Property status_keluarga_keterangan As String
End Class
