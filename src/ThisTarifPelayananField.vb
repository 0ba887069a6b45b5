''' <summary>
''' Service tariff row. Its property order gives the column indexes Tarif_Pelayanan_List reads on
''' edit, from 0 for the id through 8 for tarif_jenis_id, the hidden column.
''' </summary>
Public Class ThisTarifPelayananField
    Public Property tarif_pelayanan_id As String
    Public Property tarif_pelayanan_kode As String
    Public Property tarif_pelayanan_nama As String
    Public Property tarif_jenis_nama As String
    Public Property tarif_pelayanan_sarana As String
    Public Property tarif_pelayanan_alat As String
    Public Property tarif_pelayanan_harga As String
    Public Property tarif_pelayanan_keterangan As String
    Public Property tarif_jenis_id As String
End Class
