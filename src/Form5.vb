Imports System.Windows.Forms
Public Class Form5
    Public bAccess As Boolean

    ''' <summary>
    ''' Unlocks the username and password boxes so the bound record can be edited; called by Add and
    ''' Change.
    ''' </summary>
    Private Sub enableduser()
        UsernameTextBox.Enabled = True
        PasswordTextBox.Enabled = True
    End Sub
    ''' <summary>
    ''' Locks both boxes again; called on load, after Save and after Cancel, so edits need Add or
    ''' Change first.
    ''' </summary>
    Private Sub disableduser()
        UsernameTextBox.Enabled = False
        PasswordTextBox.Enabled = False
    End Sub

    Private Sub Form5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Loads every user row into the data set before the form appears, so the navigation
        ' buttons have records to move through.
        Me.UserTableAdapter.Fill(Me.Sample_activityDataSet.user)

        disableduser()
    End Sub
    Private Sub Form5_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' ShowDialog blocks until Form4 closes; bAccess is read only afterwards, and if it is
        ' still False the application ends at once.
        Form4.ShowDialog()
        If bAccess = False Then
            End
        End If
    End Sub

    Private Sub UserBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserBindingNavigatorSaveItem.Click
        ' Validate plus WriteValue push any text still being typed in the focused control into its
        ' bound row before EndEdit commits it.
        Me.Validate()
        If Me.ActiveControl IsNot Nothing Then
            For Each field As Binding In Me.ActiveControl.DataBindings
                field.WriteValue()
            Next
        End If
        Me.UserBindingSource.EndEdit()
        ' UpdateAll sends the inserts, updates and deletes of every table in the data set to the
        ' database.
        Me.TableAdapterManager.UpdateAll(Me.Sample_activityDataSet)
        ' ADD cleared the other rows: reload them all, and stay on the saved row.
        Dim saved As Object = Me.UserBindingSource.Current?("ID")
        Me.UserTableAdapter.Fill(Me.Sample_activityDataSet.user)
        Me.UserBindingSource.Position = Me.UserBindingSource.Find("ID", saved)

    End Sub

    Private Sub btnnext1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnext1.Click
        Me.UserBindingSource.MoveNext()
    End Sub

    Private Sub btnprev1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprev1.Click
        Me.UserBindingSource.MovePrevious()
    End Sub

    Private Sub btnadd1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd1.Click
        If MsgBox("Add new Record?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "ADD") = MsgBoxResult.Yes Then
            ' Clear empties every table in the data set, so the new blank row is the only one
            ' shown until a save or cancel reloads them.
            Me.Sample_activityDataSet.Clear()
            Me.UserBindingSource.AddNew()
            enableduser()
            Return
        End If

    End Sub

    Private Sub btnsave1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave1.Click
        If MsgBox("Save Records,are you sure?", MsgBoxStyle.YesNo, "SAVE") = MsgBoxResult.Yes Then
            ' EndEdit commits the pending new or edited row; without it Update would not see that
            ' row.
            Me.UserBindingSource.EndEdit()
            Me.UserTableAdapter.Update(Me.Sample_activityDataSet.user)
            ' ADD cleared the other rows: reload them all, and stay on the saved row.
            Dim saved As Object = Me.UserBindingSource.Current?("ID")
            Me.UserTableAdapter.Fill(Me.Sample_activityDataSet.user)
            Me.UserBindingSource.Position = Me.UserBindingSource.Find("ID", saved)
            disableduser()
        End If
    End Sub

    Private Sub btnexit1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit1.Click
        Me.Close()

    End Sub

    Private Sub btncancel1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel1.Click
        If MsgBox("CANCEL CURRENT OPERATION?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "CANCEL") = MsgBoxResult.Yes Then
            ' CancelEdit drops the uncommitted row, and Fill restores the rows that Add cleared.
            Me.UserBindingSource.CancelEdit()
            Me.UserTableAdapter.Fill(Me.Sample_activityDataSet.user)
            disableduser()
        End If
    End Sub

    Private Sub btnchange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnchange.Click
        ' Only unlocks editing; the change is stored when Save or the navigator save item is used.
        enableduser()
    End Sub

    Private Sub btndelete1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete1.Click
        ' With no account, Position is -1 and there is nothing to delete.
        If MsgBox("Delete this current Record,are you sure?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, "DELETE") = MsgBoxResult.Yes AndAlso UserBindingSource.Position() >= 0 Then
            Me.UserBindingSource.RemoveAt(UserBindingSource.Position())
            ' RemoveAt marks the row as deleted, and Update sends that delete to the database
            ' straight away.
            Me.UserTableAdapter.Update(Me.Sample_activityDataSet.user)
            MsgBox("Data Succesfully Deleted!", MsgBoxStyle.Information, "DELETE OK")
        End If
    End Sub

End Class
