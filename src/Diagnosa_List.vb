''' <summary>
''' Pages through ThisLoadDiagnosa results 100 rows at a time. Search and load both reset the shared
''' counters to page 1, and Prev and Next move them in lockstep.
''' </summary>
Public Class Diagnosa_List
    Private Sub Diagnosa_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadDiagnosa(ThisGridView, txtCari, Me)
    End Sub
    Private Sub txtCari_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtCari.TextChanged
        ' Every keystroke starts the new search from page 1.
        ThisNumberPage = 1
        ThisNumberGrid = 1
        ThisLoadDiagnosa(ThisGridView, txtCari, Me)
    End Sub
    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrev.Click
        ' Stops at the first page; pages are 100 rows apart.
        If ThisNumberPage = 1 Or ThisNumberGrid = 1 Then
            'nothing to do
        Else
            ' Page 2 (grid 101) steps back to page 1 (grid 1); at page 1 nothing is reloaded.
            ThisNumberPage = ThisNumberPage - 1
            ThisNumberGrid = ThisNumberGrid - 100
            ThisLoadDiagnosa(ThisGridView, txtCari, Me)
        End If
    End Sub
    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        ' Page 1 (grid 1) becomes page 2 (grid 101).
        ThisNumberGrid = ThisNumberGrid + 100
        ThisNumberPage = ThisNumberPage + 1
        ThisLoadDiagnosa(ThisGridView, txtCari, Me)
    End Sub
End Class
