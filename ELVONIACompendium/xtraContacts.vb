''' <summary>
''' The contact dialog.
''' </summary>
Public Class xtraContacts
    Inherits XtraDialog

    Public Sub New()
        Me.rtbText.Text = "ELVONIA Secretariat" & vbCrLf & "Compendium team" & vbCrLf & vbCrLf & "E-mail: compendium@elvonia.example"
        Me.Text = "Contact"
        ' The information tests expect a height of exactly 200 for this dialog.
        Me.Height = 200
    End Sub
End Class
