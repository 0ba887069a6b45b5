''' <summary>
''' Five String properties with no logic; detail_pelayanan_id and diagnosa_nama also appear in
''' ThisDetailPelayananField.
''' </summary>
Public Class ThisPelayananHistoriField
    Public Property detail_pelayanan_id As String
    Public Property pasien_tanggal_kunjung As String
    Public Property diagnosa_kode As String
    Public Property diagnosa_nama As String
    Public Property pegawai_nama As String
End Class
