''' <summary>
''' Holds one polyclinic record's id, code, name and notes as text properties.
''' </summary>
Public Class ThisPoliKlinikField
    Public Property poliklinik_id As String
    Public Property poliklinik_kode As String
    Public Property poliklinik_nama As String
    Public Property poliklinik_keterangan As String
End Class
