Public Class Dashboard_List
    Private Sub Dashboard_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ' Today's services of the user's clinic, asked for as Pelayanan_List does.
        CreateItemData.Clear()
        CreateItemData.Add("tanggal", Format(Now(), "yyyy-M-dd"))
        CreateItemData.Add("poliklinikid", ThisPoliKlinikParam)
        ThisLoadPelayananPerPoli(ThisGridView, Me)
    End Sub
End Class
