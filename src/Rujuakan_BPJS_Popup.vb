''' <summary>
''' Collects the details of a BPJS referral and previews the letter in a browser. Each search button
''' sets the shared ThisforCRUD value and then opens a selection list as a modal dialog. The preview
''' handler checks that four fields are filled. It then builds a query string from the text boxes
''' and the module-level ids, and opens the server's suratrujukanbpjs.php page in Rujukan_Preview.
''' </summary>
Public Class Rujuakan_BPJS_Popup

    ''' <summary>
    ''' Holds the query string from the last preview; every successful preview replaces it whole.
    ''' </summary>
    Dim param As String
    Private Sub btnCariPoli_Click(sender As System.Object, e As System.EventArgs) Handles btnCariPoli.Click
        ' ThisforCRUD is set before ShowDialog, which blocks until the list closes.
        ThisforCRUD = "rujukan bpjs"
        Poli_Klinik_Select_List.ShowDialog()
    End Sub


    Private Sub btnCariDiagnosa_Click(sender As System.Object, e As System.EventArgs) Handles btnCariDiagnosa.Click
        ThisforCRUD = "rujukan bpjs"
        Diagnosa_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariDokter_Click(sender As System.Object, e As System.EventArgs) Handles btnCariDokter.Click
        ThisforCRUD = "rujukan"
        Dokter_Select_List.ShowDialog()
    End Sub

    Private Sub btnPreview_Click(sender As System.Object, e As System.EventArgs) Handles btnPreview.Click
        ' Only these four fields are required. With Or, all four are tested, so a blank TDIAGNOSA
        ' alone shows the message and nothing is sent.
        If TNAMAPASIEN.Text = "" Or TNAMADOKTER.Text = "" Or TPOLIKLINIK.Text = "" Or TDIAGNOSA.Text = "" Then
            MsgBox("Lengkapi data dahulu!", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        Else
            ' Each pair starts with "&" since it follows "aksi=bpjs". Free text is escaped so '&',
            ' '#' or '=' cannot break the query string; the ids are appended as they stand.
            ' ThisPegawaiId goes out as both dokterid and pegawaiid.
            param = "&pasienid=" & ThisPasienId & "&nomorrujuk=" & Uri.EscapeDataString(TNOMORRUJUKAN.Text) & "&rumahsakit=" & Uri.EscapeDataString(TRUMAHSAKIT.Text) & "&diagnosaid=" & ThisDiagnosaId & "&poliklinikid=" & ThisPoliRujukanId & "&keterangan=" & Uri.EscapeDataString(TTERAPI.Text) & "&dokterid=" & ThisPegawaiId & "&nomorbpjs=" & Uri.EscapeDataString(TNOMORBPJS.Text) & "&umur=" & Uri.EscapeDataString(TUMUR.Text) & "&namapasien=" & Uri.EscapeDataString(TNAMAPASIEN.Text) & "&namadokter=" & Uri.EscapeDataString(TNAMADOKTER.Text) & "&namapoliklinik=" & Uri.EscapeDataString(TPOLIKLINIK.Text) & "&namadiagnosa=" & Uri.EscapeDataString(TDIAGNOSA.Text) & "&pegawaiid=" & ThisPegawaiId
            With Rujukan_Preview
                .ThisPreview.Navigate("http://" + Dorrezo_Login.ThisServer + "/apppuskesmasli/suratrujukanbpjs.php?aksi=bpjs" + param)
                .ShowDialog()
            End With
        End If
    End Sub

End Class
