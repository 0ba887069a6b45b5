''' <summary>
''' Login form: a server check through CekServer enables the login button only when ThisReturnCek is
''' "OK", and login then sends the credentials to login.php through ThisLoginSistem with Main_Menu.
''' Enter on the form triggers login.
''' </summary>
Public Class Login_Page
    Private Sub TBBATAL_Click(sender As System.Object, e As System.EventArgs) Handles TBBATAL.Click
        Application.Exit()
        End
    End Sub

    Private Sub btnCek_Click(sender As System.Object, e As System.EventArgs) Handles btnCek.Click
        ' An empty address shows a warning and clears ThisServer without calling CekServer.
        If TSERVER.Text = "" Then
            MsgBox("Isi Dahulu IP Server", MsgBoxStyle.Exclamation, "Sistem Informasi Manajemen Puskesmas")
            ThisServer = ""
        Else
            CekServer(Me, TSERVER, TUSER, TPASS)
            If ThisReturnCek = "OK" Then
                TBLOGIN.Enabled = True
            Else
                TBLOGIN.Enabled = False
            End If

        End If
    End Sub

    Private Sub TBLOGIN_Click(sender As System.Object, e As System.EventArgs) Handles TBLOGIN.Click
        If TUSER.Text = "" Or TPASS.Text = "" Then
            MsgBox("Username dan Password Tidak boleh kosong", MsgBoxStyle.Information, "Sistem Informasi Manajemen Puskesmas")
        Else
            ' The URL uses the address typed now, even if it changed after the check.
            ThisServer = TSERVER.Text
            ThisLoginSistem(Me, "http://" & ThisServer & "/AppPuskesmasli/login.php?aksi=thislogin", Main_Menu, TUSER, TPASS)

        End If
    End Sub

    Private Sub Login_Page_KeyDown(sender As System.Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                TBLOGIN.PerformClick()
        End Select
    End Sub

    Private Sub Login_Page_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' KeyPreview lets the form see Enter before the focused control does.
        Me.KeyPreview = True
        ThisPoliKlinikParam = ""
    End Sub
End Class
