''' <summary>
''' A picker form that lists job types in ThisGridView through ThisLoadPekerjaanJenis, both on load
''' and on every change to the search text. Enter triggers the select button and Escape closes the
''' form. On selection, the shared ThisforCRUD value decides which popup form receives the chosen
''' row: column 0 goes into the shared ThisPekerjaanJenisId and column 2 into that form's
''' TJENISPEKERJAAN box.
''' </summary>
Public Class Pekerjaan_Jenis_Select_List
    Private Sub TSEARCH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSEARCH.TextChanged
        ' Both branches make the same call, so clearing the search box also reloads the grid with
        ' TSEARCH as the filter source.
        If TSEARCH.Text <> "" Then
            Call ThisLoadPekerjaanJenis(ThisGridView, TSEARCH, Me)
        Else
            Call ThisLoadPekerjaanJenis(ThisGridView, TSEARCH, Me)
        End If
    End Sub

    Private Sub Pekerjaan_Jenis_Select_List_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' Return reuses the button's Click handler, so pressing Enter and clicking the button
            ' follow the same path.
            Case Keys.Return
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Pekerjaan_Jenis_Select_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        Call ThisLoadPekerjaanJenis(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try

            If ThisforCRUD = "pekerjaan" Then
                With Pekerjaan_Popup
                    ' The row comes from the current cell; with no current cell this throws, and
                    ' the Catch keeps the form open.
                    ThisPekerjaanJenisId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TJENISPEKERJAAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "pasien baru" Then
                With Pasien_Baru_Popup
                    ThisPekerjaanJenisId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TJENISPEKERJAAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "pasien lama" Then
                With Pasien_Lama_Popup
                    ThisPekerjaanJenisId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TJENISPEKERJAAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            End If

            ' This is reached even when ThisforCRUD matches none of the three values, so the form
            ' closes without writing anything.
            Me.Close()
        Catch ex As Exception
            ' Any exception in the selection, not only a missing row, shows this "choose data
            ' first" message.
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
End Class
