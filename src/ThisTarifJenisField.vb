''' <summary>
''' Holds four string properties, one per tarif_jenis field, with no logic.
''' </summary>
Public Class ThisTarifJenisField
    Public Property tarif_jenis_id As String
    Public Property tarif_jenis_kode As String
    Public Property tarif_jenis_nama As String
    Public Property tarif_jenis_keterangan As String
End Class
