' A picker form that lists poli klinik rows in ThisGridView and reloads them through
' ThisLoadPoliKlinik when the form loads and on every change to TSEARCH. Enter or the select
' button copies the current row back to a caller: column 0 goes into a shared id variable and
' column 2 into the TPOLIKLINIK text box of the popup that ThisforCRUD names. ThisforCRUD must be
' set before this form is shown, because it alone decides which popup and which id variable
' receive the choice.
Imports MySql.Data.MySqlClient

Public Class Poli_Klinik_Select_List

    Private Sub TSEARCH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSEARCH.TextChanged
        ' Both branches make the same call, so the list reloads on every edit, including when the
        ' box is cleared.
        If TSEARCH.Text <> "" Then
            Call ThisLoadPoliKlinik(ThisGridView, TSEARCH, Me)
        Else
            Call ThisLoadPoliKlinik(ThisGridView, TSEARCH, Me)
        End If
    End Sub

    Private Sub Poli_Klinik_Select_List_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter reuses the button's Click handler, so keyboard and mouse selection follow
                ' the same path.
                btnSelect.PerformClick()

            Case Keys.Escape
                Me.Close()

        End Select
    End Sub

    Private Sub Poli_Klinik_Select_List_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ThisNumberGrid is set before the first load call.
        ThisNumberGrid = 1
        Call ThisLoadPoliKlinik(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            ' If ThisforCRUD matches none of these values, nothing is written and the form still
            ' closes.
            If ThisforCRUD = "pasien baru" Then
                With Pasien_Baru_Popup
                    ThisPoliKlinikId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TPOLIKLINIK.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "pasien lama" Then
                With Pasien_Lama_Popup
                    ThisPoliKlinikId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TPOLIKLINIK.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value

                End With

            ElseIf ThisforCRUD = "rujukan" Then
                With Rujukan_Popup
                    ' Both rujukan branches store the id in ThisPoliRujukanId rather than
                    ' ThisPoliKlinikId.
                    ThisPoliRujukanId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TPOLIKLINIK.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "rujukan bpjs" Then
                With Rujuakan_BPJS_Popup
                    ThisPoliRujukanId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TPOLIKLINIK.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "pelayanan" Then
                With Pelayanan_Popup
                    ThisPoliKlinikId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TPOLIKLINIK.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "user" Then
                With User_Popup
                    ThisPoliKlinikId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TPOLIKLINIK.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With

            End If
            ' Reached only when the copy succeeded, because an exception jumps straight to the
            ' Catch.
            Me.Close()

        Catch ex As Exception
            ' Any exception here, for example when there is no current cell, shows "select data
            ' first" and leaves the form open.
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
End Class
