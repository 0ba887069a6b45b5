''' <summary>
''' Lists job types in ThisGridView and reloads them from page 1 and row 1 when the form opens and
''' on every change to the search text.
''' </summary>
Public Class Pekerjaan_Jenis_List
    Private Sub Pekerjaan_Jenis_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadPekerjaanJenis(ThisGridView, txtCari, Me)
    End Sub
    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ThisNumberPage = 1
        ThisNumberGrid = 1
        ThisLoadPekerjaanJenis(ThisGridView, txtCari, Me)
    End Sub
End Class
