Imports Mono.Data.Sqlite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs on its own copy of the shipped database, in a folder that is also the current
''' folder (Back Up and Restore copy files there). The forms it opened are disposed after it.
''' </summary>
Public MustInherit Class ProgramTest
    Implements IDisposable

    ''' <summary>The build output, holding the program and its shipped database.</summary>
    Protected Shared ReadOnly Output As String = Path.GetDirectoryName(GetType(ProgramTest).Assembly.Location)

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Protected Sub New()
        Directory.CreateDirectory(Folder)
        File.Copy(Path.Combine(Output, "sample_activity.mdb"), Path.Combine(Folder, "sample_activity.mdb"))
        AppDomain.CurrentDomain.SetData("DataDirectory", Folder)
        Environment.CurrentDirectory = Folder
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Environment.CurrentDirectory = Output
        Directory.Delete(Folder, True)
    End Sub

    Friend Shared ReadOnly Property Forms As Global.sample_activity.My.MyProject.MyForms
        Get
            Return Global.sample_activity.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Runs a statement on the database file and returns the first value.</summary>
    Protected Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using connection As New SqliteConnection("Data Source=" & Path.Combine(Folder, "sample_activity.mdb"))
            connection.Open()
            Using command As New SqliteCommand(sql, connection)
                For Each value As Object In values
                    command.Parameters.Add(New SqliteParameter With {.Value = value})
                Next
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    Protected Function CountProfiles(ByVal lastname As String) As Long
        Return CLng(Query("SELECT COUNT(*) FROM [sample profile] WHERE lastname = ?", lastname))
    End Function

    Protected Sub AddProfile(ByVal lastname As String)
        Query("INSERT INTO [sample profile] (lastname) VALUES (?)", lastname)
    End Sub

    ''' <summary>Lets the forms handle their pending messages (Shown, layout).</summary>
    Protected Shared Sub Pump()
        For i As Integer = 1 To 20
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Next
    End Sub

    ''' <summary>Types into a bound box as a user does: the value reaches the row when the box is left.</summary>
    Protected Shared Sub Type(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        For Each binding As Binding In box.DataBindings
            binding.WriteValue()
        Next
    End Sub

    Protected Shared ReadOnly Yes As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.Yes
    Protected Shared ReadOnly No As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.No
    Protected Shared ReadOnly Ok As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.OK

    ''' <summary>Fills in and confirms a log-in window (Form2, or Form4 before ACCOUNT SETTING).</summary>
    Protected Shared Function LogIn(ByVal username As String, ByVal password As String) As Action(Of Form)
        Return Sub(f)
                   Dim form As Form2 = CType(f, Form2)
                   form.txtusername.Text = username
                   form.txtpassword.Text = password
                   form.btnok.PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' Runs action; each modal window that opens meanwhile gets the next reply, in order, and any
    ''' window past the replies is cancelled. A window still open a while after its reply (a denied
    ''' log-in) is answered again. Returns the titles of the windows in the order answered.
    ''' </summary>
    Protected Shared Function Answer(ByVal action As Action, ByVal ParamArray replies() As Action(Of Form)) As List(Of String)
        Dim titles As New List(Of String)
        Dim pending As New Queue(Of Action(Of Form))(replies)
        Dim ticks As Integer
        Dim answeredAt As New Dictionary(Of Form, Integer)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ticks += 1
                Dim modal As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal AndAlso f.Visible AndAlso (Not answeredAt.ContainsKey(f) OrElse (answeredAt(f) >= 0 AndAlso ticks > answeredAt(f) + 4)))
                If modal Is Nothing Then Return
                titles.Add(modal.Text)
                answeredAt(modal) = -1
                Dim reply As Action(Of Form) = If(pending.Count > 0, pending.Dequeue(), Sub(f) f.DialogResult = DialogResult.Cancel)
                modal.BeginInvoke(New MethodInvoker(Sub()
                                                        reply(modal)
                                                        answeredAt(modal) = ticks
                                                    End Sub))
            End Sub
        timer.Start()
        Try
            action()
            Pump()
        Finally
            timer.Dispose()
        End Try
        Return titles
    End Function

    ''' <summary>Logs in with the shipped account, as the program starts, and returns the main menu.</summary>
    Protected Shared Function OpenMenu() As Form3
        Dim loginForm As Form2 = Forms.Form2
        loginForm.Show()
        Pump()
        LogIn("admin", "admin")(loginForm)
        Pump()
        Return Forms.Form3
    End Function

    ''' <summary>Whether Form4 itself granted access to the last PassForm4 reply.</summary>
    Protected Shared Granted As Boolean

    ''' <summary>
    ''' Logs in on Form4. Form5 ends the program, and with it the test run, when Form4 closes
    ''' without granting access: so Granted records what Form4 did, and access is then given here.
    ''' </summary>
    Protected Shared Function PassForm4(Optional ByVal username As String = "admin", Optional ByVal password As String = "admin") As Action(Of Form)
        Return Sub(f)
                   LogIn(username, password)(f)
                   Granted = Forms.Form5.bAccess
                   Forms.Form5.bAccess = True
               End Sub
    End Function

    ''' <summary>Opens ACCOUNT SETTING from the main menu, passing Form4 with the shipped account.</summary>
    Protected Shared Function OpenAccountSetting() As Form5
        Dim menu As Form3 = OpenMenu()
        Dim dialog As Form4 = Forms.Form4
        Assert.Equal({"LOG-IN FORM"}, Answer(Sub() menu.btnaccount.PerformClick(), PassForm4()))
        Assert.True(Granted)
        Assert.True(dialog.IsDisposed)
        Return Forms.Form5
    End Function
End Class
