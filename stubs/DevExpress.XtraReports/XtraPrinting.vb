' Stand-in for DevExpress.XtraPrinting (DevExpress v11.1 printing types), not the real product.
' Holds only what the program and the report stand-in use: PaddingInfo, TextAlignment and PageInfo,
' plus one marker type for each printing namespace that the program imports but does not use.

Namespace DevExpress.XtraPrinting

    ''' <summary>Inner padding of a report control or band, in units of 1/dpi inch.</summary>
    Public Structure PaddingInfo
        Public Left As Integer
        Public Right As Integer
        Public Top As Integer
        Public Bottom As Integer
        Public Dpi As Single

        Public Sub New(left As Integer, right As Integer, top As Integer, bottom As Integer, dpi As Single)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
            Me.Dpi = dpi
        End Sub
    End Structure

    ''' <summary>Where a control's text sits inside its bounds.</summary>
    Public Enum TextAlignment
        TopLeft
        TopCenter
        TopRight
        MiddleLeft
        MiddleCenter
        MiddleRight
        BottomLeft
        BottomCenter
        BottomRight
    End Enum

    ''' <summary>What an XRPageInfo prints.</summary>
    Public Enum PageInfo
        None
        DateTime
        Number
        NumberOfTotal
    End Enum

End Namespace

' The program imports these namespaces without using a type from them; each marker keeps its Imports valid.
Namespace DevExpress.XtraPrinting.Control
    Public NotInheritable Class XtraPrintingControlNamespaceMarker
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraPrinting.Native.Lines
    Public NotInheritable Class XtraPrintingLinesNamespaceMarker
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraPrinting.BarCode
    Public NotInheritable Class XtraPrintingBarCodeNamespaceMarker
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraPrintingLinks
    Public NotInheritable Class XtraPrintingLinksNamespaceMarker
        Private Sub New()
        End Sub
    End Class
End Namespace

Namespace DevExpress.XtraReports.Parameters
    Public NotInheritable Class XtraReportsParametersNamespaceMarker
        Private Sub New()
        End Sub
    End Class
End Namespace
