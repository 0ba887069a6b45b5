''' <summary>
''' Holds one record as fifteen settable String properties with no logic, pairing kartu_keluarga
''' values with names and ids for desa, kecamatan, kabupaten and propinsi.
''' </summary>
Public Class ThisKartuKeluargaField
    Public Property kartu_keluarga_id As String

    Public Property kartu_keluarga_nomor As String

    Public Property kartu_keluarga_nomor_indek As String

    Public Property kartu_keluarga_nama_kepala As String

    Public Property kartu_keluarga_kode_pos As String

    Public Property desa_nama As String

    Public Property kartu_keluarga_rt As String

    Public Property kartu_keluarga_rw As String

    Public Property kecamatan_nama As String

    Public Property kabupaten_nama As String

    Public Property propinsi_nama As String

    ''' <summary>
    ''' The ids are typed String like every other property here, so this class does no parsing or
    ''' range checking.
    ''' </summary>
    Public Property desa_id As String

    Public Property kecamatan_id As String

    Public Property kabupaten_id As String

    Public Property propinsi_id As String

End Class
