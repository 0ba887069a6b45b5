''' <summary>
''' A plain holder of eleven public String auto-properties with no logic or validation, so every
''' value is stored and passed on as text.
''' </summary>
Public Class ThisDokterField
    Public Property pegawai_id As String
    Public Property pegawai_nip As String
    Public Property pegawai_nama As String
    Public Property jabatan_nama As String
    Public Property pegawai_jk As String
    Public Property pegawai_tempat_lahir As String
    ''' <summary>
    ''' Kept as a String rather than a date, so its format is whatever the caller assigns and
    ''' nothing here parses it.
    ''' </summary>
    Public Property pegawai_tanggal_lahir As String
    Public Property pegawai_telepon As String
    Public Property pegawai_email As String
    Public Property pegawai_alamat As String
    Public Property jabatan_id As String
End Class
