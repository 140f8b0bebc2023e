Public Class Form2

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.UserTableAdapter.Fill(Me.Sample_activityDataSet.user)

    End Sub

    Private Sub btnok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnok.Click

        Dim rw As DataRow
        For Each rw In Sample_activityDataSet.user
            If rw.Item("username") = txtusername.Text Then
                If rw.Item("password") = txtpassword.Text Then
                    Me.Hide()
                Else
                    MsgBox("Access is Denied!", MsgBoxStyle.Critical, "Incorrect UserName/Password")
                End If
            End If
        Next
       
       
    End Sub

    Private Sub txtpassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
End Class
