Imports MSSQL2SQLite

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>MSSQL2SQLite: picking the Tithe 5 source and the Tithe 6 target file.</summary>
Public Class PickTheFilesTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh GUID-named folder per test keeps each test's files and Form1's start-up lookups
    ''' apart; Dispose deletes it.
    ''' </summary>
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "MSSQL2SQLiteTests" & Guid.NewGuid().ToString("N"))
    ' Form1 looks for <SYSTEMDRIVE>\Users\Public\Tithe6\Data1\Tithe.db3 at start.
    Private ReadOnly data1Db3 As String = Path.Combine(root, "Users", "Public", "Tithe6", "Data1", "Tithe.db3")

    Public Sub New()
        ' Only the folder is made here. Each test creates just the files it needs, and empty files
        ' are enough because these tests never open them.
        Directory.CreateDirectory(root)
        Directory.SetCurrentDirectory(root)
        ' With SYSTEMDRIVE at root, Form1 finds Users\Public\Tithe6\Data1\Tithe.db3 only when a
        ' test has created it under root.
        Environment.SetEnvironmentVariable("SYSTEMDRIVE", root)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Directory.Delete(root, True)
    End Sub

    Private Shared Sub Touch(ParamArray files() As String)
        For Each f In files
            ' Parent folders are created first, so any nested path can be passed.
            Directory.CreateDirectory(Path.GetDirectoryName(f))
            File.WriteAllText(f, "")
        Next
    End Sub

    ''' <summary>
    ''' Makes a file in C:\Program Files\Evvilia\Tithe5, where Form1 looks for Tithe.mdf at start. Linux
    ''' has no drive C:; Mono looks that name up in the working directory as one file name.
    ''' </summary>
    Private Sub TouchInProgramFiles(ParamArray names() As String)
        For Each name In names
            ' The file is written in root and then moved to the backslash name. The working
            ' directory set in the constructor keeps that name inside root, so Dispose removes it
            ' too.
            Dim made = Path.Combine(root, name)
            File.WriteAllText(made, "")
            File.Move(made, "C:\Program Files\Evvilia\Tithe5\" & name)
        Next
    End Sub

    Private Shared Function Start() As Form1
        ' Start picks nothing; the form holds only what it found by itself at start.
        Dim f As New Form1()
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub PickingBothFilesShowsThemAndEnablesConvert()
        Dim mdf = Path.Combine(root, "old", "Tithe.mdf")
        Dim db3 = Path.Combine(root, "new", "Tithe.db3")
        Touch(mdf, db3)
        Dim f = Start()
        ' Neither start-up location holds a file here, so Convert stays off until both files are
        ' picked.
        Assert.False(f.ButtonConvert.Enabled)
        Using New DialogAnswerer("file:" & mdf)
            f.ButtonSelectMDF.PerformClick()
        End Using
        Assert.Equal(mdf, f.LabelT5.Text)
        ' One picked file is not enough: Convert needs both.
        Assert.False(f.ButtonConvert.Enabled)
        Using New DialogAnswerer("file:" & db3)
            f.ButtonSelectDB3.PerformClick()
        End Using
        Assert.Equal(db3, f.LabelT6.Text)
        Assert.True(f.ButtonConvert.Enabled)
        ' The conversion reads and writes the picked files.
        Assert.Contains("AttachDbFilename=""" & mdf & """", Global.MSSQL2SQLite.My.MySettings.Default.Tithe5ConnectionString)
        Assert.Equal("data source=""" & db3 & """", Global.MSSQL2SQLite.My.MySettings.Default.Tithe6ConnectionString)
        f.Close()
    End Sub

    <Fact>
    Public Sub FilesFoundAtStartAreKeptOnCancelAndAWrongNameDisablesConvert()
        Touch(data1Db3)
        ' The log file is created next to the .mdf because, as the last test shows, an .mdf
        ' without Tithe_log.ldf is not taken at start.
        TouchInProgramFiles("Tithe.mdf", "Tithe_log.ldf")
        Dim wrongDb3 = Path.Combine(root, "Other.db3")
        Dim wrongMdf = Path.Combine(root, "Other.mdf")
        Touch(wrongDb3, wrongMdf)
        Dim f = Start()
        Assert.Equal("C:\Program Files\Evvilia\Tithe5\Tithe.mdf", f.LabelT5.Text)
        ' The label joins root with a backslash path, so on Linux it mixes both separators, and
        ' the test expects exactly that text.
        Assert.Equal(root & "\Users\Public\Tithe6\Data1\Tithe.db3", f.LabelT6.Text)
        Assert.True(f.ButtonConvert.Enabled)
        ' Cancelling the file dialog must keep the file found at start and keep Convert enabled;
        ' the dialog's title is checked as the only prompt shown.
        Using dlg As New DialogAnswerer("Cancel")
            f.ButtonSelectDB3.PerformClick()
            Assert.Equal("Select the Tithe.db3 you want to use", dlg.Texts.Single())
        End Using
        Assert.Equal(root & "\Users\Public\Tithe6\Data1\Tithe.db3", f.LabelT6.Text)
        Assert.True(f.ButtonConvert.Enabled)

        Using New DialogAnswerer("file:" & wrongDb3)
            f.ButtonSelectDB3.PerformClick()
        End Using
        ' A file with the wrong name replaces the label with a prompt and turns Convert off.
        Assert.Equal("Select a valid Tithe.db3 file", f.LabelT6.Text)
        Assert.False(f.ButtonConvert.Enabled)
        ' Picking the right .db3 again restores Convert, so the wrong-.mdf check that follows
        ' tests only the source file.
        Using New DialogAnswerer("file:" & data1Db3)
            f.ButtonSelectDB3.PerformClick()
        End Using
        Assert.True(f.ButtonConvert.Enabled)
        Using New DialogAnswerer("file:" & wrongMdf)
            f.ButtonSelectMDF.PerformClick()
        End Using
        Assert.Equal("Select a valid Tithe.mdf file", f.LabelT5.Text)
        Assert.False(f.ButtonConvert.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub AnMdfWithoutItsLogFileIsNotTakenAtStart()
        Touch(data1Db3)
        ' Only Tithe.mdf is created, without Tithe_log.ldf.
        TouchInProgramFiles("Tithe.mdf")
        Dim f = Start()
        Assert.DoesNotContain("Evvilia", f.LabelT5.Text)
        Assert.False(f.ButtonConvert.Enabled)
        f.Close()
    End Sub
End Class
