''' <summary>
''' Village row; kecamatan_id comes last, as the hidden column 4.
''' </summary>
Public Class ThisDesaField
    Public Property desa_id As String
    Public Property desa_kode As String
    Public Property desa_nama As String
    Public Property kecamatan_nama As String
    Public Property kecamatan_id As String
End Class
