Imports System.Collections.Concurrent
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Test helper: runs the program's forms on one UI thread, as the program does, and answers the
''' dialogs and message boxes that open while a step runs. A timer on that thread records and
''' closes each message box, hands each expected dialog to its handler, and closes any other modal
''' dialog, so that no run waits for a person.
''' </summary>
Public Module Ui
    Public ReadOnly Server As String = If(Environment.GetEnvironmentVariable("PUSKESMAS_SERVER"), "127.0.0.1:8080")
    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.Yes
    Private ReadOnly Work As New BlockingCollection(Of Action)
    Private ReadOnly Handlers As New List(Of KeyValuePair(Of Type, Action(Of Form)))
    Private ReadOnly Busy As New HashSet(Of Form)
    Private UiThread As Thread
    Private WithEvents Ticker As System.Windows.Forms.Timer

    ''' <summary>Runs a step on the UI thread and waits for it; its exception comes back here.</summary>
    Public Sub Run(ByVal Steps As Action)
        SyncLock Work
            If UiThread Is Nothing Then
                UiThread = New Thread(AddressOf Loop_) With {.IsBackground = True}
                UiThread.SetApartmentState(ApartmentState.STA)
                UiThread.Start()
            End If
        End SyncLock
        Dim Failure As Exception = Nothing
        Dim Done As New ManualResetEventSlim
        Work.Add(Sub()
                     Try
                         Steps()
                         Application.DoEvents()
                     Catch ex As Exception
                         Failure = ex
                     End Try
                     Done.Set()
                 End Sub)
        If Not Done.Wait(180000) Then Throw New TimeoutException("UI step did not finish")
        If Failure IsNot Nothing Then Throw New Exception(Failure.ToString(), Failure)
    End Sub

    Private Sub Loop_()
        ThisServer = Server
        Ticker = New System.Windows.Forms.Timer With {.Interval = 40}
        Ticker.Start()
        For Each Item In Work.GetConsumingEnumerable()
            Item()
        Next
    End Sub

    ''' <summary>
    ''' The next dialog of type T that opens is handed to Handler, then closed if still open. A
    ''' handler may open further dialogs and message boxes; they are answered the same way.
    ''' </summary>
    Public Sub OnDialog(Of T As Form)(ByVal Handler As Action(Of T))
        Handlers.Add(New KeyValuePair(Of Type, Action(Of Form))(GetType(T), Sub(f) Handler(CType(f, T))))
    End Sub

    ''' <summary>Clears the recorded messages and any handler left from an earlier test.</summary>
    Public Sub Reset()
        Messages.Clear()
        Handlers.Clear()
        Answer = DialogResult.Yes
    End Sub

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse Busy.Contains(f) Then Continue For
            Dim Kind As Type = f.GetType()
            If Kind.Name = "MessageBoxForm" Then
                Busy.Add(f)
                Messages.Add(CStr(Field(f, "msgbox_text")))
                Dim Buttons As MessageBoxButtons = Field(f, "msgbox_buttons")
                f.DialogResult = If(Buttons = MessageBoxButtons.YesNo OrElse Buttons = MessageBoxButtons.YesNoCancel, Answer, DialogResult.OK)
                Continue For
            End If
            If Not f.Modal Then Continue For
            Busy.Add(f)
            ' Mono ticks no timer again while its own Tick runs, so a deeper timer answers the
            ' dialogs and message boxes that this handler opens.
            Dim Deeper As New System.Windows.Forms.Timer With {.Interval = 40}
            AddHandler Deeper.Tick, AddressOf Ticker_Tick
            Deeper.Start()
            Try
                Dim Handler = Handlers.FirstOrDefault(Function(h) h.Key Is Kind)
                If Handler.Key IsNot Nothing Then
                    Handlers.Remove(Handler)
                    Handler.Value.Invoke(f)
                Else
                    Messages.Add("dialog " & Kind.Name)
                End If
            Catch ex As Exception
                Messages.Add("handler failed: " & ex.ToString())
            Finally
                If f.Visible Then f.Close()
                Deeper.Dispose()
                Busy.Remove(f)
            End Try
        Next
    End Sub

    Private Function Field(ByVal f As Form, ByVal Name As String) As Object
        Return f.GetType().GetField(Name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    ''' <summary>Posts fields straight to a stub page, for a test's own set-up, and returns the reply.</summary>
    Public Function Post(ByVal Page As String, ByVal ParamArray Fields() As String) As String
        Dim Data As New Specialized.NameValueCollection
        For i As Integer = 0 To Fields.Length - 2 Step 2
            Data.Add(Fields(i), Fields(i + 1))
        Next
        Using Client As New Net.WebClient
            Return Text.Encoding.ASCII.GetString(Client.UploadValues("http://" & Server & "/AppPuskesmasli/" & Page, "POST", Data))
        End Using
    End Function

    ''' <summary>The cell texts of a grid's rows.</summary>
    Public Function Cells(ByVal Grid As DataGridView) As List(Of String())
        Return Grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells.Cast(Of DataGridViewCell)().Select(Function(c) If(c.Value Is Nothing, "", c.Value.ToString())).ToArray()).ToList()
    End Function

    ''' <summary>
    ''' Logs in through Login_Page as a user does and returns the main form that it shows. The
    ''' earlier main form is hidden and dropped first (closing it would end the program), so that
    ''' the new one's Load applies this user's role.
    ''' </summary>
    Public Function LoginAs(ByVal User As String, ByVal Pass As String) As Main_Menu
        With GALVETEC.My.MyProject.Forms
            .Main_Menu.Hide()
            .Main_Menu = Nothing
            .Login_Page.Show()
            .Login_Page.TSERVER.Text = Server
            .Login_Page.btnCek.PerformClick()
            .Login_Page.TUSER.Text = User
            .Login_Page.TPASS.Text = Pass
            .Login_Page.TBLOGIN.PerformClick()
            Application.DoEvents()
            Return .Main_Menu
        End With
    End Function

    ''' <summary>Logs in as the administrator (LoginAs) and clears the messages the login left.</summary>
    Public Function LoginAsAdmin() As Main_Menu
        Dim Menu = LoginAs("admin", "admin12345")
        Messages.Clear()
        Return Menu
    End Function

    ''' <summary>A form's control (Friend ones too) by its name, or Nothing.</summary>
    Public Function Ctl(ByVal f As Object, ByVal Name As String) As Object
        Dim p = f.GetType().GetProperty(Name, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        Return If(p Is Nothing, Nothing, p.GetValue(f))
    End Function

    ''' <summary>Makes the row whose column Col reads Name the current row of form f's ThisGridView (no current row for Nothing).</summary>
    Public Sub Choose(ByVal f As Object, ByVal Name As String, Optional ByVal Col As Integer = 1)
        Dim Grid As DataGridView = Ctl(f, "ThisGridView")
        Grid.CurrentCell = If(Name Is Nothing, Nothing, Grid.Rows(Cells(Grid).FindIndex(Function(r) r(Col) = Name)).Cells(Col))
    End Sub

    ''' <summary>Clicks Button; in the select list T it opens, types Search into its box Box if it has one (so by default empties an earlier search), chooses the row whose column Col reads Name and clicks btnSelect.</summary>
    Public Sub Pick(Of T As Form)(ByVal Button As Object, ByVal Name As String, Optional ByVal Col As Integer = 2, Optional ByVal Search As String = "", Optional ByVal Box As String = "TSEARCH")
        OnDialog(Of T)(Sub(f)
                           If Ctl(f, Box) IsNot Nothing Then Ctl(f, Box).Text = Search
                           Choose(f, Name, Col)
                           Ctl(f, "btnSelect").PerformClick()
                       End Sub)
        Button.PerformClick()
    End Sub

    ''' <summary>The rows of a stub's JSON list reply, each a dictionary of field name to value.</summary>
    Public Function Json(ByVal Reply As String) As List(Of Dictionary(Of String, Object))
        Return JSS.Deserialize(Of List(Of Dictionary(Of String, Object)))(Reply)
    End Function

    ''' <summary>Today's date as the forms post it (yyyy-M-dd).</summary>
    Public Function TodayText() As String
        Return Format(Now, "yyyy-M-dd")
    End Function
End Module
