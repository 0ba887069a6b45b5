''' <summary>
''' Holds application-wide shared state: a title constant used as the message-box caption, and
''' public strings that forms set and read to pass context. For example, ThisforCRUD selects the
''' popup that receives a picked row, and ThisPegawaiId carries its id.
''' </summary>
Module Dorrezo_AllVariabel

    Public Const ThisApplicationName As String = "Sistem Informasi Manajemen Puskesmas"
    ''' <summary>
    ''' Every name in these comma lists is a String. Each stays Nothing until assigned, which VB's =
    ''' compares as equal to "".
    ''' </summary>
    Public ThisFor, ThisForForm As String, ThisforCRUD As String, ThisNomorIndek As String
    Public ThisPropinsiId, ThisKecamatanId, ThisKabupatenId, ThisDesaId As String
    Public ThisJabatanId, ThisPegawaiId, ThisPoliKlinikId, ThisRuanganId, ThisJenisPelayananId, ThisSatuanObatId As String
    Public ThisJenisPenyakitId As String
    Public ThisDiagnosaId As String, ThisDarahId, ThisObatId, ThisPenyakitId As String, ThisJenisKunjunganId As String
    Public ThisJenisPerawatanId As String, ThisStatusKeluargaId, ThisRakId As String, ThisKartuKeluargaId As String
    Public ThisKamarGrupId, ThisKamarKelasId As String
    Public ThisPasienId, ThisPekerjaanJenisId, ThisPekerjaanId, ThisPelayananId As String, ThisTarifJenisId, ThisTarifPelayanaId As String
    Public ThisAnggotaKeluargaId, ThisPoliRujukanId As String

End Module
