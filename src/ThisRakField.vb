''' <summary>
''' Rak row with id, code, name and note, in column order.
''' </summary>
Public Class ThisRakField
    Public Property rak_id As String
    Public Property rak_kode As String
    Public Property rak_nama As String
    Public Property rak_keterangan As String
End Class
