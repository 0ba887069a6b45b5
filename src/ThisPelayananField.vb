''' <summary>
''' Plain data holder with fourteen auto-implemented String properties and no behavior; every value,
''' including pelayanan_id, pasien_id and pasien_umur, is kept as text, so callers needing numbers
''' must parse them, and unset properties stay Nothing.
''' </summary>
Public Class ThisPelayananField
    Public Property pelayanan_id As String
    Public Property pelayanan_nomor As String
    Public Property pasien_nomor_indek As String
    Public Property pasien_nama As String
    Public Property pasien_nomor_rekam_medis As String
    Public Property pasien_umur As String
    Public Property pasien_keluhan As String
    Public Property pelayanan_terapi As String
    Public Property jenis_pelayanan_nama As String
    Public Property jenis_kunjungan_nama As String
    Public Property poliklinik_nama As String
    Public Property desa_nama As String
    Public Property kecamatan_nama As String
    Public Property pasien_id As String
End Class
