''' <summary>
''' A search-filtered picker form for visit types: it fills ThisGridView through
''' ThisLoadJenisKunjungan, and on selection writes column 0 into shared ThisJenisKunjunganId and
''' column 2 into TJENISKUNJUNGAN on the popup named by ThisforCRUD. Enter selects and Escape
''' closes.
''' </summary>
Public Class Jenis_Kunjungan_Select_List

    ''' <summary>
    ''' Both branches make the same call, so every edit, including clearing the box, reloads the
    ''' grid.
    ''' </summary>
    Private Sub TSEARCH_TextChanged(sender As Object, e As EventArgs) Handles TSEARCH.TextChanged
        If TSEARCH.Text <> "" Then
            ThisLoadJenisKunjungan(ThisGridView, TSEARCH, Me)
        Else
            ThisLoadJenisKunjungan(ThisGridView, TSEARCH, Me)
        End If
    End Sub

    Private Sub Jenis_Kunjungan_Select_List_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            ' Routing Enter through btnSelect keeps keyboard and mouse selection on one path.
            Case Keys.Enter
                btnSelect.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Jenis_Kunjungan_Select_List_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ThisNumberGrid = 1
        ThisLoadJenisKunjungan(ThisGridView, TSEARCH, Me)
    End Sub

    Private Sub btnSelect_Click(sender As Object, e As EventArgs) Handles btnSelect.Click
        Try
            ' If ThisforCRUD matches neither value, nothing is copied but the form still closes.
            If ThisforCRUD = "pasien baru" Then

                With Pasien_Baru_Popup
                    ThisJenisKunjunganId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TJENISKUNJUNGAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With

            ElseIf ThisforCRUD = "pasien lama" Then

                With Pasien_Lama_Popup
                    ThisJenisKunjunganId = ThisGridView.Item(0, ThisGridView.CurrentCell.RowIndex).Value
                    .TJENISKUNJUNGAN.Text = ThisGridView.Item(2, ThisGridView.CurrentCell.RowIndex).Value
                End With

            End If

            Me.Close()
        Catch ex As Exception
            ' With no current cell, reading CurrentCell.RowIndex throws, so this message shows and
            ' the form stays open.
            MsgBox("Pilih data dahulu", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        End Try
    End Sub

End Class
Public Class ThisJenisPelayananField
    Property jenis_pelayanan_id As String
    Property jenis_pelayanan_kode As String
    Property jenis_pelayanan_nama As String
    Property jenis_pelayanan_keterangan As String
End Class
