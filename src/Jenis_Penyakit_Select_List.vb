''' <summary>
''' Fills ThisGridView through ThisLoadJenisPenyakit when the form loads and on every search text
''' change. The Select button copies the current row's id and name column into Penyakit_Popup and
''' closes the form.
''' </summary>
Public Class Jenis_Penyakit_Select_List

    Private Sub TSEARCH_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TSEARCH.TextChanged
        If TSEARCH.Text <> "" Then
            ThisLoadJenisPenyakit(Me.ThisGridView, Me.TSEARCH, Me)
        Else
            ThisLoadJenisPenyakit(Me.ThisGridView, Me.TSEARCH, Me)
        End If
    End Sub

    Private Sub Jenis_Penyakit_Select_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reset before the first load, which happens before any search text is typed.
        ThisNumberGrid = 1
        ThisLoadJenisPenyakit(Me.ThisGridView, Me.TSEARCH, Me)
    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            With Penyakit_Popup
                ' Column 0 goes into the shared ThisJenisPenyakitId and column 2 into the popup's
                ' text box, both read from the current row.
                ThisJenisPenyakitId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                .TJENISPENYAKIT.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
            End With
            Me.Close()
        Catch ex As Exception
            ' Reached when no row is current: CurrentCell is Nothing, so reading its RowIndex
            ' throws, and the form stays open.
            MsgBox("Pilih data dahulu", vbOKOnly + vbInformation, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
End Class
