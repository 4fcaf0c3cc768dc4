' Custom report labels and rich-text boxes that fill in their own text at print time, plus a
' designer command handler that writes an edited layout back to the database. Header and message
' controls read saved defaults, DateRange reads the date pickers on garvanexFormReports, and the
' name and address labels read columns of the current data row. Save turns panel.Report's layout
' into XML in memory and stores it with ReportsTableAdapterSQLite.UpdateReportStream under
' ReportsR.ReportID. It then marks the panel saved and refreshes the report list. SerialNum keeps
' numbering state across rows in garvanexFormReports.LastTitherID and
' garvanexFormMain.LastSerialNum, so its output depends on row order and on what those values hold
' when rendering starts.
Imports DevExpress.Utils
Imports System.IO
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.BarCode
Imports DevExpress.XtraReports.UserDesigner
Imports DevExpress.XtraReports.UI
Partial Public Class garvanexFormReports
    Inherits Form

    Partial Public Class SaveCommandHandler
        Implements ICommandHandler

        ''' <summary>
        ''' Only SaveFile and SaveFileAs are claimed, and useNextHandler is set to the inverse, so
        ''' every other command falls through to the next handler in the designer's chain.
        ''' </summary>
        Public Function CanHandleCommand(ByVal command As ReportCommand, ByRef useNextHandler As Boolean) As Boolean Implements ICommandHandler.CanHandleCommand
            useNextHandler = Not (command = ReportCommand.SaveFile OrElse command = ReportCommand.SaveFileAs)
            Return Not useNextHandler
        End Function

        ''' <summary>
        ''' Both claimed commands go to Save and args is never read, so SaveFileAs writes to the
        ''' same ReportsR.ReportID row as SaveFile.
        ''' </summary>
        Public Sub HandleCommand(ByVal command As ReportCommand, ByVal args() As Object) Implements ICommandHandler.HandleCommand
            Save()
        End Sub

        Public Sub Save()
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor
            Dim strXML As String = ""
            Dim sr As StreamReader
            Dim ms As New MemoryStream()
            panel.Report.SaveLayout(ms)
            ' SaveLayout leaves the stream position at its end, so without rewinding ReadToEnd
            ' would return an empty string and that would be stored.
            ms.Position = 0
            sr = New StreamReader(ms)
            Try
                strXML = sr.ReadToEnd()
                garvanexFormReports.ReportsTableAdapterSQLite.UpdateReportStream(strXML, ReportsR.ReportID)
            Finally
                ' The Finally block restores the cursor even if the update throws, but the
                ' exception still propagates, so the state change and refresh below run only after
                ' a successful write.
                ms.Close()
                sr.Dispose()
                System.Windows.Forms.Cursor.Current = Cursors.Default
            End Try
            ' The report is marked Saved only after the database accepted the layout, so a failed
            ' write leaves it flagged as unsaved.
            panel.ReportState = ReportState.Saved
            garvanexFormReports.RefreshReports(garvanexFormReports.ReportsBindingSource)
        End Sub

    End Class

    Public Class Header1
        Inherits XRLabel

        Public Sub New()

        End Sub

        Private Sub Header1_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
            ' The text is looked up on every print under the key matching the class name, so any
            ' text typed into this label in the designer is replaced when the report renders.
            Me.Text = MyFunc.GetDefaultsR("Header1", "", False)
        End Sub
    End Class
    Public Class Header2
        Inherits XRLabel

        Public Sub New()

        End Sub

        Private Sub Header2_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
            Me.Text = MyFunc.GetDefaultsR("Header2", "", False)
        End Sub

    End Class
    Public Class Header3
        Inherits XRLabel

        Public Sub New()

        End Sub

        Private Sub Header3_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
            Me.Text = MyFunc.GetDefaultsR("Header3", "", False)
        End Sub
    End Class
    Public Class Header4
        Inherits XRLabel

        Public Sub New()

        End Sub

        Private Sub Header4_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
            Me.Text = MyFunc.GetDefaultsR("Header4", "", False)
        End Sub
    End Class

    Public Class DateRange
        Inherits XRLabel

        Public Sub New()
        End Sub
        Sub DateRange_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
            Dim dateStart As DateTime
            dateStart = garvanexFormReports.DateEditStartDate.DateTime
            ' The comparison uses only the date part of both pickers, so differing times on the
            ' same day still print a single date, and different days print "start - end".
            If dateStart.Date.ToShortDateString = garvanexFormReports.DateEditEndDate.DateTime.Date.ToShortDateString Then
                Me.Text = garvanexFormReports.DateEditStartDate.DateTime.Date.ToShortDateString
            Else
                Me.Text = garvanexFormReports.DateEditStartDate.DateTime.Date.ToShortDateString & " - " & garvanexFormReports.DateEditEndDate.DateTime.Date.ToShortDateString
            End If

        End Sub
    End Class

    Public Class SerialNum
        Inherits XRLabel

        Public Sub New()

        End Sub

        ''' <summary>
        ''' Receipt numbers are assigned while rendering, one per donor. A donor's first row is
        ''' detected by a change in TitherID against garvanexFormReports.LastTitherID, so rows must
        ''' arrive grouped by donor for each donor to get a single number.
        ''' </summary>
        Sub SerialNum_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
            Dim serialValue As Long
            ' A numeric label text sets the starting number. For example, a text of "100" prints
            ' 101 on the next new donor, and 101 becomes garvanexFormMain.LastSerialNum.
            If IsNumeric(CType(Me, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text) Then
                ' In this branch the label text itself carries the count: after "100" becomes
                ' "101", the next new donor reads 101 and prints 102. Further rows for the same
                ' donor leave the text unchanged. LastSerialNum is written here but not read.
                If garvanexFormReports.LastTitherID <> Me.GetReport().GetCurrentColumnValue("TitherID") Then
                    garvanexFormReports.LastTitherID = Me.GetReport().GetCurrentColumnValue("TitherID")
                    serialValue = Convert.ToInt64(CType(Me, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text)
                    garvanexFormMain.LastSerialNum = serialValue + 1
                    CType(Me, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = garvanexFormMain.LastSerialNum.ToString
                End If
            Else
                ' With a non-numeric text, the next number comes from
                ' garvanexFormMain.LastSerialNum. Once it is written into the text, the text is
                ' numeric, so later rows take the branch above.
                If garvanexFormReports.LastTitherID <> Me.GetReport().GetCurrentColumnValue("TitherID") Then
                    garvanexFormReports.LastTitherID = Me.GetReport().GetCurrentColumnValue("TitherID")
                    garvanexFormMain.LastSerialNum = garvanexFormMain.LastSerialNum + 1
                    CType(Me, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = garvanexFormMain.LastSerialNum.ToString
                Else
                    ' This handles a first row whose TitherID already equals LastTitherID from
                    ' earlier state. The row is still numbered as long as the text holds the
                    ' SERIALNUM placeholder in any letter case.
                    If UCase(CType(Me, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text).Contains("SERIALNUM") Then
                        garvanexFormMain.LastSerialNum = garvanexFormMain.LastSerialNum + 1
                        CType(Me, DevExpress.XtraReports.UI.XRFieldEmbeddableControl).Text = garvanexFormMain.LastSerialNum.ToString
                    End If
                End If
            End If

        End Sub
    End Class

    Public Class DollarsCents
        Inherits XRLabel
        Public Sub New()
        End Sub

        Private Sub TheSummaryCalculated(sender As Object, e As TextFormatEventArgs) Handles Me.SummaryCalculated
            ' Only the summary's display text is replaced; the computed value is untouched. The
            ' value must convert to Double, since CDbl on DBNull or non-numeric input throws.
            e.Text = MyFunc.CurrencyText(CDbl(e.Value))
        End Sub
    End Class
    Public Class RevName
        Inherits XRLabel
        Public Sub New()
        End Sub
        Private Sub RevName_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
            ' The text is cleared first so a row with DBNull LabelName prints blank rather than
            ' keeping the previous row's name.
            Me.Text = ""
            If Not IsDBNull(Me.GetReport().GetCurrentColumnValue("LabelName")) Then
                Me.Text = MyFunc.RevName(CStr(Me.GetReport().GetCurrentColumnValue("LabelName")))
            End If
        End Sub
    End Class

    Public Class CityStateZip
        Inherits XRLabel
        Public Sub New()
        End Sub
        Private Sub CityStateZip_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
            ' Each present part gets a trailing space and Zip a line break. For example, City
            ' "Springfield", State "IL" and a null Zip give "Springfield IL " with a trailing
            ' space.
            Me.Text = ""
            If Not IsDBNull(Me.GetReport().GetCurrentColumnValue("City")) Then
                Me.Text = Me.Text + Me.GetReport().GetCurrentColumnValue("City") + " "
            End If
            If Not IsDBNull(Me.GetReport().GetCurrentColumnValue("State")) Then
                Me.Text = Me.Text + Me.GetReport().GetCurrentColumnValue("State") + " "
            End If
            If Not IsDBNull(Me.GetReport().GetCurrentColumnValue("Zip")) Then
                Me.Text = Me.Text + Me.GetReport().GetCurrentColumnValue("Zip") + vbCrLf
            End If

        End Sub
    End Class

    Public Class MailLabel
        Inherits XRLabel
        Public Sub New()
        End Sub

        Private Sub MailLabel_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
            ' Multiline is forced on so the vbCrLf separators below break the label into separate
            ' address lines.
            Me.Multiline = True
            Me.Text = ""
            If Not IsDBNull(Me.GetReport().GetCurrentColumnValue("LabelName")) Then
                Me.Text = MyFunc.RevName(Me.GetReport().GetCurrentColumnValue("LabelName")) & vbCrLf
            End If
            ' Only MiscInfo is checked for blank text after Trim, so a blank value adds no empty
            ' line. The other columns are checked only for DBNull, so an empty Address still adds
            ' a blank line.
            If Not IsDBNull(Me.GetReport().GetCurrentColumnValue("MiscInfo")) Then
                If Trim(Me.GetReport().GetCurrentColumnValue("MiscInfo")) <> "" Then
                    Me.Text = Me.Text + Me.GetReport().GetCurrentColumnValue("MiscInfo") + vbCrLf
                End If
            End If
            If Not IsDBNull(Me.GetReport().GetCurrentColumnValue("Address")) Then
                Me.Text = Me.Text + Me.GetReport().GetCurrentColumnValue("Address") + vbCrLf
            End If
            If Not IsDBNull(Me.GetReport().GetCurrentColumnValue("City")) Then
                Me.Text = Me.Text + Me.GetReport().GetCurrentColumnValue("City") + " "
            End If
            If Not IsDBNull(Me.GetReport().GetCurrentColumnValue("State")) Then
                Me.Text = Me.Text + Me.GetReport().GetCurrentColumnValue("State") + " "
            End If
            If Not IsDBNull(Me.GetReport().GetCurrentColumnValue("Zip")) Then
                Me.Text = Me.Text + Me.GetReport().GetCurrentColumnValue("Zip") + vbCrLf
            End If
            If Not IsDBNull(Me.GetReport().GetCurrentColumnValue("Country")) Then
                ' Country is appended last with no line break after it, so the label does not end
                ' with an empty line.
                Me.Text = Me.Text + Me.GetReport().GetCurrentColumnValue("Country")
            End If
        End Sub
    End Class

    Public Class DonationMsg
        Inherits DevExpress.XtraReports.UI.XRRichText

        Public Sub New()
        End Sub

        Private Sub DonationMsg_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
            ' Uses the same per-print defaults lookup as the header labels, keyed "DonationMsg",
            ' so designer text in this rich-text box is overwritten.
            Me.Text = MyFunc.GetDefaultsR("DonationMsg", "", False)
        End Sub
    End Class
    Public Class ReceiptMsg
        Inherits DevExpress.XtraReports.UI.XRRichText

        Public Sub New()
        End Sub
        Private Sub ReceiptMsg_BeforePrint(sender As Object, e As Drawing.Printing.PrintEventArgs) Handles Me.BeforePrint
            ' Same pattern keyed "ReceiptMsg"; the text is fetched again on each print, not once
            ' when the control is created.
            Me.Text = MyFunc.GetDefaultsR("ReceiptMsg", "", False)
        End Sub
    End Class

End Class
