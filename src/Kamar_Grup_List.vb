''' <summary>
''' Form that fills its grid through ThisLoadGrupKamar, passing the grid, the search box and itself,
''' then copies the selected row back to Kamar_Popup and closes.
''' </summary>
Public Class Kamar_Grup_Select_List
    Private Sub TSEARCH_TextChanged(sender As Object, e As EventArgs) Handles TSEARCH.TextChanged
        ' Both branches make the same call, so the grid is reloaded on every keystroke, including
        ' when the box is cleared.
        If TSEARCH.Text <> "" Then
            ThisLoadGrupKamar(Me.ThisGridView, Me.TSEARCH, Me)
        Else
            ThisLoadGrupKamar(Me.ThisGridView, Me.TSEARCH, Me)
        End If
    End Sub

    Private Sub btnSelect_Click(sender As System.Object, e As System.EventArgs) Handles btnSelect.Click
        Try
            With Kamar_Popup
                ' Column 0 goes to the shared ThisKamarGrupId and column 2 to the popup's text
                ' box; with no current cell this throws, and the Catch keeps the form open.
                ThisKamarGrupId = Me.ThisGridView.Item(0, Me.ThisGridView.CurrentCell.RowIndex).Value
                .TGRUPKAMAR.Text = Me.ThisGridView.Item(2, Me.ThisGridView.CurrentCell.RowIndex).Value
            End With
            Me.Close()
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try

    End Sub

    Private Sub Kamar_Grup_Select_List_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter reuses the button's handler, so keyboard and mouse selection follow one
                ' path.
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Kamar_Grup_Select_List_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ThisLoadGrupKamar(Me.ThisGridView, Me.TSEARCH, Me)
    End Sub
End Class

''' <summary>
''' Every field is a String, the price included.
''' </summary>
Public Class ThisKamarKelasField
    Public Property kelas_kamar_id As String
    Public Property kelas_kamar_kode As String
    Public Property kelas_kamar_nama As String
    Public Property kelas_kamar_harga As String
    Public Property kelas_kamar_keterangan As String
End Class
