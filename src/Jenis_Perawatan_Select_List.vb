''' <summary>
''' Shows care types in a grid, reloading it through ThisLoadJenisPerawatan whenever the search text
''' changes, and hands the chosen row to the patient popup that ThisforCRUD names. Column 0 goes
''' into the shared ThisJenisPerawatanId and column 2 into that popup's TJENISPERAWATAN box. Enter
''' presses the select button and Escape closes the form.
''' </summary>
Public Class Jenis_Perawatan_Select_List

    Private Sub TSEARCH_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSEARCH.TextChanged
        If TSEARCH.Text <> "" Then
            ThisLoadJenisPerawatan(ThisGridView, TSEARCH, Me)
        Else
            ThisLoadJenisPerawatan(ThisGridView, TSEARCH, Me)
        End If
    End Sub

    Private Sub Jenis_Perawatan_Select_List_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Is = Keys.Enter
                btnSelect.PerformClick()
            Case Is = Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Jenis_Perawatan_Select_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisLoadJenisPerawatan(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            ' When ThisforCRUD matches neither string, nothing is copied and the form still
            ' closes.
            If ThisforCRUD = "pasien baru" Then
                With Pasien_Baru_Popup
                    ' With no current cell, CurrentCell is Nothing and this throws, so the Catch
                    ' shows the message and the form stays open.
                    ThisJenisPerawatanId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TJENISPERAWATAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "pasien lama" Then
                With Pasien_Lama_Popup
                    ThisJenisPerawatanId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TJENISPERAWATAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            End If
            Me.Close()
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
            Exit Sub
        End Try
    End Sub


End Class
