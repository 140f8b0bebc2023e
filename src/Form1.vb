Public Class Form1

    Private Sub enabledcontrol()

        IDTextBox.Enabled = True
        LastnameTextBox.Enabled = True
        FirstnameTextBox.Enabled = True
        MiTextBox.Enabled = True
        AddressTextBox.Enabled = True
        GenderTextBox.Enabled = True
        BirthpalceTextBox.Enabled = True
        BirthdateDateTimePicker.Enabled = True
        AgeTextBox.Enabled = True
        CountryTextBox.Enabled = True
        CivilstatusTextBox.Enabled = True
        ContactnoTextBox.Enabled = True
        EmailaddTextBox1.Enabled = True
        NationalityTextBox1.Enabled = True
        GuardianTextBox1.Enabled = True
    End Sub
    ''' <summary>
    ''' Keep this list in step with enabledcontrol so every bound field locks and unlocks together.
    ''' </summary>
    Private Sub disabledcontrol()
        IDTextBox.Enabled = False
        LastnameTextBox.Enabled = False
        FirstnameTextBox.Enabled = False
        MiTextBox.Enabled = False
        AddressTextBox.Enabled = False
        GenderTextBox.Enabled = False
        BirthpalceTextBox.Enabled = False
        BirthdateDateTimePicker.Enabled = False
        AgeTextBox.Enabled = False
        CountryTextBox.Enabled = False
        CivilstatusTextBox.Enabled = False
        ContactnoTextBox.Enabled = False
        EmailaddTextBox1.Enabled = False
        NationalityTextBox1.Enabled = False
        GuardianTextBox1.Enabled = False
    End Sub

    Private Sub Sample_profileBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sample_profileBindingNavigatorSaveItem.Click
        ' Validate commits the focused control's value before EndEdit pushes it into the row. Mono
        ' leaves Validate unimplemented, so the focused control's bindings are written here.
        Me.Validate()
        If Me.ActiveControl IsNot Nothing Then
            For Each field As Binding In Me.ActiveControl.DataBindings
                field.WriteValue()
            Next
        End If
        Me.Sample_profileBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.Sample_activityDataSet)
        ' ADD cleared the other rows: reload them all, and stay on the saved row.
        Dim saved As Object = Me.Sample_profileBindingSource.Current?("ID")
        Me.Sample_profileTableAdapter.Fill(Me.Sample_activityDataSet.sample_profile)
        Me.Sample_profileBindingSource.Position = Me.Sample_profileBindingSource.Find("ID", saved)

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The designer turns formatting on for every binding, but Mono's Binding constructor drops
        ' that argument: an empty birth date would then throw and an empty age show the last value.
        ' Mono cannot parse an empty age either, which .NET writes as no value: the box would fail
        ' validation, keep the focus and stop the form from closing, so it is written as no value here.
        For Each box As Control In Me.Controls
            For Each field As Binding In box.DataBindings
                field.FormattingEnabled = True
            Next
        Next
        AddHandler AgeTextBox.DataBindings("Text").Parse, Sub(field, age) If age.Value = "" Then age.Value = DBNull.Value
        Me.Sample_profileTableAdapter.Fill(Me.Sample_activityDataSet.sample_profile)
        disabledcontrol()
    End Sub
    
    Private Sub btnnext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnnext.Click
        Me.Sample_profileBindingSource.MoveNext()
    End Sub


    Private Sub btnprev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnprev.Click
        Me.Sample_profileBindingSource.MovePrevious()
    End Sub

    
    
    Private Sub btnadd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnadd.Click
        If MsgBox("Add new Record?", vbQuestion + vbYesNo, "ADD") = vbYes Then


            ' Clearing empties every table in the dataset, so only the new row can be browsed
            ' until Save or Cancel refills it, and any unsaved edits to other rows are dropped.
            Me.Sample_activityDataSet.Clear()
            Me.Sample_profileBindingSource.AddNew()
            enabledcontrol()
        End If
    End Sub

    Private Sub btnsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnsave.Click
        If MsgBox("Save Records,are you sure?", vbYesNo, "SAVE") = vbYes Then
            ' EndEdit must run before Update, or the edit in progress is not yet in the row and is
            ' not written.
            Me.Sample_profileBindingSource.EndEdit()

            Me.Sample_profileTableAdapter.Update(Me.Sample_activityDataSet.sample_profile)
            ' ADD cleared the other rows: reload them all, and stay on the saved row.
            Dim saved As Object = Me.Sample_profileBindingSource.Current?("ID")
            Me.Sample_profileTableAdapter.Fill(Me.Sample_activityDataSet.sample_profile)
            Me.Sample_profileBindingSource.Position = Me.Sample_profileBindingSource.Find("ID", saved)
            disabledcontrol()
        End If
    End Sub

    Private Sub btncancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btncancel.Click
        If MsgBox("CANCEL CURRENT OPERATION?", vbYesNo + vbQuestion, "CANCEL") = vbYes Then

            Me.Sample_profileBindingSource.CancelEdit()
            ' ClearBeforeFill is True, so this reload replaces the rows and discards unsaved added
            ' rows.
            Me.Sample_profileTableAdapter.Fill(Me.Sample_activityDataSet.sample_profile)
            disabledcontrol()
        End If
    End Sub

    Private Sub btnexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnexit.Click
        Me.Close()
    End Sub

    Private Sub GuardianLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub btnedit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnedit.Click
        ' Changes reach the row through the bindings and are written only by a save.
        enabledcontrol()

    End Sub

    Private Sub btndelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndelete.Click
        ' DefaultButton2 makes No the default, so pressing Enter does not delete. With no record,
        ' Position is -1 and there is nothing to delete.
        If MsgBox("Delete this current Record,are you sure?", vbYesNo + MsgBoxStyle.DefaultButton2, "DELETE") = vbYes AndAlso Me.Sample_profileBindingSource.Position >= 0 Then

            Me.Sample_profileBindingSource.RemoveAt(Me.Sample_profileBindingSource.Position)
            ' RemoveAt only marks the row deleted; this Update sends the delete to the database at
            ' once, without waiting for Save.
            Me.Sample_profileTableAdapter.Update(Me.Sample_activityDataSet.sample_profile)
            MsgBox("Data Succesfully Deleted!", vbInformation, "DELETE OK")
        End If

    End Sub
End Class
