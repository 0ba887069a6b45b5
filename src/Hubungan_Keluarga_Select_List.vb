''' <summary>
''' Lists family-relationship rows in ThisGridView through ThisLoadHubunganKeluarga, reloading as
''' the search box changes, and returns the chosen row to the popup that ThisforCRUD names. "pasien
''' baru" targets Pasien_Baru_Popup and "anggota" targets Anggota_Keluarga_Popup. Column 0 goes to
''' the shared ThisStatusKeluargaId and column 2 to TSTATUSHUBUNGAN. Column 3 is joined to
''' ThisNomorIndek with a dot to form TNOMORINDEK.
''' </summary>
Public Class Hubungan_Keluarga_Select_List
    Private ThisInisialStatusKeluarga As String
    Private Sub TSEARCH_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TSEARCH.TextChanged
        ' Both branches make the same call, so every edit, including clearing the box, reloads the
        ' grid.
        If TSEARCH.Text <> "" Then
            Call ThisLoadHubunganKeluarga(ThisGridView, TSEARCH, Me)
        Else
            Call ThisLoadHubunganKeluarga(ThisGridView, TSEARCH, Me)
        End If

    End Sub
    Private Sub Hubungan_Keluarga_Select_List_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' Enter runs the same path as clicking btnSelect, and Escape closes without choosing.
            Case Keys.Enter
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Hubungan_Keluarga_Select_List_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ThisNumberGrid is reset to 1 before the first load.
        ThisNumberGrid = 1
        Call ThisLoadHubunganKeluarga(ThisGridView, TSEARCH, Me)

    End Sub

    Private Sub btnSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelect.Click
        Try
            ' Any other ThisforCRUD value updates no popup but still closes the dialog.
            If ThisforCRUD = "pasien baru" Then
                ThisStatusKeluargaId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                With Pasien_Baru_Popup
                    .TSTATUSHUBUNGAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                    ThisInisialStatusKeluarga = ThisGridView.Item(3, ThisGridView.CurrentCell.RowIndex).Value
                    .TNOMORINDEK.Text = ""
                    ' Example: ThisNomorIndek "0012" with initial "A" gives "0012.A".
                    .TNOMORINDEK.Text = ThisNomorIndek + "." + ThisInisialStatusKeluarga

                End With

            ElseIf ThisforCRUD = "anggota" Then
                ThisStatusKeluargaId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                With Anggota_Keluarga_Popup
                    .TSTATUSHUBUNGAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                    ThisInisialStatusKeluarga = ThisGridView.Item(3, ThisGridView.CurrentCell.RowIndex).Value
                    .TNOMORINDEK.Text = ""
                    .TNOMORINDEK.Text = ThisNomorIndek + "." + ThisInisialStatusKeluarga


                End With

            End If
            Me.Close()
        Catch ex As Exception
            ' Reached when reading the current row throws, such as when no cell is selected; the
            ' dialog stays open.
            MsgBox("Pilih data dhulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub
End Class

''' <summary>
''' Holds four string properties and has no logic of its own.
''' </summary>
Public Class ThisJabatanField
    Public Property jabatan_id As String
    Public Property jabatan_kode As String
    Public Property jabatan_nama As String
    Public Property jabatan_keterangan As String


End Class
