''' <summary>
''' Drug row; satuan_obat_id is last, column 5, which the drug loader hides.
''' </summary>
Public Class ThisObatField
    Public Property obat_id As String
    Public Property obat_kode As String
    Public Property obat_nama As String
    Public Property satuan_obat_nama As String
    Public Property obat_keterangan As String
    Public Property satuan_obat_id As String
End Class
