''' <summary>
''' Row type for family members as a grid shows them. All 19 properties are strings, and their order
''' sets the column order. The names of the related job and family status come among the shown
''' fields, while kartu_keluarga_id, pekerjaan_id and status_keluarga_id come last.
''' </summary>
Public Class ThisAnggotaKeluargaField
    Public Property anggota_keluarga_id As String
    Public Property kartu_keluarga_nomor As String
    Public Property anggota_keluarga_nomor_indek As String
    Public Property anggota_keluarga_nik As String
    Public Property anggota_keluarga_nama As String
    Public Property anggota_keluarga_jk As String
    Public Property anggota_keluarga_tempat_lahir As String
    Public Property anggota_keluarga_tanggal_lahir As String
    Public Property anggota_keluarga_agama As String
    Public Property anggota_keluarga_pendidikan As String
    Public Property pekerjaan_nama As String
    Public Property anggota_keluarga_status_perkawinan As String
    Public Property status_keluarga_nama As String
    Public Property anggota_keluarga_kewarganegaraan As String
    Public Property anggota_keluarga_ibu As String
    Public Property anggota_keluarga_ayah As String
    Public Property kartu_keluarga_id As String
    Public Property pekerjaan_id As String
    Public Property status_keluarga_id As String
End Class
