''' <summary>
''' Holds a kecamatan's id, code and name with its kabupaten's name and id.
''' </summary>
Public Class ThisKecamatanField
    Public Property kecamatan_id As String
    Public Property kecamatan_kode As String
    Public Property kecamatan_nama As String
    Public Property kabupaten_nama As String
    Public Property kabupaten_id As String
End Class
