''' <summary>
''' Lets the user pick an employee from a grid and hands the choice back to whichever popup form
''' opened it. ThisLoadPegawai fills ThisGridView on load and again on each search keystroke. Enter
''' runs the select button and Escape closes the form. On select, the shared ThisforCRUD value
''' chooses the target popup: the row's column 0 goes into the module-level ThisPegawaiId, and
''' column 2 goes into that popup's name box. Callers must set ThisforCRUD before showing this form.
''' </summary>
Public Class Dokter_Select_List

    ''' <summary>
    ''' Both branches make the same call, so clearing the box reloads the grid the same way typing
    ''' does.
    ''' </summary>
    Private Sub TSEARCH_TextChanged(sender As Object, e As EventArgs) Handles TSEARCH.TextChanged
        If TSEARCH.Text <> "" Then
            ThisLoadPegawai(ThisGridView, TSEARCH, Me)
        Else
            ThisLoadPegawai(ThisGridView, TSEARCH, Me)
        End If
    End Sub

    Private Sub Dokter_Select_List_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Dokter_Select_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisLoadPegawai(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        ' With no current cell, CurrentCell is Nothing and reading RowIndex throws. The catch then
        ' shows the prompt and skips Close, so the user can pick again.
        Try
            ' A ThisforCRUD value that matches no branch changes nothing, but the form still
            ' closes.
            If ThisforCRUD = "detail pelayanan" Then
                With Pelayanan_Detail_Popup
                    ' Column 0 is read as the id and column 2 as the displayed name. The id is
                    ' kept in shared state instead of on the popup.
                    ThisPegawaiId = Me.ThisGridView.Item(0, Me.ThisGridView.CurrentCell.RowIndex).Value
                    .TNAMADOKTER.Text = Me.ThisGridView.Item(2, Me.ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "resep pasien" Then
                With Resep_Pasien_Popup
                    ThisPegawaiId = Me.ThisGridView.Item(0, Me.ThisGridView.CurrentCell.RowIndex).Value
                    .TNAMADOKTER.Text = Me.ThisGridView.Item(2, Me.ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "rawat inap" Then
                With Rawat_Inap_Popup
                    ThisPegawaiId = Me.ThisGridView.Item(0, Me.ThisGridView.CurrentCell.RowIndex).Value
                    .TDOKTER.Text = Me.ThisGridView.Item(2, Me.ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "compani" Then
                With Compani_Popup
                    ThisPegawaiId = Me.ThisGridView.Item(0, Me.ThisGridView.CurrentCell.RowIndex).Value
                    .TNAMAKEPALA.Text = Me.ThisGridView.Item(2, Me.ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "rujukan" Then
                With Rujuakan_BPJS_Popup
                    ThisPegawaiId = Me.ThisGridView.Item(0, Me.ThisGridView.CurrentCell.RowIndex).Value
                    .TNAMADOKTER.Text = Me.ThisGridView.Item(2, Me.ThisGridView.CurrentCell.RowIndex).Value
                End With
            End If
            ' Close runs only after the popup has been filled without an exception.
            Me.Close()
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, ThisApplicationName)
        End Try
    End Sub
End Class
