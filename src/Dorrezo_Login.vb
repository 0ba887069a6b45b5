Imports System.Web.Script.Serialization
''' <summary>
''' The connection to the server typed on the login page and the role of the user who logged in.
''' </summary>
Module Dorrezo_Login
    Public ThisServer As String = ""
    Public ThisHakAksesParam As String = ""
    Public ThisPoliKlinikParam As String = ""
    Public ThisReturnCek As String = ""
    Public ThisAksesRole As New System.Net.WebClient
    Public JSS As New JavaScriptSerializer With {.MaxJsonLength = Integer.MaxValue}

    ''' <summary>
    ''' Asks the typed server for the login page; ThisReturnCek is "OK" when it answers, and only
    ''' then are the user and password boxes open for typing.
    ''' </summary>
    Public Sub CekServer(ByVal Frm As Form, ByVal TSERVER As TextBox, ByVal TUSER As TextBox, ByVal TPASS As TextBox)
        ThisServer = TSERVER.Text.Trim()
        ThisReturnCek = ""
        TUSER.Enabled = False
        TPASS.Enabled = False
        Frm.Cursor = Cursors.WaitCursor
        Try
            ThisAksesRole.DownloadString("http://" & ThisServer & "/AppPuskesmasli/login.php")
            ThisReturnCek = "OK"
            TUSER.Enabled = True
            TPASS.Enabled = True
            Frm.Cursor = Cursors.Default
            MsgBox("Server terhubung", MsgBoxStyle.Information, ThisApplicationName)
            TUSER.Focus()
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MsgBox("Server tidak dapat dihubungi: " & ex.Message, MsgBoxStyle.Exclamation, ThisApplicationName)
        End Try
    End Sub

    ''' <summary>
    ''' Posts the user name and password; on a match keeps the user's role and clinic, shows the
    ''' main form and hides the login form.
    ''' </summary>
    Public Sub ThisLoginSistem(ByVal Frm As Form, ByVal url As String, ByVal MainForm As Form, ByVal TUSER As TextBox, ByVal TPASS As TextBox)
        Frm.Cursor = Cursors.WaitCursor
        Try
            CreateItemData.Clear()
            CreateItemData.Add("user", TUSER.Text)
            CreateItemData.Add("pass", TPASS.Text)
            Dim Reply As Byte() = ThisAksesRole.UploadValues(New Uri(url), "POST", CreateItemData)
            Dim ThisUser As List(Of ThisUserField) = JSS.Deserialize(Of List(Of ThisUserField))(System.Text.Encoding.UTF8.GetString(Reply))
            Frm.Cursor = Cursors.Default
            If ThisUser Is Nothing OrElse ThisUser.Count = 0 Then
                MsgBox("Username atau Password salah", MsgBoxStyle.Exclamation, ThisApplicationName)
                Exit Sub
            End If
            ThisHakAksesParam = ThisUser(0).user_akses
            ThisPoliKlinikParam = If(ThisUser(0).poliklinik_id, "")
            MainForm.Show()
            Frm.Hide()
        Catch ex As Exception
            Frm.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, ThisApplicationName)
        End Try
    End Sub
End Module
