''' <summary>
''' Lets the user pick a row from ThisGridView and hands it back to the Dokter_Popup form. Loading
''' sets ThisNumberGrid to 1 and then fills the grid with ThisLoadJabatan, passing the TSEARCH box;
''' every text change reloads it the same way, whether or not the box is empty. Enter triggers the
''' select button and Escape closes the form. Selecting stores cell 0 of the current row in
''' ThisJabatanId and cell 2 in Dokter_Popup.TJABATAN, then closes. If that fails, for example when
''' there is no current cell, a message appears and the form stays open.
''' </summary>
Public Class Jabatan_Select_List

    Private Sub TSEARCH_TextChanged(sender As Object, e As EventArgs) Handles TSEARCH.TextChanged
        If TSEARCH.Text <> "" Then
            ThisLoadJabatan(ThisGridView, TSEARCH, Me)
        Else
            ThisLoadJabatan(ThisGridView, TSEARCH, Me)
        End If
    End Sub

    Private Sub Jabatan_Select_List_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Jabatan_Select_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisLoadJabatan(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try
            With Dokter_Popup
                ThisJabatanId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                .TJABATAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
            End With
            Me.Close()
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub


End Class
