''' <summary>
''' Declares an empty class body, so no behaviour is defined here.
''' </summary>
Public Class Kartu_Keluarga_Anggota_Popup

End Class
