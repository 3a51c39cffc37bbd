''' <summary>
''' This ribbon form has no behaviour beyond its designer layout.
''' </summary>
Public Class RibbonReportViewer

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

End Class
