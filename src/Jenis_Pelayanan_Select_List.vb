''' <summary>
''' Lets the user pick a service type from a grid that ThisLoadJenisPelayanan fills, filtered by the
''' search box, and returns it to the patient popup named by ThisforCRUD: column 0 goes into
''' ThisJenisPelayananId, column 2 into that popup's TJENISPELAYANAN box.
''' </summary>
Public Class Jenis_Pelayanan_Select_List

    Private Sub TSEARCH_TextChanged(sender As Object, e As EventArgs) Handles TSEARCH.TextChanged
        ' Both branches make the same call, so clearing the search also reloads the grid.
        If TSEARCH.Text <> "" Then
            ThisLoadJenisPelayanan(ThisGridView, TSEARCH, Me)
        Else
            ThisLoadJenisPelayanan(ThisGridView, TSEARCH, Me)
        End If
    End Sub

    Private Sub Jenis_Pelayanan_Select_List_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Jenis_Pelyanan_Select_List_Load(sender As Object, e As EventArgs) Handles Me.Load
        ThisNumberGrid = 1
        ThisLoadJenisPelayanan(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try
            ' When ThisforCRUD matches neither text, nothing is copied but the form still closes.
            If ThisforCRUD = "pasien baru" Then
                With Pasien_Baru_Popup
                ThisJenisPelayananId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                .TJENISPELAYANAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            ElseIf ThisforCRUD = "pasien lama" Then
                With Pasien_Lama_Popup
                ThisJenisPelayananId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                .TJENISPELAYANAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With
            End If
            Me.Close()
        Catch ex As Exception
            ' Reached when no row is selected, because CurrentCell is then Nothing; the form stays
            ' open.
            MsgBox("Pilih data dahulu", vbInformation + vbOKOnly, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
End Class
