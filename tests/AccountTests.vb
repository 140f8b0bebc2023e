''' <summary>ACCOUNT SETTING (Form5) behind its password check (Form4).</summary>
Public Class AccountTests
    Inherits ProgramTest

    ''' <summary>
    ''' Query returns the first column of the first row, and Nothing when no row matches, so a
    ''' deleted account reads back as Nothing.
    ''' </summary>
    Private Function PasswordOf(ByVal username As String) As Object
        Return Query("SELECT password FROM [user] WHERE username = ?", username)
    End Function

    <Fact>
    Public Sub AddThenSaveWritesAnAccountThatCanLogIn()
        Dim account As Form5 = OpenAccountSetting()
        Assert.True(account.Visible)
        ' Add asks for confirmation first; Yes starts a new row, and the Yes on Save confirms the
        ' write, so the password is then read from the database file rather than from the form.
        Answer(Sub() account.btnadd1.PerformClick(), Yes)
        Type(account.UsernameTextBox, "guest")
        Type(account.PasswordTextBox, "secret")
        Answer(Sub() account.btnsave1.PerformClick(), Yes)
        Assert.Equal("secret", PasswordOf("guest"))

        account.btnexit1.PerformClick()
        ' Exit leaves ACCOUNT SETTING, and reopening it from the menu puts the new account to
        ' Form4; Granted tells whether Form4 itself accepted guest/secret before PassForm4 sets
        ' access anyway.
        Answer(Sub() Forms.Form3.btnaccount.PerformClick(), PassForm4("guest", "secret"))
        Assert.True(Granted)
    End Sub

    <Fact>
    Public Sub ChangeThenSaveChangesThePassword()
        Dim account As Form5 = OpenAccountSetting()
        ' Change makes the password box editable, and Save makes it read-only again, as the last
        ' assertion checks.
        account.btnchange.PerformClick()
        Assert.True(account.PasswordTextBox.Enabled)
        Type(account.PasswordTextBox, "changed")
        Answer(Sub() account.btnsave1.PerformClick(), Yes)
        Assert.Equal("changed", PasswordOf("admin"))
        Assert.False(account.PasswordTextBox.Enabled)
    End Sub

    <Fact>
    Public Sub SaveDataOnTheToolbarWritesAnEdit()
        Dim account As Form5 = OpenAccountSetting()
        account.btnchange.PerformClick()
        ' The box is selected and its Text set without Type, so no binding is written by hand: the
        ' toolbar save item itself must carry the focused box's value into the row before the edit
        ' reaches the database.
        account.PasswordTextBox.Select()
        account.PasswordTextBox.Text = "changed"
        account.UserBindingNavigatorSaveItem.PerformClick()
        Assert.Equal("changed", PasswordOf("admin"))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheAccountAndThenFindsNoneLeft()
        Query("INSERT INTO [user] (username, password) VALUES (?, ?)", "guest", "secret")
        Dim account As Form5 = OpenAccountSetting()
        ' The inserted guest row comes after admin, so Next moves onto it; Delete then shows a
        ' confirmation and a result message, answered Yes and Ok.
        account.btnnext1.PerformClick()
        Assert.Equal({"DELETE", "DELETE OK"}, Answer(Sub() account.btndelete1.PerformClick(), Yes, Ok))
        Assert.Null(PasswordOf("guest"))
        Assert.Equal("admin", PasswordOf("admin"))
        ' This delete takes admin, the last account; the next Delete finds no record and opens
        ' only its confirmation, with no result message after it.
        Answer(Sub() account.btndelete1.PerformClick(), Yes, Ok)
        Assert.Equal({"DELETE"}, Answer(Sub() account.btndelete1.PerformClick(), Yes))
    End Sub

    <Fact>
    Public Sub CancelBringsBackTheSavedAccounts()
        Dim account As Form5 = OpenAccountSetting()
        Answer(Sub() account.btnadd1.PerformClick(), Yes)
        Type(account.UsernameTextBox, "guest")
        Answer(Sub() account.btncancel1.PerformClick(), Yes)
        ' Cancel after an unsaved Add drops the new row: one account is left, shown on admin, and
        ' guest never reaches the file.
        Assert.Equal(1, account.UserBindingSource.Count)
        Assert.Equal("admin", account.UsernameTextBox.Text)
        Assert.Null(PasswordOf("guest"))
    End Sub

    <Fact>
    Public Sub WrongPasswordInForm4IsDeniedAndLeavesNoAccess()
        Dim menu As Form3 = OpenMenu()
        Dim deniedWhileOpen As Boolean
        Dim checkDenied As Action(Of Form) =
            Sub(f)
                ' This reply closes the message box that the wrong password raises, and records
                ' while Form4 is still open that the failed attempt has not set bAccess.
                f.DialogResult = DialogResult.OK
                deniedWhileOpen = Not Forms.Form5.bAccess
            End Sub
        ' The right account is given last, so that Form5 does not end the test run.
        Dim titles = Answer(Sub() menu.btnaccount.PerformClick(), LogIn("admin", "wrong"), checkDenied, PassForm4())
        ' LOG-IN FORM is answered twice because Answer replies again to a log-in window still open
        ' a few ticks after its reply; the error message box comes between the two.
        Assert.Equal({"LOG-IN FORM", "Incorrect UserName/Password", "LOG-IN FORM"}, titles)
        Assert.True(deniedWhileOpen)
        Assert.True(Granted)
    End Sub
End Class
