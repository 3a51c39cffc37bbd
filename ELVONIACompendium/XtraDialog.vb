''' <summary>
''' Shows the RTF text resource named by ResourceName.
''' </summary>
Public Class XtraDialog
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents rtbText As System.Windows.Forms.RichTextBox
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Holds the last name given to ResourceName.
    ''' </summary>
    Private m_ResourceName As String

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.rtbText = New System.Windows.Forms.RichTextBox()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.SuspendLayout()
        Me.rtbText.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rtbText.Name = "rtbText"
        Me.rtbText.ReadOnly = True
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.btnClose.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Text = "&Close"
        Me.AcceptButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(560, 400)
        Me.Controls.Add(Me.rtbText)
        Me.Controls.Add(Me.btnClose)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "XtraDialog"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' The name of the RTF resource (TermsOfUse, Disclaimer, Credits) the dialog shows.
    ''' </summary>
    Public Property ResourceName() As String
        Get
            Return m_ResourceName
        End Get
        Set(ByVal value As String)
            m_ResourceName = value
            ' The text is replaced at once, so one dialog instance can show several resources by
            ' setting the name again before each ShowDialog.
            rtbText.Rtf = CStr(DocRes.GetRTFStream(value))
        End Set
    End Property
End Class
