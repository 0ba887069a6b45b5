Public Class Kamar_Kelas_Select_List
    Private Sub TSEARCH_TextChanged(sender As Object, e As EventArgs) Handles TSEARCH.TextChanged
        ' Every change to the search text reloads the grid through ThisLoadKelasKamar, so clearing
        ' the box also reloads it.
        If TSEARCH.Text <> "" Then
            Call ThisLoadKelasKamar(ThisGridView, TSEARCH, Me)
        Else
            Call ThisLoadKelasKamar(ThisGridView, TSEARCH, Me)
        End If
    End Sub
    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try
            With Kamar_Popup
                ' The class id from column 0 goes to the shared ThisKamarKelasId and the name from
                ' column 2 goes to the text box on Kamar_Popup; if no cell is current, the
                ' exception is caught, the message is shown and the form stays open.
                ThisKamarKelasId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                .TKELASKAMAR.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value

            End With
            Me.Close()
        Catch ex As Exception
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
   
    Private Sub Kamar_Kelas_Select_List_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' Enter selects the current row exactly as the button does, and Escape closes without
            ' selecting.
            Case Keys.Enter
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
    Private Sub Kelas_Kamar_Select_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ' Fills the grid when the form opens, after ThisNumberGrid is set to 1.
        Call ThisLoadKelasKamar(ThisGridView, TSEARCH, Me)
    End Sub
End Class
''' <summary>
''' Holds a room's fields, all as strings, with the group and class ids kept next to their names.
''' </summary>
Public Class ThisRuanganField
    Public Property kamar_id As String
    Public Property kamar_kode As String
    Public Property kamar_nama As String
    Public Property grup_kamar_nama As String
    Public Property kelas_kamar_nama As String
    Public Property kamar_keterangan As String
    Public Property grup_kamar_id As String
    Public Property kelas_kamar_id As String
End Class
