''' <summary>
''' Row type for blood group records: id, code, name and note, all strings.
''' </summary>
Public Class ThisDarahField
    Public Property darah_id As String
    Public Property darah_kode As String
    Public Property darah_nama As String
    Public Property darah_keterangan As String
End Class
