' Lists provinces in ThisGridView, filtered by TSEARCH, and returns the chosen row to whichever
' popup opened this dialog. The shared ThisforCRUD flag names that popup. Selecting copies column
' 0 into ThisPropinsiId and column 2 into that popup's TPROPINSI box, then clears the flag and
' closes.
Imports System.Data.SqlClient
Public Class Propinsi_Select_List

    Private Sub Propinsi_Select_List_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter goes through btnSelect's handler, so keyboard and mouse selection share
                ' one path and one error handling.
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Propinsi_Select_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dorrezo_Module_Grid.ThisNumberGrid = 1
        ThisLoadPropinsi(ThisGridView, TSEARCH, Me)
    End Sub


    Private Sub TSEARCH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSEARCH.TextChanged
        ' Both branches make the same call, so every text change, including clearing the box,
        ' reloads the grid from the current TSEARCH text.
        If TSEARCH.Text <> "" Then
            ThisLoadPropinsi(ThisGridView, TSEARCH, Me)
        Else
            ThisLoadPropinsi(ThisGridView, TSEARCH, Me)
        End If
    End Sub

    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' The popup creates while ThisForForm is "add"; the caller's flags come back after it.
        Dim ThisForFormBefore As String = ThisForForm, ThisforCRUDBefore As String = ThisforCRUD
        ThisForForm = "add"
        Propinsi_Popup.ShowDialog()
        ThisForForm = ThisForFormBefore
        ThisforCRUD = ThisforCRUDBefore
        ' The grid reloads after the modal popup closes, so a province added there is listed at
        ' once.
        ThisLoadPropinsi(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            If ThisforCRUD = "kabupaten" Then
                With Kabupaten_Popup
                    ' With no current cell, for example on an empty grid, this throws. The Catch
                    ' then shows a message and leaves the dialog open with ThisforCRUD unchanged.
                    ThisPropinsiId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TPROPINSI.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "kartu keluarga" Then
                With Kartu_Keluarga_Popup
                    ThisPropinsiId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TPROPINSI.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "compani" Then
                With Compani_Popup
                    ThisPropinsiId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TPROPINSI.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            End If
            ' ThisforCRUD is cleared only after a successful read; an unmatched ThisforCRUD still
            ' closes without setting anything.
            ThisforCRUD = ""
            Me.Close()
        Catch ex As Exception
            MsgBox("Pilih Data Dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
End Class
