''' <summary>
''' Lets the user pick a desa row from a grid and hands it to the popup that opened this form. The
''' grid reloads via ThisLoadDesa on load and on each search change, and Enter and Escape map to
''' select and close. The shared ThisforCRUD value picks the target popup, which gets column 2 in
''' its TDESA box while column 0 goes to ThisDesaId.
''' </summary>
Public Class Desa_Select_List

    Private Sub TSEARCH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSEARCH.TextChanged
        ' Both branches make the same call, so clearing the search reloads the grid the same way
        ' any text does.
        If TSEARCH.Text <> "" Then
            Call ThisLoadDesa(ThisGridView, TSEARCH, Me)
        Else
            Call ThisLoadDesa(ThisGridView, TSEARCH, Me)
        End If
    End Sub

    Private Sub Desa_Select_List_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Desa_Select_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ThisNumberGrid = 1
        Call ThisLoadDesa(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try


            If ThisforCRUD = "kartu keluarga" Then
                With Kartu_Keluarga_Popup
                    ThisDesaId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TDESA.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "compani" Then
                With Compani_Popup
                    ThisDesaId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TDESA.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            End If
            ' Cleared even when neither value matched, so a later open has no target popup.
            ThisforCRUD = ""
            Me.Close()
        Catch ex As Exception
            ' Any failure, such as having no current cell, ends here and skips Me.Close, so the
            ' form stays open.
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
End Class
