' Holds five auto-implemented String properties with no logic; callers convert and validate values
' themselves.
Imports System.Data.SqlClient

Public Class ThisDetailResepField

    Public Property resep_detail_id As String

    Public Property obat_nama As String

    Public Property satuan_nama As String

    Public Property resep_detail_jumlah As String

    Public Property resep_detail_aturan As String

End Class
