''' <summary>
''' Holds one patient record as auto-implemented String properties, grouped into patient details,
''' search fields and their id counterparts. It has no logic, so every value starts as Nothing and
''' is kept exactly as assigned.
''' </summary>
Public Class ThisPasienBaruField
#Region "Field Pasien"
    Public Property pasien_id() As String
    Public Property pasien_nomor_indek() As String
    Public Property pasien_nomor_rekam_medis() As String
    Public Property pasien_nama() As String
    ''' <summary>
    ''' Dates are stored as strings with no parsing, so their format is whatever the caller assigns.
    ''' </summary>
    Public Property pasien_tanggal_kunjung() As String
    Public Property pasien_tanggal_lahir() As String
    ''' <summary>
    ''' pasien_umur is set on its own; it is not computed from pasien_tanggal_lahir here.
    ''' </summary>
    Public Property pasien_umur() As String
    Public Property pasien_keluhan() As String
    Public Property jenis_perawatan_nama() As String
    Public Property kamar_nama() As String
    Public Property jenis_kunjungan_nama() As String
    Public Property jenis_pelayanan_nama() As String
    Public Property poliklinik_nama() As String
    Public Property pekerjaan_jenis_nama() As String
    Public Property pekerjaan_nama() As String
    Public Property pasien_jk() As String

#End Region

#Region "Field Pencarian"

    Public Property status_keluarga_nama() As String
    Public Property kartu_keluarga_nama_kepala() As String
    Public Property kartu_keluarga_nomor() As String
    Public Property desa_nama() As String
    Public Property kartu_keluarga_rt() As String
    Public Property kartu_keluarga_rw() As String
#End Region

#Region "Field Id Pencarian"
    ''' <summary>
    ''' Ids are strings too, and nothing here keeps an id in step with its name property, such as
    ''' kamar_id with kamar_nama.
    ''' </summary>
    Public Property kartu_keluarga_id() As String
    Public Property jenis_perawatan_id() As String
    Public Property kamar_id() As String
    Public Property jenis_kunjungan_id() As String
    Public Property jenis_pelayanan_id() As String
    Public Property desa_id() As String
    Public Property status_keluarga_id() As String
    Public Property poliklinik_id() As String
    Public Property pekerjaan_jenis_id() As String
    Public Property pekerjaan_id() As String
#End Region
End Class
