''' <summary>
''' Shows the Credits text.
''' </summary>
Public Class xtraCredits
    Inherits XtraDialog

    Public Sub New()
        Me.ResourceName = "Credits"
        Me.Text = "Credits"
    End Sub
End Class
