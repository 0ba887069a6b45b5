''' <summary>
''' Loads a chosen record's detail rows into a grid, sums them into a total, and shows the
''' difference between the amount typed and that total. The search button exchanges the chosen id
''' with the selection dialog through shared module variables. Saving posts the id and three amounts
''' to the server, then shows a report preview modally.
''' </summary>
Public Class Pelayanan_Pembayaran
    ''' <summary>
    ''' Running sum of the grid's fourth column, reset to 0 before each new search.
    ''' </summary>
    Dim ThisItemTotal As Double
    Private Sub btnSimpan_Click(sender As System.Object, e As System.EventArgs) Handles btnSimpan.Click
        If Me.TNOMORPELAYANAN.Text = "" Then
            MsgBox("Tidak ada pembayaran", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        Else
            ' The item collection is shared module state, so it is cleared before the four fields
            ' for this request are added.
            Dorrezo_Module_CRUD.CreateItemData.Clear()
            Dorrezo_Module_CRUD.CreateItemData.Add("pelayananid", Dorrezo_AllVariabel.ThisPelayananId)
            Dorrezo_Module_CRUD.CreateItemData.Add("total", Me.TTOTAL.Text)
            Dorrezo_Module_CRUD.CreateItemData.Add("bayar", Me.TBAYAR.Text)
            Dorrezo_Module_CRUD.CreateItemData.Add("kembali", Me.TKEMBALI.Text)
            Dorrezo_Module_CRUD.SaveDataForm(Me, "http://" & Dorrezo_Login.ThisServer & "/AppPuskesmasli/pembayaran.php?aksi=updatepelayanan")
            With My.Forms.Pembayaran_kwitansi
                ' Runs after the save call, so the report request follows the update.
                Dorrezo_All_Pelaporan.ThisLoadPelaporan(.ThisPreview, "http://" & Dorrezo_Login.ThisServer & "/AppPuskesmasli/pembayaran.php?aksi=laporan", Me)
                .ShowDialog()
            End With

        End If
    End Sub

    Private Sub btnCariPelayanan_Click_1(sender As System.Object, e As System.EventArgs) Handles btnCariPelayanan.Click
        Dorrezo_AllVariabel.ThisforCRUD = "pembayaran"
        My.Forms.Pelayanan_Select_List.ShowDialog()
        ' An id still empty means the dialog closed without a selection, so nothing loads.
        If Dorrezo_AllVariabel.ThisPelayananId = "" Then
        Else
            Pelayanan_Module.ThisLoadDetailPelayanan(Me.ThisGridView, Me.TIDPELAYANAN, Me)
            ThisItemTotal = 0
            For ThisItem As Integer = 0 To Me.ThisGridView.Rows.Count - 1
                ' Each cell value is converted implicitly; rows of 10000 and 5000 give 15000.
                ThisItemTotal += Me.ThisGridView.Rows(ThisItem).Cells.Item(3).Value
            Next
            Me.TTOTAL.Text = ThisItemTotal
        End If

    End Sub

    Private Sub TBAYAR_GotFocus1(sender As Object, e As System.EventArgs) Handles TBAYAR.GotFocus
        Me.TBAYAR.Text = ""
        Me.TKEMBALI.Text = ""
    End Sub

    Private Sub TBAYAR_TextChanged_1(sender As System.Object, e As System.EventArgs) Handles TBAYAR.TextChanged
        ' Val reads only the leading number, so text that is not a number counts as 0; 20000
        ' against 15000 gives 5000, and a shortfall gives a negative value.
        Me.TKEMBALI.Text = Val(Me.TBAYAR.Text) - Val(Me.TTOTAL.Text)
    End Sub

    Private Sub Pelayanan_Pembayaran_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dorrezo_Module_Grid.ClearTeksBox(Me)
        Me.ThisGridView.Rows.Clear()
        Me.TBAYAR.Text = "0"
        Me.TKEMBALI.Text = "0"
        Me.TTOTAL.Text = "0"
        ' Clears the shared id so an earlier selection is not reused.
        Dorrezo_AllVariabel.ThisPelayananId = ""
        Me.TNOMORPELAYANAN.Text = ""
        Me.TNOMORINDEK.Text = ""
        Me.TNAMALENGKAP.Text = ""
        Me.TDESA.Text = ""
        Me.TREKAMMEDIS.Text = ""
    End Sub
End Class
