Imports System.Diagnostics

''' <summary>Start, log-in, the main menu and the report (Form2, Form3, Form8).</summary>
Public Class MenuTests
    Inherits ProgramTest

    <Fact>
    Public Sub ProgramStartsAndStaysOnItsLogInForm()
        ' The built program runs as its own process under mono; if it is still running after five
        ' seconds the log-in form has held it open, and otherwise its standard error becomes the
        ' failure message.
        Dim start As New ProcessStartInfo("mono", """" & Path.Combine(Output, "sampleactivity.exe") & """") With {.UseShellExecute = False, .RedirectStandardError = True}
        Using program As Process = Process.Start(start)
            Dim ended As Boolean = program.WaitForExit(5000)
            If Not ended Then program.Kill()
            Assert.False(ended, program.StandardError.ReadToEnd())
        End Using
    End Sub

    <Fact>
    Public Sub ShippedAccountOpensTheMainMenu()
        Dim loginForm As Form2 = Forms.Form2
        Dim menu As Form3 = OpenMenu()
        ' Logging in hides the log-in form instead of closing it, and shows the menu titled MAIN
        ' MENU.
        Assert.False(loginForm.Visible)
        Assert.True(menu.Visible)
        Assert.Equal("MAIN MENU", menu.Text)
    End Sub

    <Fact>
    Public Sub WrongPasswordOrUnknownUserIsDeniedAndTheMenuStaysClosed()
        Dim loginForm As Form2 = Forms.Form2
        loginForm.Show()
        Pump()
        ' LogIn returns an action that is applied straight to the form; every failing case,
        ' including empty fields, shows the same single message window, answered Ok.
        Assert.Equal({"Incorrect UserName/Password"}, Answer(Sub() LogIn("admin", "wrong")(loginForm), Ok))
        Assert.Equal({"Incorrect UserName/Password"}, Answer(Sub() LogIn("nobody", "admin")(loginForm), Ok))
        Assert.Equal({"Incorrect UserName/Password"}, Answer(Sub() LogIn("", "")(loginForm), Ok))
        Assert.True(loginForm.Visible)
        ' After three denials the log-in form is still shown and no menu has been opened.
        Assert.DoesNotContain(Application.OpenForms.Cast(Of Form)(), Function(f) TypeOf f Is Form3)
    End Sub

    <Fact>
    Public Sub AccountsSavedWithoutUsernameOrPasswordStopNoLogIn()
        ' One account is stored without a username and one without a password; guest, with no
        ' stored password, still logs in with an empty one, and the form hides.
        Query("INSERT INTO [user] (password) VALUES (?)", "secret")
        Query("INSERT INTO [user] (username) VALUES (?)", "guest")
        Dim loginForm As Form2 = Forms.Form2
        loginForm.Show()
        Pump()
        LogIn("guest", "")(loginForm)
        Assert.False(loginForm.Visible)
    End Sub

    <Fact>
    Public Sub EachMenuButtonOpensItsForm()
        Dim menu As Form3 = OpenMenu()
        menu.btnprofile.PerformClick()
        menu.btnbackup.PerformClick()
        menu.btnrestore.PerformClick()
        menu.btnreport.PerformClick()
        Pump()
        Assert.True(Forms.Form1.Visible)
        Assert.True(Forms.Form7.Visible)
        Assert.True(Forms.Form6.Visible)
        Assert.True(Forms.Form8.Visible)
        ' OpenAccountSetting logs in again and reuses the menu already open, then passes Form4
        ' before returning the visible ACCOUNT SETTING form.
        Assert.True(OpenAccountSetting().Visible)
    End Sub

    <Fact>
    Public Sub ReportOpensWithItsReport()
        OpenMenu().btnreport.PerformClick()
        Pump()
        Dim report As Form8 = Forms.Form8
        Assert.True(report.Visible)
        ' Form8 hands its viewer a CrystalReport1 instance as the report source.
        Assert.IsType(Of CrystalReport1)(report.CrystalReportViewer1.ReportSource)
    End Sub

    <Fact>
    Public Sub CancelOnTheLogInFormEndsTheProgram()
        Dim loginForm As Form2 = Forms.Form2
        loginForm.Show()
        Pump()
        ' Cancel disposes the log-in form, which is the main form, and so ends the program.
        loginForm.btncancl.PerformClick()
        Assert.True(loginForm.IsDisposed)
    End Sub

    <Fact>
    Public Sub ExitOnTheMenuEndsTheProgramAndClosesTheFormsLeftOpenEvenWithAnAgeThatIsNotANumber()
        Dim loginForm As Form2 = Forms.Form2
        Dim menu As Form3 = OpenMenu()
        menu.btnprofile.PerformClick()
        Pump()
        Dim profile As Form1 = Forms.Form1
        Answer(Sub() profile.btnadd.PerformClick(), Yes)
        ' The new record holds an age that is not a number; Exit must still dispose the menu,
        ' PROFILE and the hidden log-in form, since the menu's closing handler closes and disposes
        ' each other open form.
        Type(profile.AgeTextBox, "abc")
        menu.btnexit.PerformClick()
        Assert.True(menu.IsDisposed)
        Assert.True(profile.IsDisposed)
        Assert.True(loginForm.IsDisposed)
    End Sub
End Class
