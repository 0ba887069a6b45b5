''' <summary>
''' Holds the four string fields of one room group record.
''' </summary>
Public Class ThisKamarGrupField
    Public Property grup_kamar_id As String
    Public Property grup_kamar_kode As String
    Public Property grup_kamar_nama As String
    Public Property grup_kamar_keterangan As String
End Class
