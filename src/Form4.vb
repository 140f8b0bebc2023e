''' <summary>
''' Password check before ACCOUNT SETTING: the log-in form, whose match grants Form5 access.
''' </summary>
Public Class Form4
    Inherits Form2

    Protected Overrides Sub LoggedIn()
        Form5.bAccess = True
        Me.Close()
    End Sub

    ' Form5 shows this dialog modally, which only hides it: dispose it, or Mono finalizes it at the
    ' end with an owner already disposed.
    Private Sub Form4_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Me.Dispose()
    End Sub
End Class
