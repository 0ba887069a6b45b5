' Holds one propinsi record's id, kode and nama as strings.
Imports MySql.Data.MySqlClient
Public Class ThisPropinsiField
    Property propinsi_id As String
    Property propinsi_kode As String
    Property propinsi_nama As String

End Class
