''' <summary>
''' Plain data holder with four auto-implemented String properties and no logic or validation.
''' </summary>
Public Class ThisDetailPelayananField
    Public Property detail_pelayanan_id As String
    Public Property tarif_pelayanan_nama As String
    Public Property diagnosa_nama As String
    Public Property tarif_pelayanan_harga As String
End Class
