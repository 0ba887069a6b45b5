''' <summary>
''' Plain data holder with four auto-implemented String properties and no behaviour or validation.
''' </summary>
Public Class ThisJenisKunjunganField
    Public Property jenis_kunjungan_id As String
    Public Property jenis_kunjungan_kode As String
    Public Property jenis_kunjungan_nama As String
    Public Property jenis_kunjungan_keterangan As String
End Class
