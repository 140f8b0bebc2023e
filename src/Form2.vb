Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UserTableAdapter.Fill(Me.Sample_activityDataSet.user)

    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click

        Dim rw As DataRow
        Dim known As Boolean
        ' ToString reads an account saved with no username or password as empty, not as DBNull,
        ' which cannot be compared.
        For Each rw In Sample_activityDataSet.user
            If rw.Item("username").ToString() = txtusername.Text Then
                known = True
                If rw.Item("password").ToString() = txtpassword.Text Then
                    LoggedIn()
                Else
                    MsgBox("Access is Denied!", MsgBoxStyle.Critical, "Incorrect UserName/Password")
                End If
            End If
        Next
        If Not known Then MsgBox("Access is Denied!", MsgBoxStyle.Critical, "Incorrect UserName/Password")
       
       
    End Sub

    ' Form4 reuses this check before ACCOUNT SETTING and overrides what a match does.
    Protected Overridable Sub LoggedIn()
        Me.Hide()
        Form3.Show()
    End Sub

    Private Sub btncancl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancl.Click
        Me.Close()
    End Sub

    Private Sub txtpassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
