''' <summary>
''' Shows a grid of rows from Satuan_Obat_Module.ThisLoadSatuanObat and filters it through the
''' TSEARCH box. It copies the chosen row back into Obat_Popup. On load and on every search change,
''' the grid is reloaded by the same module call with the same arguments. Enter runs the select
''' button and Escape closes the form.
''' </summary>
Public Class Satuan_Obat_Select_List
    Private Sub Satuan_Obat_Select_List_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Satuan_Obat_Select_List_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Dorrezo_Module_Grid.ThisNumberGrid = 1
        Satuan_Obat_Module.ThisLoadSatuanObat(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub TSEARCH_TextChanged(sender As System.Object, e As System.EventArgs) Handles TSEARCH.TextChanged
        ' Both branches make the same call, so the grid reloads on every text change, including
        ' when the box is cleared.
        If TSEARCH.Text <> "" Then
            Satuan_Obat_Module.ThisLoadSatuanObat(ThisGridView, TSEARCH, Me)
        Else
            Satuan_Obat_Module.ThisLoadSatuanObat(ThisGridView, TSEARCH, Me)
        End If
    End Sub

    Private Sub btnSelect_Click(sender As System.Object, e As System.EventArgs) Handles btnSelect.Click
        Try
            With Obat_Popup
                ' With no current cell, CurrentCell is Nothing and the failure goes to the catch,
                ' which shows a message and keeps the form open.
                ThisSatuanObatId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                .TSATUAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
            End With
            Me.Close()
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
End Class
