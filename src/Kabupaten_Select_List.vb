''' <summary>
''' Lets the user pick a kabupaten row from a grid and passes its id and name back to the popup that
''' opened the list, chosen by the shared ThisforCRUD flag. ThisLoadKabupaten fills the grid on
''' load, on each search change and after the add popup closes. Enter triggers the select button and
''' Escape closes the form. The shared flags ThisForForm, ThisforCRUD and ThisKabupatenId carry
''' state between forms.
''' </summary>
Public Class Kabupaten_Select_List

    Private Sub Kabupaten_Select_List_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Kabupaten_Select_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisLoadKabupaten(Me.ThisGridView, Me.TSEARCH, Me)
    End Sub


    Private Sub TSEARCH_TextChanged(sender As Object, e As EventArgs) Handles TSEARCH.TextChanged

        If TSEARCH.Text <> "" Then
            ThisLoadKabupaten(Me.ThisGridView, Me.TSEARCH, Me)
        Else
            ThisLoadKabupaten(Me.ThisGridView, Me.TSEARCH, Me)
        End If
    End Sub


    Private Sub btnAdd_Click(sender As Object, e As EventArgs) Handles btnAdd.Click
        ' The popup creates while ThisForForm is "add"; the caller's flags come back after it.
        Dim ThisForFormBefore As String = ThisForForm, ThisforCRUDBefore As String = ThisforCRUD
        ThisForForm = "add"
        Kabupaten_Popup.ShowDialog()
        ThisForForm = ThisForFormBefore
        ThisforCRUD = ThisforCRUDBefore
        ' Reloads the grid so a record added in the popup shows up in it.
        ThisLoadKabupaten(Me.ThisGridView, Me.TSEARCH, Me)
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try
            If ThisforCRUD = "kabupaten" Then
                With Kecamatan_Popup
                    ' Column 0 holds the id and column 2 the displayed name. With no current row,
                    ' CurrentCell is Nothing, so the access throws and the catch shows the
                    ' pick-first message.
                    ThisKabupatenId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TKABUPATEN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "kartu keluarga" Then
                With Kartu_Keluarga_Popup
                    ThisKabupatenId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TKABUPATEN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "kecamatan" Then
                With Kecamatan_Popup
                    ThisKabupatenId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TKABUPATEN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "compani" Then
                With Compani_Popup
                    ThisKabupatenId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TKABUPATEN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            End If
            Me.Close()
            ' ThisforCRUD is cleared only after a successful selection, so closing with Escape
            ' leaves it as the caller set it.
            thisforCRUD = ""
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
End Class
