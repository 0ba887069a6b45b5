''' <summary>
''' Plain container of four string properties, with no logic, validation or defaults.
''' </summary>
Public Class ThisPekerjaanJenisField

    Public Property pekerjaan_jenis_id As String

    Public Property pekerjaan_jenis_kode As String

    Public Property pekerjaan_jenis_nama As String

    Public Property pekerjaan_jenis_keterangan As String

End Class
