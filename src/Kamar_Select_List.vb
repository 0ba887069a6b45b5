''' <summary>
''' A picker form lists rooms in a grid and returns the chosen room to one of two patient popups. On
''' load, and on each search-text change, it calls ThisLoadRuangan with the grid, the search box and
''' the form. Selecting a row sets the shared ThisRuanganId from column 0 and the target popup's
''' TKAMARINAP from column 2. ThisforCRUD picks the popup, so it must be set before this form opens.
''' Enter acts as the select button and Escape closes the form.
''' </summary>
Public Class Kamar_Select_List
    Private Sub TSEARCH_TextChanged(sender As System.Object, e As System.EventArgs) Handles TSEARCH.TextChanged
        ' Both branches make the same call, so clearing the box reloads the list the same way a
        ' typed filter does.
        If TSEARCH.Text <> "" Then
            ThisLoadRuangan(ThisGridView, TSEARCH, Me)
        Else
            ThisLoadRuangan(ThisGridView, TSEARCH, Me)
        End If

    End Sub

    Private Sub Kamar_Select_List_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()

        End Select
    End Sub

    Private Sub Ruangan_Select_List_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisLoadRuangan(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub btnSelect_Click(sender As System.Object, e As System.EventArgs) Handles btnSelect.Click
        Try
            ' The comparisons are exact lowercase strings, so any other value updates no popup but
            ' still closes the form.
            If ThisforCRUD = "pasien baru" Then
                With Pasien_Baru_Popup
                    ' With no current cell, this throws, and the catch below shows the message
                    ' while the form stays open.
                    ThisRuanganId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TKAMARINAP.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value

                End With
            ElseIf ThisforCRUD = "pasien lama" Then
                With Pasien_Lama_Popup
                    ThisRuanganId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TKAMARINAP.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value

                End With
            End If
            Me.Close()
        Catch ex As Exception
            ' This message appears for any exception in the block, not only when no row is chosen.
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
End Class
