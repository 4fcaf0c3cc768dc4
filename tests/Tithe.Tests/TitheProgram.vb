Imports System.Collections.ObjectModel
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports Microsoft.VisualBasic.ApplicationServices
Imports Tithe

''' <summary>
''' A Tithe installation of a test's own: SYSTEMDRIVE points at a new temp folder, where
''' 003_Tithe/create-db.sh makes the Data1 and EmptyDB databases as the start script does. Start
''' opens the main window through its own start code (data folder, settings, Defaults, password).
''' </summary>
Friend NotInheritable Class TitheProgram
    Implements IDisposable

    Public ReadOnly Drive As String = Path.Combine(Path.GetTempPath(), "TitheTests" & Guid.NewGuid().ToString("N"))
    Public ReadOnly TitheDir As String = Path.Combine(Drive, "Users", "Public", "Tithe6")

    Public Sub New()
        Using p = Process.Start(New ProcessStartInfo("sh", """" & Path.Combine(RepoRoot(), "003_Tithe", "create-db.sh") & """ """ & TitheDir & """") With {.UseShellExecute = False})
            p.WaitForExit()
            If p.ExitCode <> 0 Then Throw New InvalidOperationException("create-db.sh failed")
        End Using
        Environment.SetEnvironmentVariable("SYSTEMDRIVE", Drive)
    End Sub

    ''' <summary>The checkout this file was compiled from.</summary>
    Private Shared Function RepoRoot(<CallerFilePath> Optional here As String = "") As String
        Return Path.GetFullPath(Path.Combine(Path.GetDirectoryName(here), "..", ".."))
    End Function

    ''' <summary>The program's default form instances (My.Forms).</summary>
    Public ReadOnly Property Forms As Tithe.My.MyProject.MyForms
        Get
            Return Tithe.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>Shows the main window as the program starts it, with the given command line.</summary>
    Public Function Start(ParamArray args() As String) As garvanexFormMain
        GetType(ConsoleApplicationBase).GetProperty("InternalCommandLine", BindingFlags.Instance Or BindingFlags.NonPublic) _
            .SetValue(Tithe.My.MyProject.Application, New ReadOnlyCollection(Of String)(args))
        Dim main = Forms.garvanexFormMain
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>The text of a PDF: pdftotext (poppler-utils) with the options when installed, else its bytes as Latin-1.</summary>
    Public Function PdfText(pdf As Byte(), Optional options As String = "") As String
        If Not File.Exists("/usr/bin/pdftotext") Then Return Text.Encoding.GetEncoding(28591).GetString(pdf)
        Dim f As String = Path.Combine(Drive, "report.pdf")
        File.WriteAllBytes(f, pdf)
        Using p = Process.Start(New ProcessStartInfo("/usr/bin/pdftotext", options & " """ & f & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim text As String = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return text
        End Using
    End Function

    ''' <summary>Ends the program: closes its windows and drops every default instance.</summary>
    Public Sub Quit()
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        ' Setting a default instance to Nothing disposes it, so the next start makes new ones.
        For Each p In Forms.GetType().GetProperties()
            p.SetValue(Forms, Nothing)
        Next
        Application.DoEvents()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Quit()
        Try
            Directory.Delete(Drive, True)
        Catch ex As IOException
        End Try
    End Sub
End Class
