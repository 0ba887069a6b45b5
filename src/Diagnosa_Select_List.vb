''' <summary>
''' A modal picker: it lists ThisLoadDiagnosaKode results, and on select writes the chosen row's id
''' to ThisDiagnosaId and its name into the TDIAGNOSA box of the popup that ThisforCRUD names, then
''' closes. The caller must set ThisforCRUD before showing it.
''' </summary>
Public Class Diagnosa_Select_List

    Private Sub TSEARCH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSEARCH.TextChanged
        ' Unlike the list forms, typing here does not reset the paging counters; only Load does.
        ThisLoadDiagnosaKode(ThisGridView, TSEARCH, Me)
    End Sub

    ''' <summary>
    ''' KeyPreview is on, so these keys arrive here even while the search box has focus.
    ''' </summary>
    Private Sub Diagnosa_Select_List_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter goes through the Select button, so it gets the same row check and message.
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Diagnosa_Select_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The counters are reset once per load, before the first query.
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadDiagnosaKode(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        ' Column 0 holds the id and column 2 the name; with no current row the read throws and
        ' the user is asked to pick one.
        Try
            ' With any other ThisforCRUD value nothing is copied, but the form still closes.
            If ThisforCRUD = "rujukan" Then
                With Rujukan_Popup
                    ThisDiagnosaId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TDIAGNOSA.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "rujukan bpjs" Then
                With Rujuakan_BPJS_Popup
                    ThisDiagnosaId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TDIAGNOSA.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "detail pelayanan" Then
                With Pelayanan_Detail_Popup
                    ThisDiagnosaId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TDIAGNOSA.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            End If
            ' Closing here only when the reads succeed keeps the picker open after a failed pick.
            Me.Close()
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
End Class
