''' <summary>
''' Collects referral details and previews a referral letter by appending them as a query string to
''' a server page shown in Rujukan_Preview's browser. The search buttons set the shared ThisforCRUD
''' to "rujukan" before opening the clinic or diagnosis list. Loading clears the shared diagnosis
''' and clinic IDs and the text fields, so no earlier selection carries into a new preview.
''' </summary>
Public Class Rujukan_Popup
    Dim param As String

    Private Sub btnPreview_Click(sender As Object, e As EventArgs) Handles btnPreview.Click
        ' Only diagnosis, hospital and clinic are required; referral number and therapy may be
        ' empty.
        If TDIAGNOSA.Text = "" Or TRUMAHSAKIT.Text = "" Or TPOLIKLINIK.Text = "" Then
            MsgBox("Lengkapi data dahulu", vbOKOnly + vbInformation, "Sistem Informasi Manajemen Puskesmas")
        Else
            ' Free text is escaped so "RS A&B" becomes "RS%20A%26B" and its & cannot split a
            ' parameter; the IDs are appended unescaped.
            Me.param = "&pasienid=" & ThisPasienId & "&nomorrujuk=" & Uri.EscapeDataString(TNOMORRUJUKAN.Text) & "&rumahsakit=" & Uri.EscapeDataString(TRUMAHSAKIT.Text) & "&diagnosaid=" & ThisDiagnosaId & "&poliklinikid=" & ThisPoliRujukanId & "&terapi=" & Uri.EscapeDataString(TTERAPI.Text)
            With Rujukan_Preview
                .ThisPreview.Navigate("http://" & ThisServer & "/apppuskesmasli/pelayanan.php?aksi=suratrujukan" & Me.param)
                .ShowDialog()
            End With
        End If
    End Sub

    Private Sub btnCariPoli_Click(sender As Object, e As EventArgs) Handles btnCariPoli.Click
        ThisforCRUD = "rujukan"
        Poli_Klinik_Select_List.ShowDialog()
    End Sub

    Private Sub btnCariDiagnosa_Click(sender As Object, e As EventArgs) Handles btnCariDiagnosa.Click
        ThisforCRUD = "rujukan"
        Diagnosa_Select_List.ShowDialog()
    End Sub

    Private Sub Rujukan_Popup_KeyDown(sender As Object, e As Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter goes through the same validation as clicking Preview.
                btnPreview.PerformClick()
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Rujukan_Popup_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ThisDiagnosaId = ""
        ThisPoliRujukanId = ""
        TDIAGNOSA.Text = ""
        TPOLIKLINIK.Text = ""
        TRUMAHSAKIT.Text = ""
        TTERAPI.Text = ""
    End Sub
End Class
