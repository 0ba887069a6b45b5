''' <summary>
''' Holds fifteen public String auto-properties with no logic, validation or constructor, so each
''' value stays Nothing until a caller assigns it.
''' </summary>
Public Class ThisCompaniField
    Public Property compani_id As String
    Public Property compani_kode As String
    Public Property compani_nama As String
    Public Property compani_alamat As String
    Public Property desa_nama As String
    Public Property kecamatan_nama As String
    Public Property kabupaten_nama As String
    Public Property propinsi_nama As String
    Public Property compani_kode_pos As String
    Public Property pegawai_nama As String
    ''' <summary>
    ''' Each id property from here on pairs with a _nama property above, but nothing in the class
    ''' keeps a pair consistent.
    ''' </summary>
    Public Property desa_id As String
    Public Property kecamatan_id As String
    Public Property kabupaten_id As String
    Public Property propinsi_id As String
    Public Property pegawai_id As String
End Class
