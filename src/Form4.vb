''' <summary>
''' Password check before ACCOUNT SETTING: the log-in form, whose match grants Form5 access.
''' </summary>
Public Class Form4
    Inherits Form2

    Protected Overrides Sub LoggedIn()
        Form5.bAccess = True
        Me.Close()
    End Sub

    ' Closing the dialog only hides it: read the accounts again each time it opens.
    Private Sub Form4_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        If Me.Visible Then
            Me.UserTableAdapter.Fill(Me.Sample_activityDataSet.user)
        End If
    End Sub
End Class
