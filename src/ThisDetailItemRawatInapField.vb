''' <summary>
''' One charged inpatient item: its id, the tariff name in column 1, and the price.
''' </summary>
Public Class ThisDetailItemRawatInapField
    Public Property pelayanan_detail_id As String
    Public Property tarif_pelayanan_nama As String
    Public Property tarif_pelayanan_harga As String
End Class
