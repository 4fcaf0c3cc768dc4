''' <summary>
''' Startup window. It picks the data folder, loads the Defaults row, asks for the password when
''' one is set, and opens the other windows from its menu. The other forms read and write its
''' public fields through the default instance.
''' </summary>
Public Class garvanexFormMain

    Public RefreshTheTithesData As Boolean = False    ' Tithes reloads names and accounts on its next Activated
    Public RefreshTheTithesScreen As Boolean = False  ' Tithes re-applies colours and columns on its next Activated
    Public StartDate As Date = New Date(Today.Year, 1, 1)  ' report date range shared by Tithes and Reports
    Public EndDate As Date = New Date(Today.Year, 12, 31)
    Public FontSizePercent As Single = My.Settings.FontSizePercent  ' 1 = 100%
    Public EnableEMail As Boolean = False
    Public DBDir As String = ""    ' ...\Tithe6\Data1 or ...\Tithe6\Data2
    Public TempDir As String = ""  ' folder of the Update1.flg and Update2.flg files
    Public UpdateReportsFlg As Boolean = False  ' Custom Reports rebuilds the original templates when set
    Public LastSerialNum As Long = 0  ' receipt serial counter, kept in memory only

    Private Sub garvanexFormMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim drive As String = Environment.GetEnvironmentVariable("SYSTEMDRIVE")
        Dim TitheDir As String
        Dim DataNum As String = "1"

        ' On XP the shared data lives under All Users and not under Users\Public.
        If My.Computer.Info.OSFullName.ToUpper.Contains("XP") Then
            TitheDir = drive & "\Documents and Settings\All Users\Tithe6"
        Else
            TitheDir = drive & "\Users\Public\Tithe6"
        End If
        ' The argument Data2 opens the second data set.
        For Each Argmnt As String In My.Application.CommandLineArgs
            If Argmnt.ToUpper = "DATA2" Then DataNum = "2"
        Next
        DBDir = TitheDir & "\Data" & DataNum
        TempDir = TitheDir

        ' Adapters read these settings when they first connect, so they are set before any other form opens.
        My.Settings("TitheConnectionStringSQLite") = "data source=""" & DBDir & "\Tithe.db3"""
        My.Settings("EmptyDBConnection") = "data source=""" & TitheDir & "\EmptyDB\Tithe.db3"""
        ' UpdateN.flg asks Custom Reports to rebuild the original templates of data set N.
        UpdateReportsFlg = FileIO.FileSystem.FileExists(TempDir & "\Update" & DataNum & ".flg")

        garvanexFormDefaults.RefreshDefaults(garvanexFormDefaults.DefaultsBindingSource)

        ' A wrong or cancelled password closes this window, which ends the program.
        If garvanexFormDefaults.DefaultsR.PW1 <> "" Then
            If GARVANEXEncrypt.EncryptIt(InputBox("Password: ", "Password")) <> garvanexFormDefaults.DefaultsR.PW1 Then
                Me.Close()
                Exit Sub
            End If
        End If

        EnableEMail = garvanexFormDefaults.DefaultsR.EMail
        EnableEMailToolStripMenuItem.Checked = EnableEMail
        Me.Text = "Tithe ver: " & My.Application.Info.Version.ToString & "   " & DBDir
    End Sub

    Private Sub TithesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TithesToolStripMenuItem.Click
        Dim frmTithes As System.Windows.Forms.Form
        frmTithes = My.Forms.garvanexFormTithes
        frmTithes.Show()
        frmTithes.BringToFront()
    End Sub

    Private Sub CustomReportsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CustomReportsToolStripMenuItem.Click
        Dim frmReports As System.Windows.Forms.Form
        frmReports = My.Forms.garvanexFormReports
        frmReports.Show()
        frmReports.BringToFront()
    End Sub

    Private Sub AccountsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AccountsToolStripMenuItem.Click
        Dim frmAccounts As System.Windows.Forms.Form
        frmAccounts = My.Forms.garvanexFormAccounts
        frmAccounts.Show()
        frmAccounts.BringToFront()
    End Sub

    Private Sub UtilityToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles UtilityToolStripMenuItem.Click
        ' Utility's CSV import finds donors and accounts in the lists that the Tithes window loads.
        TithesToolStripMenuItem_Click(sender, e)
        Dim frmUtility As System.Windows.Forms.Form
        frmUtility = My.Forms.garvanexFormUtility
        frmUtility.Show()
        frmUtility.BringToFront()
    End Sub

    Private Sub TipsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TipsToolStripMenuItem.Click
        Dim frmTips As System.Windows.Forms.Form
        frmTips = My.Forms.garvanexFormTips
        frmTips.Show()
        frmTips.BringToFront()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutToolStripMenuItem.Click
        Dim frmAbout As System.Windows.Forms.Form
        frmAbout = My.Forms.garvanexFormAbout
        frmAbout.Show()
        frmAbout.BringToFront()
    End Sub

    Private Sub ChurchInformationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ChurchInformationToolStripMenuItem.Click
        Dim frmGARVANEXFormDefaults As System.Windows.Forms.Form
        frmGARVANEXFormDefaults = My.Forms.garvanexFormDefaults

        frmGARVANEXFormDefaults.Show()
        frmGARVANEXFormDefaults.BringToFront()

    End Sub

    Private Sub ExitToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The EMail flag is stored in Defaults; the tab pages and boxes follow it.
    ''' </summary>
    Private Sub EnableEMailToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles EnableEMailToolStripMenuItem.Click
        EnableEMail = EnableEMailToolStripMenuItem.Checked
        garvanexFormDefaults.DefaultsR.EMail = EnableEMail
        garvanexFormDefaults.UpdateDefaultsDatabase()
        MyFunc.EnableDisableEmail()
    End Sub

End Class
