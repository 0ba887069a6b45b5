''' <summary>
''' Two property-only classes carry patient record fields as plain text, with no logic of their own,
''' so any parsing or checking of values such as dates and age is left to callers.
''' </summary>
Public Class ThisHistoriPasienField
    Public Property pasien_id As String
    Public Property pasien_tanggal_kunjung As String
    Public Property pasien_keluhan As String
    Public Property jenis_perawatan_nama As String
End Class

''' <summary>
''' Has the four fields of ThisHistoriPasienField under the same names, so a history row's values
''' can be copied across by name.
''' </summary>
Public Class ThisPasienLamaField
    Public Property pasien_id As String
    Public Property pasien_nomor_indek As String
    Public Property pasien_nomor_rekam_medis As String
    Public Property pasien_nama As String
    Public Property pasien_tanggal_kunjung_sebelumnya As String
    Public Property pasien_tanggal_kunjung As String
    Public Property pasien_tanggal_lahir As String
    ''' <summary>
    ''' Age is stored apart from pasien_tanggal_lahir, and nothing here keeps the two consistent.
    ''' </summary>
    Public Property pasien_umur As String
    Public Property pasien_keluhan As String
    Public Property jenis_perawatan_nama As String
    Public Property kamar_nama As String
    Public Property jenis_kunjungan_nama As String
    Public Property jenis_pelayanan_nama As String
    Public Property poliklinik_nama As String
    Public Property pekerjaan_jenis_nama As String
    Public Property pekerjaan_nama As String
    Public Property pasien_jk As String
    Public Property status_keluarga_nama As String
    Public Property kartu_keluarga_nama_kepala As String
    Public Property kartu_keluarga_nomor As String
    Public Property desa_nama As String
    Public Property kartu_keluarga_rt As String
    Public Property kartu_keluarga_rw As String

    ''' <summary>
    ''' Each id below matches a name field above by prefix, and setting one never updates the other.
    ''' </summary>
    Public Property kartu_keluarga_id As String
    Public Property jenis_perawatan_id As String
    Public Property kamar_id As String
    Public Property jenis_kunjungan_id As String
    Public Property jenis_pelayanan_id As String
    Public Property desa_id As String
    Public Property status_keluarga_id As String
    Public Property poliklinik_id As String
    Public Property pekerjaan_jenis_id As String
    Public Property pekerjaan_id As String
End Class
