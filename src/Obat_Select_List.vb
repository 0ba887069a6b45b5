''' <summary>
''' Shows a searchable, paged grid of medicines and copies the chosen row into the prescription
''' popup. Loading resets the shared page counters to 1. The search box and the previous and next
''' buttons reload the grid, and the paging buttons adjust those counters first. Selecting a row
''' sets ThisObatId, fills the popup's code, name and unit boxes, then closes this form.
''' </summary>
Public Class Obat_Select_List

    ''' <summary>
    ''' Reloads the grid on every keystroke, including when the box is cleared.
    ''' </summary>
    Private Sub TSEARCH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSEARCH.TextChanged
        If TSEARCH.Text <> "" Then
            ThisLoadObat(ThisGridView, TSEARCH, Me)
        Else
            ThisLoadObat(ThisGridView, TSEARCH, Me)
        End If
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            With Resep_Pasien_Popup

                ' Reads columns 0 to 3 of the current row. If no cell is current, the exception
                ' shows the "select data first" message and the form stays open.
                ThisObatId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                .TKODEOBAT.Text = ThisGridView.Item(1, ThisGridView.CurrentCell.RowIndex).Value
                .TNAMAOBAT.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                .TSATUANOBAT.Text = ThisGridView.Item(3, ThisGridView.CurrentCell.RowIndex).Value

            End With
            Me.Close()
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub

    Private Sub Obat_Select_List_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
   Handles Me.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter goes through the button so it gets the same error handling.
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Obat_Select_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisNumberPage = 1
        ThisLoadObat(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub btnPrev_Click(sender As Object, e As EventArgs) Handles btnPrev.Click
        ' Counters move together: grid 101, page 2 goes back to 1, 1.
        If ThisNumberPage = 1 Or ThisNumberGrid = 1 Then Exit Sub
        ThisNumberPage = ThisNumberPage - 1
        ThisNumberGrid = ThisNumberGrid - 100
        ThisLoadObat(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub btnNext_Click(sender As Object, e As EventArgs) Handles btnNext.Click
        ' There is no upper bound; each step adds 100, for example 1 to 101 to 201.
        ThisNumberGrid = ThisNumberGrid + 100
        ThisNumberPage = ThisNumberPage + 1
        ThisLoadObat(ThisGridView, TSEARCH, Me)
    End Sub
End Class
