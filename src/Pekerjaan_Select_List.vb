''' <summary>
''' Lets the user pick a Pekerjaan row from ThisGridView and hands it to a calling popup.
''' ThisLoadPekerjaan fills the grid, reading TSEARCH, on load and on each text change. Enter or
''' btnSelect copies the current row out, and Escape closes. The caller must set the shared
''' ThisforCRUD first, since it picks the popup to fill.
''' </summary>
Public Class Pekerjaan_Select_List

    Private Sub TSEARCH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSEARCH.TextChanged
        If Not TSEARCH.Text = "" Then
            Call ThisLoadPekerjaan(ThisGridView, TSEARCH, Me)
        Else
            Call ThisLoadPekerjaan(ThisGridView, TSEARCH, Me)
        End If
    End Sub
    Private Sub Pekerjaan_Select_List_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Call btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
    Private Sub Pekerjaan_Select_List_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisLoadPekerjaan(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            ' A ThisforCRUD value matching none of the three strings fills nothing, yet the form
            ' still closes.
            If ThisforCRUD = "pasien baru" Then
                With Pasien_Baru_Popup
                    ' Column 0 goes to the shared ThisPekerjaanId and column 2 is shown in the
                    ' popup's TPEKERJAAN box.
                    ThisPekerjaanId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TPEKERJAAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "pasien lama" Then
                With Pasien_Lama_Popup
                    ThisPekerjaanId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TPEKERJAAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "anggota" Then
                With Anggota_Keluarga_Popup
                    ThisPekerjaanId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TPEKERJAAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            End If
            Me.Close()

        Catch ex As Exception
            ' Reached when reading the current row throws, such as with no current cell, so the
            ' form stays open.
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub

End Class
