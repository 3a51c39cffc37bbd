Namespace Popups
Partial Class PopupRelatedDecision
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents PopupDetailsGrid As DevExpress.XtraGrid.GridControl
    Private WithEvents btnSaveDecisions As DevExpress.XtraEditors.SimpleButton
    Private WithEvents btnPrintDecision As DevExpress.XtraEditors.SimpleButton

End Class
End Namespace
