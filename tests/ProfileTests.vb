''' <summary>PROFILE (Form1): its buttons, through the table adapter, to the database file.</summary>
Public Class ProfileTests
    Inherits ProgramTest

    ''' <summary>
    ''' Pump lets Form1 finish loading and binding before the test reads its boxes.
    ''' </summary>
    Private Function OpenProfile() As Form1
        OpenMenu().btnprofile.PerformClick()
        Pump()
        Return Forms.Form1
    End Function

    <Fact>
    Public Sub AddThenSaveWritesTheRecordWithNationalityAndGuardianAndShowsItAmongTheOthers()
        AddProfile("Santos")
        Dim profile As Form1 = OpenProfile()
        Answer(Sub() profile.btnadd.PerformClick(), Yes)
        Type(profile.LastnameTextBox, "Cruz")
        Type(profile.NationalityTextBox1, "Filipino")
        Type(profile.GuardianTextBox1, "Maria")
        ' Save opens a single SAVE confirmation, with no message after it.
        Assert.Equal({"SAVE"}, Answer(Sub() profile.btnsave.PerformClick(), Yes))
        Assert.Equal("Filipino", Query("SELECT nationality FROM [sample profile] WHERE lastname = ?", "Cruz"))
        Assert.Equal("Maria", Query("SELECT guardian FROM [sample profile] WHERE lastname = ?", "Cruz"))
        ' The ID box shows the key the database gave the new row, and the binding source keeps
        ' both Santos and Cruz rather than reloading only one.
        Assert.Equal(Query("SELECT ID FROM [sample profile] WHERE lastname = ?", "Cruz").ToString(), profile.IDTextBox.Text)
        Assert.Equal(2, profile.Sample_profileBindingSource.Count)
    End Sub

    <Fact>
    Public Sub AddWithAnEmptyAgeSavesNoAgeAndExitThenClosesTheForm()
        Dim profile As Form1 = OpenProfile()
        Answer(Sub() profile.btnadd.PerformClick(), Yes)
        Type(profile.LastnameTextBox, "Cruz")
        ' An empty age box is written as NULL, not as zero.
        Type(profile.AgeTextBox, "")
        Answer(Sub() profile.btnsave.PerformClick(), Yes)
        Assert.Equal(1L, CLng(Query("SELECT COUNT(*) FROM [sample profile] WHERE lastname = ? AND age IS NULL", "Cruz")))
        profile.btnexit.PerformClick()
        ' Exit disposes PROFILE rather than only hiding it.
        Assert.True(profile.IsDisposed)
    End Sub

    <Fact>
    Public Sub AddedRecordCanBeEditedAndDeletedWithoutReopeningAndDeleteThenFindsNoneLeft()
        Dim profile As Form1 = OpenProfile()
        Answer(Sub() profile.btnadd.PerformClick(), Yes)
        Type(profile.LastnameTextBox, "Cruz")
        Answer(Sub() profile.btnsave.PerformClick(), Yes)
        ' The record saved just before is edited and then deleted in the same session, so both
        ' writes must find it in the file by the ID it received on save.
        profile.btnedit.PerformClick()
        Type(profile.LastnameTextBox, "Santos")
        Answer(Sub() profile.btnsave.PerformClick(), Yes)
        Assert.Equal(0L, CountProfiles("Cruz"))
        Assert.Equal(1L, CountProfiles("Santos"))
        Answer(Sub() profile.btndelete.PerformClick(), Yes, Ok)
        Assert.Equal(0L, CLng(Query("SELECT COUNT(*) FROM [sample profile]")))
        ' With the table empty, Delete shows only its confirmation and no DELETE OK message.
        Assert.Equal({"DELETE"}, Answer(Sub() profile.btndelete.PerformClick(), Yes))
    End Sub

    <Fact>
    Public Sub RecordsWithAndWithoutBirthDateAndAgeCanBeBrowsed()
        ' Cruz has a birth date and an age, while Santos has neither; Cruz is shown first, as the
        ' record inserted first.
        Query("INSERT INTO [sample profile] (lastname, birthdate, age) VALUES (?, ?, ?)", "Cruz", #1/2/1990#, 30)
        AddProfile("Santos")
        Dim profile As Form1 = OpenProfile()
        Assert.Equal("30", profile.AgeTextBox.Text)
        Assert.Equal(#1/2/1990#, profile.BirthdateDateTimePicker.Value)
        profile.btnnext.PerformClick()
        Assert.Equal("Santos", profile.LastnameTextBox.Text)
        ' A NULL age is shown as an empty box.
        Assert.Equal("", profile.AgeTextBox.Text)
        profile.btnprev.PerformClick()
        Assert.Equal("Cruz", profile.LastnameTextBox.Text)
    End Sub

    <Fact>
    Public Sub EditThenSaveChangesTheRecord()
        AddProfile("Cruz")
        Dim profile As Form1 = OpenProfile()
        profile.btnedit.PerformClick()
        Assert.True(profile.LastnameTextBox.Enabled)
        Type(profile.LastnameTextBox, "Santos")
        Answer(Sub() profile.btnsave.PerformClick(), Yes)
        Assert.Equal(0L, CountProfiles("Cruz"))
        Assert.Equal(1L, CountProfiles("Santos"))
        ' Save makes the boxes read-only again after Edit made them editable.
        Assert.False(profile.LastnameTextBox.Enabled)
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheRecordAtOnce()
        AddProfile("Cruz")
        AddProfile("Santos")
        Dim profile As Form1 = OpenProfile()
        profile.btnnext.PerformClick()
        ' After Next moves onto Santos, Delete asks, then confirms with DELETE OK, and the row is
        ' gone from the file without any Save.
        Assert.Equal({"DELETE", "DELETE OK"}, Answer(Sub() profile.btndelete.PerformClick(), Yes, Ok))
        Assert.Equal(1L, CountProfiles("Cruz"))
        Assert.Equal(0L, CountProfiles("Santos"))
    End Sub

    <Fact>
    Public Sub AnsweringNoChangesNothing()
        AddProfile("Cruz")
        Dim profile As Form1 = OpenProfile()
        profile.btnedit.PerformClick()
        Type(profile.LastnameTextBox, "Santos")
        ' No on the Save confirmation and No on the Delete confirmation leave the stored record as
        ' it was.
        Answer(Sub() profile.btnsave.PerformClick(), No)
        Answer(Sub() profile.btndelete.PerformClick(), No)
        Assert.Equal(1L, CountProfiles("Cruz"))
    End Sub

    <Fact>
    Public Sub CancelBringsBackTheSavedRecords()
        AddProfile("Cruz")
        Dim profile As Form1 = OpenProfile()
        Answer(Sub() profile.btnadd.PerformClick(), Yes)
        Type(profile.LastnameTextBox, "Santos")
        Answer(Sub() profile.btncancel.PerformClick(), Yes)
        ' Cancel after an unsaved Add brings back the saved records: one row, shown on Cruz, and
        ' Santos never reaches the file.
        Assert.Equal(1, profile.Sample_profileBindingSource.Count)
        Assert.Equal("Cruz", profile.LastnameTextBox.Text)
        Assert.Equal(0L, CountProfiles("Santos"))
    End Sub

    <Fact>
    Public Sub SaveDataOnTheToolbarWritesANewRecordAndKeepsTheOthers()
        AddProfile("Cruz")
        Dim profile As Form1 = OpenProfile()
        Answer(Sub() profile.btnadd.PerformClick(), Yes)
        ' Text is set on the selected box with no binding written by hand, so the toolbar save
        ' item must end the edit itself; it writes Santos, keeps Cruz, and leaves the new record
        ' on screen.
        profile.LastnameTextBox.Select()
        profile.LastnameTextBox.Text = "Santos"
        profile.Sample_profileBindingNavigatorSaveItem.PerformClick()
        Assert.Equal(1L, CountProfiles("Santos"))
        Assert.Equal(2, profile.Sample_profileBindingSource.Count)
        Assert.Equal("Santos", profile.LastnameTextBox.Text)
    End Sub
End Class
