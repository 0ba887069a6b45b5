''' <summary>
''' Lists drug units. Loading and each search edit reset both paging counters to 1 before reloading,
''' with the loader called through its module name Satuan_Obat_Module.
''' </summary>
Public Class Satuan_Obat_List
    Private Sub Satuan_Obat_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        Satuan_Obat_Module.ThisLoadSatuanObat(ThisGridView, txtCari, Me)
    End Sub
    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ThisNumberPage = 1
        ThisNumberGrid = 1
        Satuan_Obat_Module.ThisLoadSatuanObat(ThisGridView, txtCari, Me)
    End Sub
End Class
