' After a Yes confirmation, copies the backup file from the drive chosen in cbselect over the
' working database in the current directory.
Imports System

Public Class Form6

    Private Sub btnrestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrestore.Click
        If MsgBox("Restore database backup, are you sure?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Restore") = MsgBoxResult.Yes Then

            ' Drive text must end in "\"; with no backup there, nothing happens and no message
            ' shows.
            If My.Computer.FileSystem.FileExists(cbselect.Text + "sample_activitybackup.mdb") Then
                My.Computer.FileSystem.CopyFile(cbselect.Text + "sample_activitybackup.mdb", "sample_activity.mdb", True)
            End If

        End If

    End Sub

    Private Sub btnclose2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnclose2.Click
        Me.Close()
    End Sub
End Class
