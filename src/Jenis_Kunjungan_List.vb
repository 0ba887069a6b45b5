''' <summary>
''' Shows jeniskunjungan.php's view results in ThisGridView, resetting the shared paging counters on
''' load and on every search change.
''' </summary>
Public Class Jenis_Kunjungan_List
    Private Sub Jenis_Kunjungan_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadJenisKunjungan(ThisGridView, txtCari, Me)
    End Sub
    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ThisNumberPage = 1
        ThisNumberGrid = 1
        ThisLoadJenisKunjungan(ThisGridView, txtCari, Me)
    End Sub
End Class
