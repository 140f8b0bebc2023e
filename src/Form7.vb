Imports System

Public Class Form7

    Private Sub btnbackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbackup.Click
        If MsgBox("Back up database, are you sure?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Back Up") = MsgBoxResult.Yes Then
            ' Overwrites any earlier backup on that drive. The relative source resolves against
            ' the current directory; drive text must end in "\".
            ' A drive that is missing or not ready fails the copy: say so, as the program would
            ' otherwise end.
            Try
                My.Computer.FileSystem.CopyFile("sample_activity.mdb", cbselect1.Text + "sample_activitybackup.mdb", True)
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, "Back Up")
            End Try
        End If

    End Sub

    Private Sub btnclose3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose3.Click
        Me.Close()
    End Sub

    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        For i As Integer = 3 To 26

            cbselect1.Items.Add("A:\")

        Next

    End Sub
End Class
