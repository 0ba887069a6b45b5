''' <summary>
''' Lists patients in inpatient care, 100 rows a page, and opens the examination and charged-item
''' dialogs. After each dialog and each paging or search step, the grid is reloaded from the shared
''' ThisNumberPage and ThisNumberGrid counters.
''' </summary>
Public Class Rawat_Inap_List
    Private Sub Rawat_Inap_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadPasienRawatInap(ThisGridView, txtCari, Me)
    End Sub

    ' Both popups pick their patient themselves.
    Private Sub btnPemeriksaan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPemeriksaan.Click
        Rawat_Inap_Popup.ShowDialog()
        ThisLoadPasienRawatInap(ThisGridView, txtCari, Me)
    End Sub

    Private Sub btnItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItem.Click
        Rawat_Inap_Item.ShowDialog()
        ThisLoadPasienRawatInap(ThisGridView, txtCari, Me)
    End Sub

    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ThisNumberPage = 1
        ThisNumberGrid = 1
        ThisLoadPasienRawatInap(ThisGridView, txtCari, Me)
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' There is nothing before the first page, so the counters stay at 1.
        If ThisNumberPage = 1 Or ThisNumberGrid = 1 Then Exit Sub
        ThisNumberPage = ThisNumberPage - 1
        ' ThisNumberGrid moves in steps of 100, the page size. Page 2 has ThisNumberGrid 101, and
        ' Prev takes it back to 1.
        ThisNumberGrid = ThisNumberGrid - 100
        ThisLoadPasienRawatInap(ThisGridView, txtCari, Me)
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ThisNumberGrid = ThisNumberGrid + 100
        ThisNumberPage = ThisNumberPage + 1
        ThisLoadPasienRawatInap(ThisGridView, txtCari, Me)
    End Sub
End Class
