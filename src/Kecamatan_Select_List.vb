''' <summary>
''' Lets the user pick a kecamatan row and hands it back to the popup that opened the list.
''' Kecamatan_Module.ThisLoadKecamatan fills the grid on load and on every search edit, and the
''' search box is passed to it. On select, the shared ThisforCRUD value chooses the target popup:
''' that popup's TKECAMATAN box gets column 2, and ThisKecamatanId gets column 0. ThisforCRUD must
''' be set before the list opens, and it is cleared after a pick that does not throw.
''' </summary>
Public Class Kecamatan_Select_List 
    Private Sub TSEARCH_TextChanged(sender As Object, e As EventArgs) Handles TSEARCH.TextChanged
        If TSEARCH.Text = "" Then
            ' Both branches make the same call.
            Kecamatan_Module.ThisLoadKecamatan(Me.ThisGridView, Me.TSEARCH, Me)
        Else
            Kecamatan_Module.ThisLoadKecamatan(Me.ThisGridView, Me.TSEARCH, Me)
        End If
    End Sub

    Private Sub Kecamatan_Select_List_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter goes through the button's click handler, so keyboard and mouse selection
                ' follow one path.
                Me.btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Kecamatan_Select_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        Kecamatan_Module.ThisLoadKecamatan(Me.ThisGridView, Me.TSEARCH, Me)
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try
            If ThisforCRUD = "kecamatan" Then
                With Desa_Popup
                        ' With no current cell, CurrentCell is Nothing and this throws, which
                        ' lands in the Catch message.
                        ThisKecamatanId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                        .TKECAMATAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "kartu keluarga" Then
                With Kartu_Keluarga_Popup
                        ThisKecamatanId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                        .TKECAMATAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "desa" Then
                ' This is the same target as the "kecamatan" case.
                With Desa_Popup
                        ThisKecamatanId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                        .TKECAMATAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "compani" Then
                With Compani_Popup
                        ThisKecamatanId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                        .TKECAMATAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            End If
            ' This line is reached even when no case matched, so the form closes without handing
            ' anything back.
            ThisforCRUD = ""
            Me.Close()
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
End Class
