Imports sample_activity.sample_activityDataSetTableAdapters

''' <summary>The rules of the table adapters and the TableAdapterManager that the forms rest on.</summary>
Public Class AdapterTests
    Inherits ProgramTest

    ''' <summary>
    ''' Fill returns the number of rows loaded from the database, here 1, not the size of the table:
    ''' with ClearBeforeFill off the row Cruz is appended after Santos, which exists only in memory,
    ''' and with it on the table is emptied before the same single row is loaded.
    ''' </summary>
    <Fact>
    Public Sub FillEmptiesTheTableFirstOnlyWithClearBeforeFill()
        AddProfile("Cruz")
        Dim data As New sample_activityDataSet
        data.sample_profile.Addsample_profileRow("Santos", "", "", "", "", "", #1/2/1990#, 30, "", "", "", "", "", "")
        Dim adapter As New sample_profileTableAdapter With {.ClearBeforeFill = False}
        Assert.Equal(1, adapter.Fill(data.sample_profile))
        Assert.Equal({"Santos", "Cruz"}, data.sample_profile.Select(Function(row) row.lastname))
        adapter.ClearBeforeFill = True
        Assert.Equal(1, adapter.Fill(data.sample_profile))
        Assert.Equal({"Cruz"}, data.sample_profile.Select(Function(row) row.lastname))
    End Sub

    <Fact>
    Public Sub SavedNewRowCarriesItsDatabaseId()
        AddProfile("Cruz")
        Dim data As New sample_activityDataSet
        Dim row = data.sample_profile.Addsample_profileRow("Santos", "", "", "", "", "", #1/2/1990#, 30, "", "", "", "", "", "")
        Dim user = data.user.AdduserRow("guest", "secret")
        ' Update returns the number of rows it wrote, one per table here.
        Assert.Equal(1, New sample_profileTableAdapter().Update(data.sample_profile))
        Assert.Equal(1, New userTableAdapter().Update(data.user))
        Assert.Equal(row.ID, CInt(CLng(Query("SELECT ID FROM [sample profile] WHERE lastname = ?", "Santos"))))
        Assert.Equal(user.ID, CInt(CLng(Query("SELECT ID FROM [user] WHERE username = ?", "guest"))))
    End Sub

    <Fact>
    Public Sub UpdateAllWritesAddedChangedAndDeletedRowsOfBothTables()
        AddProfile("Cruz")
        AddProfile("Reyes")
        Dim data As New sample_activityDataSet
        Call New sample_profileTableAdapter().Fill(data.sample_profile)
        Call New userTableAdapter().Fill(data.user)
        data.sample_profile.Addsample_profileRow("Santos", "", "", "", "", "", #1/2/1990#, 30, "", "", "", "", "", "")
        data.sample_profile(0).lastname = "Garcia"
        ' Rows 0 and 1 are Cruz and Reyes in the order Fill loaded them, as the counts afterwards
        ' confirm.
        data.sample_profile(1).Delete()
        data.user(0).password = "changed"
        data.user.AdduserRow("guest", "secret")
        Dim manager As New TableAdapterManager With {.sample_profileTableAdapter = New sample_profileTableAdapter, .userTableAdapter = New userTableAdapter}
        Assert.Equal(5, manager.UpdateAll(data))
        Assert.False(data.HasChanges)
        Assert.Equal({0L, 1L, 0L, 1L}, {CountProfiles("Cruz"), CountProfiles("Garcia"), CountProfiles("Reyes"), CountProfiles("Santos")})
        Assert.Equal("changed", Query("SELECT password FROM [user] WHERE username = ?", "admin"))
        ' Two accounts remain after one is added, so the database holds only admin before the
        ' test.
        Assert.Equal(2L, CLng(Query("SELECT COUNT(*) FROM [user]")))
    End Sub

    ''' <summary>
    ''' With no user adapter set, UpdateAll writes only the profile add and returns 1; admin's
    ''' changed password stays in memory and the stored one is still admin.
    ''' </summary>
    <Fact>
    Public Sub UpdateAllSkipsATableWhoseAdapterIsNotSet()
        Dim data As New sample_activityDataSet
        Call New userTableAdapter().Fill(data.user)
        data.user(0).password = "changed"
        data.sample_profile.Addsample_profileRow("Santos", "", "", "", "", "", #1/2/1990#, 30, "", "", "", "", "", "")
        Dim manager As New TableAdapterManager With {.sample_profileTableAdapter = New sample_profileTableAdapter}
        Assert.Equal(1, manager.UpdateAll(data))
        Assert.Equal(1L, CountProfiles("Santos"))
        Assert.Equal("admin", Query("SELECT password FROM [user] WHERE username = ?", "admin"))
    End Sub
End Class
