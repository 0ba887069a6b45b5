''' <summary>
''' Declares the class with an empty body, so it adds no members here.
''' </summary>
Public Class Rawat_Inap_Pemeriksaan_Preview

End Class
