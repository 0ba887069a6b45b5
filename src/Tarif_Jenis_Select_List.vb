Public Class Tarif_Jenis_Select_List

    Private Sub TSEARCH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSEARCH.TextChanged
        ThisLoadTarifJenis(ThisGridView, TSEARCH, Me)
    End Sub

    ''' <summary>
    ''' KeyPreview is on, so these keys arrive here even while the search box has focus.
    ''' </summary>
    Private Sub Tarif_Jenis_Select_List_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Tarif_Jenis_Select_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisLoadTarifJenis(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Column 0 holds the id and column 2 the name; with no current row the read throws and
        ' the user is asked to pick one.
        Try
            With Tarif_Pelayanan_Popup
                ThisTarifJenisId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                .TJENISTARIF.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
            End With
            Me.Close()
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
End Class
