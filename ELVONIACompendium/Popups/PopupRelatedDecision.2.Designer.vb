Imports DevExpress.XtraRichEdit.Forms
Imports ELVONIA.Compendium.DataAccess
Imports ELVONIA.Compendium.Forms
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Layout.Events

Namespace Popups
    Partial Class PopupRelatedDecision
        Inherits DevExpress.XtraEditors.XtraForm

    End Class
End Namespace
