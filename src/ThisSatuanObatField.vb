''' <summary>
''' Plain data holder with four auto-implemented string properties and no validation.
''' </summary>
Public Class ThisSatuanObatField
    Public Property satuan_obat_id As String
    Public Property satuan_obat_kode As String
    Public Property satuan_obat_nama As String
    Public Property satuan_obat_keterangan As String
End Class
