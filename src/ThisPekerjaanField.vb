''' <summary>
''' Holds the string values of a job record and its job type, one property per column, grouped by
''' the two table comments.
''' </summary>
Public Class ThisPekerjaanField
    '###TABEL PEKERJAAN
    Public Property pekerjaan_id() As String
    Public Property pekerjaan_kode() As String
    Public Property pekerjaan_nama() As String
    '###TABEL PEKERJAAN JENIS
    Public Property pekerjaan_jenis_nama() As String
    Public Property pekerjaan_keterangan() As String
    Public Property pekerjaan_jenis_id() As String
End Class
