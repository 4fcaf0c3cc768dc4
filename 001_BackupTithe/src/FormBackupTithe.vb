''' <summary>
''' Backs up and restores a data folder holding Tithe.db3 databases. Load sets the parent data
''' folder DBDir from the system drive and OS name, or from a command-line argument, and shows the
''' second restore button only when Data2 already has a database. Backup copies the whole folder
''' into a dated subfolder of a location the user picks. Each restore handler copies a user-chosen
''' Tithe.db3 over the live copy in Data1 or Data2. Every handler builds its paths from DBDir, which
''' Load sets before any button can be clicked.
''' </summary>
Public Class FormBackupTithe

    ''' <summary>
    ''' Parent data folder, with no trailing backslash, because every path below appends a segment
    ''' starting with "\".
    ''' </summary>
    Dim DBDir As String = ""

    Private Sub FormBackupTithe_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim Argmnt As String = ""
        Dim cntr As Integer = 1

        Cursor.Current = Cursors.AppStarting

        Me.Text = "Backup/Restore Tithe ver: " & My.Application.Info.Version.ToString


        Dim drive As String
        drive = Environment.GetEnvironmentVariable("SYSTEMDRIVE").ToString

        ' An OS name containing "XP" selects the All Users profile path; any other OS uses the
        ' Public folder, so system drive C: gives C:\Users\Public\Tithe6.
        If My.Computer.Info.OSFullName.ToUpper.Contains("XP") Then
            DBDir = drive & "\Documents and Settings\All Users\Tithe6"
        Else
            DBDir = drive & "\Users\Public\Tithe6"
        End If

        ' Each argument in turn replaces DBDir, so with several arguments the last one that passes
        ' the check is used, and with none the default stays. CommandLineArgs is zero-based, hence
        ' cntr - 1.
        For cntr = 1 To My.Application.CommandLineArgs.Count

            Argmnt = My.Application.CommandLineArgs.Item(cntr - 1)

            DBDir = Argmnt

            If Not (My.Computer.FileSystem.DirectoryExists(DBDir)) Then
                MsgBox(Argmnt & " is not a valid Parent Data Folder" & vbCrLf & vbCrLf & "Example:  BackupTithe C:\Users\Public\Tithe6")
                Application.Exit()
            End If
        Next

        ' The Data2 restore is offered only when that database already exists.
        If My.Computer.FileSystem.FileExists(DBDir & "\Data2\Tithe.db3") Then
            ButtonRestore2.Visible = True
        Else
            ButtonRestore2.Visible = False
        End If

        LabelDataPath.Text = "Parent Data Folder: " & DBDir

    End Sub


    Private Sub ButtonBackup_Click(sender As Object, e As EventArgs) Handles ButtonBackup.Click

        ' The yyyyMMdd stamp is eight digits, year then month then day, so every backup on the
        ' same day goes to one folder.
        Dim dt As String = Today.ToString("yyyyMMdd")

        FolderBrowserDialog1.Description = "Select the USB drive or a folder."
        FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        FolderBrowserDialog1.SelectedPath = "C:\"
        FolderBrowserDialog1.ShowDialog()

        ' The dialog result is not checked, so Cancel leaves SelectedPath at "C:\", which the next
        ' test rejects.
        If (My.Computer.FileSystem.DirectoryExists(FolderBrowserDialog1.SelectedPath)) Then
            If FolderBrowserDialog1.SelectedPath = "C:\" Then
                MsgBox("Select a USB thumb drive.  Cannot backup to C:\")
                Exit Sub
            End If
            If Not (My.Computer.FileSystem.DirectoryExists(FolderBrowserDialog1.SelectedPath & "\Tithe6\" & dt)) Then
                My.Computer.FileSystem.CreateDirectory(FolderBrowserDialog1.SelectedPath & "\Tithe6\" & dt)
            End If

            Try
                ' Overwrite is True, so a second backup on the same day replaces same-named files;
                ' files found only in the target stay.
                My.Computer.FileSystem.CopyDirectory(DBDir, FolderBrowserDialog1.SelectedPath & "\Tithe6\" & dt, True)
                MsgBox("Done")

            Catch ex As Exception
                MsgBox("Error Copying the folders." & vbCrLf & ex.Message)
            End Try
        Else
            MsgBox("Not a valid folder.")
        End If
    End Sub


    Private Sub ButtonRestore1_Click(sender As Object, e As EventArgs) Handles ButtonRestore1.Click
        Dim restoreDialog As New OpenFileDialog()
        restoreDialog.InitialDirectory = DBDir & "\Data1\Backup"
        restoreDialog.Filter = "db3 files (Tithe.db3)|Tithe.db3"
        restoreDialog.Title = "Select the Tithe.db3 you want to use"
        restoreDialog.FilterIndex = 1
        restoreDialog.RestoreDirectory = False

        If restoreDialog.ShowDialog() = DialogResult.OK Then
            Try
                ' Opening and at once disposing the stream checks that the file is readable; any
                ' failure goes to the outer Catch.
                restoreDialog.OpenFile().Dispose()
                ' The filter shows only Tithe.db3, but a name typed into the dialog bypasses it,
                ' so the path is checked again without regard to case.
                If UCase(restoreDialog.FileName).Contains("TITHE.DB3") Then
                    If MsgBox("Overwrite existing data?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        Try
                            ' Overwrites the live Data1 database in place.
                            My.Computer.FileSystem.CopyFile(restoreDialog.FileName, DBDir & "\Data1\Tithe.db3", True)
                            MsgBox("Done")
                        Catch ex As Exception
                            MsgBox("Error copying: " & vbCrLf & vbCrLf & ex.Message)
                        End Try
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show("Cannot read file from disk. Original error: " & ex.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the Data1 restore, but it browses Data2\Backup and writes to Data2\Tithe.db3.
    ''' </summary>
    Private Sub ButtonRestore2_Click(sender As Object, e As EventArgs) Handles ButtonRestore2.Click
        Dim restoreDialog As New OpenFileDialog()
        restoreDialog.InitialDirectory = DBDir & "\Data2\Backup"
        restoreDialog.Filter = "db3 files (Tithe.db3)|Tithe.db3"
        restoreDialog.Title = "Select the Tithe.db3 you want to use"
        restoreDialog.FilterIndex = 1
        restoreDialog.RestoreDirectory = False

        If restoreDialog.ShowDialog() = DialogResult.OK Then
            Try
                restoreDialog.OpenFile().Dispose()
                If UCase(restoreDialog.FileName).Contains("TITHE.DB3") Then
                    If MsgBox("Overwrite existing data?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        Try
                            My.Computer.FileSystem.CopyFile(restoreDialog.FileName, DBDir & "\Data2\Tithe.db3", True)
                            MsgBox("Done")
                        Catch ex As Exception
                            MsgBox("Error copying: " & vbCrLf & vbCrLf & ex.Message)
                        End Try
                    End If
                End If
            Catch ex As Exception
                MessageBox.Show("Cannot read file from disk. Original error: " & ex.Message)
            End Try
        End If
    End Sub
End Class
