' Holds nine auto-implemented String properties and no behaviour; every value, including the id
' fields, stays text, so callers must convert and validate it themselves.
Imports System.Data.SqlClient

Public Class ThisResepField

    Public Property resep_id As String

    Public Property resep_nomor As String

    Public Property pelayanan_nomor As String

    Public Property pasien_nomor_indek As String

    Public Property pasien_nomor_rekam_medis As String

    Public Property pasien_nama As String

    Public Property resep_tanggal As String

    Public Property pasien_keluhan As String

    Public Property pelayanan_id As String

End Class
