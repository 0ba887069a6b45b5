''' <summary>
''' Plain holder of four string properties for one diagnosa record.
''' </summary>
Public Class ThisDiagnosaField
    Property diagnosa_id As String
    Property diagnosa_kode As String
    Property diagnosa_nama As String
    Property diagnosa_keterangan As String
End Class
