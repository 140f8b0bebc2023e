''' <summary>
''' Password check before ACCOUNT SETTING: the log-in form, whose match grants Form5 access.
''' </summary>
Public Class Form4
    Inherits Form2

    Protected Overrides Sub LoggedIn()
        Form5.bAccess = True
        Me.Close()
    End Sub
End Class
