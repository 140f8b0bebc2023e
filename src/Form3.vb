Public Class Form3

    Private Sub btnprofile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprofile.Click
        Form1.Show()
    End Sub

    Private Sub btnaccount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnaccount.Click
        Form5.Show()
    End Sub

    Private Sub btnbackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnbackup.Click
        Form7.Show()
    End Sub

    Private Sub btnrestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnrestore.Click
        Form6.Show()
    End Sub

    Private Sub btnreport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnreport.Click
        Form8.Show()
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    Private Sub Form3_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Close every form still open, since Mono's finalizers of forms left undisposed can crash the
        ' program as it ends; Form2, the main form, is only hidden after the log-in: closing it ends it.
        ' Mono validates every box on Close and cancels it when one fails, as an age that is not a
        ' number does, so the form is disposed as well.
        For Each openForm As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            If openForm IsNot Me Then openForm.Close() : openForm.Dispose()
        Next
    End Sub
End Class
