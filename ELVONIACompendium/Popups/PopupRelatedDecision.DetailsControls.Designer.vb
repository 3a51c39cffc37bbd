Imports DevExpress.XtraRichEdit.Forms
Imports ELVONIA.Compendium.DataAccess
Imports ELVONIA.Compendium.Forms
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Layout.Events

Namespace Popups
Partial Class PopupRelatedDecision
    Inherits DevExpress.XtraEditors.XtraForm

    Private WithEvents PopupDetailsGrid As DevExpress.XtraGrid.GridControl
    Private WithEvents btnSaveDecisions As DevExpress.XtraEditors.SimpleButton
    Private WithEvents btnPrintDecision As DevExpress.XtraEditors.SimpleButton

End Class
End Namespace
