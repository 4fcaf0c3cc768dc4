Imports System.Collections.ObjectModel
Imports System.Reflection
Imports Microsoft.VisualBasic.ApplicationServices
Imports BackupTithe

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the backup form end to end on a throwaway folder tree. The constructor makes Tithe6 with
''' Data1 and Data2, each holding a Tithe.db3 whose text names its folder, and points SYSTEMDRIVE at
''' the tree's root. Start hands the form a command line and shows it, and each test then clicks
''' buttons and checks the files and the texts shown. Dispose deletes the tree.
''' </summary>
Public Class BackupTitheTests
    Implements IDisposable

    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "BackupTitheTests" & Guid.NewGuid().ToString("N"))
    Private ReadOnly parent As String = Path.Combine(root, "Tithe6")

    Public Sub New()
        For Each d In {"Data1", "Data2"}
            Directory.CreateDirectory(Path.Combine(parent, d))
            File.WriteAllText(Path.Combine(parent, d, "Tithe.db3"), "live " & d)
        Next
        ' SYSTEMDRIVE and the current directory are process-wide, which is why the assembly turns
        ' off parallel test runs.
        Environment.SetEnvironmentVariable("SYSTEMDRIVE", root)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The working directory is moved out of root first, since one test sets it to root, the
        ' tree about to be deleted.
        Directory.SetCurrentDirectory(Path.GetTempPath())
        Try
            Directory.Delete(root, True)
        Catch ex As IOException
            ' the stand-in "C:\" folder may outlive the run; it lies in the temp folder
        End Try
    End Sub

    ''' <summary>Starts the form as the program does, with the given command line.</summary>
    Private Function Start(ParamArray args() As String) As FormBackupTithe
        Dim app = Global.BackupTithe.My.MyProject.Application
        ' My.Application keeps its command line in the non-public InternalCommandLine property of
        ' ConsoleApplicationBase; setting it by reflection gives each test its own arguments
        ' within the same process.
        GetType(ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.Instance Or BindingFlags.NonPublic) _
            .SetValue(app, New ReadOnlyCollection(Of String)(args))
        Dim f As New FormBackupTithe()
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub StartShowsTheFolderArgumentOrEndsOnABadOne()
        Dim f = Start(parent)
        Assert.Equal("Parent Data Folder: " & parent, f.LabelDataPath.Text)
        f.Close()

        Dim bad = Path.Combine(root, "nowhere")
        Using dlg As New DialogAnswerer("OK")
            f = Start(bad)
            Assert.StartsWith(bad & " is not a valid Parent Data Folder", dlg.Texts.Single())
        End Using
        ' The assert expects the form to have closed itself after the error dialog; DoEvents lets
        ' pending window messages run before Visible is checked.
        Application.DoEvents()
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub BackupCopiesTheParentFolderIntoTodaysFolder()
        Dim usb = Path.Combine(root, "usb")
        Directory.CreateDirectory(usb)
        Dim f = Start(parent)
        Using dlg As New DialogAnswerer("folder:" & usb, "OK")
            f.ButtonBackup.PerformClick()
            Assert.Equal("Done", dlg.Texts.Last())
        End Using
        ' The copy lands in a folder named by today's date as eight digits, yyyyMMdd, under
        ' usb/Tithe6.
        Dim copied = Path.Combine(usb, "Tithe6", Today.ToString("yyyyMMdd"), "Data1", "Tithe.db3")
        Assert.Equal("live Data1", File.ReadAllText(copied))
        ' Keeping the C:\ that the dialog starts on is refused. Linux has no drive C:, so a folder
        ' of that name in the working directory stands for it.
        Directory.SetCurrentDirectory(root)
        Directory.CreateDirectory("C:\")
        Using dlg As New DialogAnswerer("Cancel", "OK")
            f.ButtonBackup.PerformClick()
            Assert.Equal("Select a USB thumb drive.  Cannot backup to C:\", dlg.Texts.Last())
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub RestoreOverwritesTheChosenDatabaseOnlyAfterYes()
        Dim backup = Path.Combine(root, "usb", "Tithe.db3")
        Directory.CreateDirectory(Path.GetDirectoryName(backup))
        File.WriteAllText(backup, "backup")
        Dim f = Start(parent)
        Assert.True(f.ButtonRestore2.Visible)
        ' Answering No must leave Data1 untouched, which the next assert checks by its original
        ' text.
        Using New DialogAnswerer("file:" & backup, "No")
            f.ButtonRestore1.PerformClick()
        End Using
        Assert.Equal("live Data1", File.ReadAllText(Path.Combine(parent, "Data1", "Tithe.db3")))
        Using dlg As New DialogAnswerer("file:" & backup, "Yes", "OK")
            f.ButtonRestore1.PerformClick()
            Assert.Equal("Done", dlg.Texts.Last())
        End Using
        Assert.Equal("backup", File.ReadAllText(Path.Combine(parent, "Data1", "Tithe.db3")))
        Using New DialogAnswerer("file:" & backup, "Yes", "OK")
            f.ButtonRestore2.PerformClick()
        End Using
        Assert.Equal("backup", File.ReadAllText(Path.Combine(parent, "Data2", "Tithe.db3")))
        f.Close()

        ' With Data2's database gone, a freshly started form hides the second restore button.
        File.Delete(Path.Combine(parent, "Data2", "Tithe.db3"))
        Assert.False(Start(parent).ButtonRestore2.Visible)
    End Sub
End Class
