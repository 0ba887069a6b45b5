''' <summary>
''' Carries a kabupaten's id, code and name with its propinsi name and id, all as strings.
''' </summary>
Public Class ThisKabupatenField
    Public Property kabupaten_id As String
    Public Property kabupaten_kode As String
    Public Property kabupaten_nama As String
    Public Property propinsi_nama As String
    Public Property propinsi_id As String
End Class
