''' <summary>
''' Holds one record as plain auto-implemented String properties, identifiers included, with no
''' validation or conversion, so any property left unset stays Nothing.
''' </summary>
Public Class ThisPenyakitField

    Public Property penyakit_id As String
    Public Property penyakit_kode As String
    Public Property penyakit_nama As String
    Public Property jenis_Penyakit_nama As String
    Public Property penyakit_ciri As String
    Public Property penyakit_keterangan As String
    Public Property jenis_penyakit_id As String


End Class
