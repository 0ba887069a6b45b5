''' <summary>
''' A search-and-pick list of service tariffs. On load and on every search-text change it refills
''' the grid through ThisLoadTarifPelayanan. Enter acts as the select button and Escape closes the
''' form. Selecting stores the row's column-0 id in the shared ThisTarifPelayanaId and copies column
''' 2 (name) and column 6 (price) into the form chosen by ThisforCRUD, then closes.
''' </summary>
Public Class Tarif_Pelayanan_Select_List

    Private Sub TSEARCH_TextChanged(sender As Object, e As EventArgs) Handles TSEARCH.TextChanged
        ' Both branches make the same call, so clearing the search reloads exactly as typing does.
        If TSEARCH.Text = "" Then
            Call ThisLoadTarifPelayanan(ThisGridView, TSEARCH, Me)
        Else
            Call ThisLoadTarifPelayanan(ThisGridView, TSEARCH, Me)
        End If
    End Sub

    Private Sub Tarif_Pelayanan_Select_List_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Tarif_Pelayanan_Select_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ThisNumberGrid is set before the first load.
        ThisNumberGrid = 1
        Call ThisLoadTarifPelayanan(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try
            'insert tarif pelayanan detail pelayanan
            If ThisforCRUD <> "item rawat inap" Then
                With Pelayanan_Detail_Popup
                    ' The columns are read by position, so reordering the grid's columns changes
                    ' which values get copied.
                    ThisTarifPelayanaId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TPELAYANAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                    .THARGAPELAYANAN.Text = ThisGridView.Item(6, ThisGridView.CurrentCell.RowIndex).Value
                End With
            Else
                ' The inpatient-item form is filled only in this mode, the service-detail form in
                ' any other.
                'insert tarif pelayanan item rawat inap
                With Rawat_Inap_Item
                    ThisTarifPelayanaId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TPELAYANAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                    .THARGAPELAYANAN.Text = ThisGridView.Item(6, ThisGridView.CurrentCell.RowIndex).Value
                End With
            End If
        ' This runs only if every cell read succeeded, so a failed selection leaves the list open.
        Me.Close()
        Catch ex As Exception
            ' Any exception, such as having no current cell, ends up here.
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub

End Class
