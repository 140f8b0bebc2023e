''' <summary>BACK UP (Form7) and RESTORE (Form6) of the database file in the current folder.</summary>
Public Class BackupTests
    Inherits ProgramTest

    ''' <summary>
    ''' The folder ends with a separator because the backup file name is appended to it directly, as
    ''' the file comparison below shows.
    ''' </summary>
    Private ReadOnly Drive As String = Path.Combine(Folder, "drive") & Path.DirectorySeparatorChar

    Private Sub BackUp()
        OpenMenu().btnbackup.PerformClick()
        Dim form As Form7 = Forms.Form7
        form.cbselect1.Text = Drive
        Assert.Equal({"Back Up"}, Answer(Sub() form.btnbackup.PerformClick(), Yes))
    End Sub

    Private Sub Restore(ByVal from As String)
        Forms.Form3.btnrestore.PerformClick()
        Dim form As Form6 = Forms.Form6
        form.cbselect.Text = from
        Answer(Sub() form.btnrestore.PerformClick(), Yes)
    End Sub

    <Fact>
    Public Sub BackUpWritesTheBackupToTheTypedFolderOrSaysWhyNot()
        Directory.CreateDirectory(Drive)
        AddProfile("Cruz")
        BackUp()
        Assert.Equal(File.ReadAllBytes("sample_activity.mdb"), File.ReadAllBytes(Drive & "sample_activitybackup.mdb"))
        ' A file cannot be created under /proc, so after the confirmation a second Back Up window
        ' reports the failure and is closed with Ok.
        Forms.Form7.cbselect1.Text = "/proc/backup/"
        Assert.Equal({"Back Up", "Back Up"}, Answer(Sub() Forms.Form7.btnbackup.PerformClick(), Yes, Ok))
    End Sub

    <Fact>
    Public Sub RestoreBringsTheDatabaseBackToTheBackup()
        Directory.CreateDirectory(Drive)
        AddProfile("Cruz")
        BackUp()
        ' Santos is added after the backup, so restoring drops it and keeps Cruz.
        AddProfile("Santos")
        Restore(Drive)
        Assert.Equal(1L, CountProfiles("Cruz"))
        Assert.Equal(0L, CountProfiles("Santos"))
    End Sub

    <Fact>
    Public Sub RestoreFromAFolderWithNoBackupLeavesTheDatabase()
        Directory.CreateDirectory(Drive)
        ' Restore uses the menu that is already open, so the menu is opened first; the folder
        ' holds no backup, and Cruz is still there afterwards.
        OpenMenu()
        AddProfile("Cruz")
        Restore(Drive)
        Assert.Equal(1L, CountProfiles("Cruz"))
    End Sub
End Class
