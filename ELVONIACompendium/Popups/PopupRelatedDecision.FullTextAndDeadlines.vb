' Opens a compendium entry's full-text PDF and hides empty fields on popup cards. Releasing the
' mouse on the button editor builds a file name from the focused card's entry ID and opens that
' PDF. While the layout view lays out each card, every field whose row value is DBNull is hidden.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraGrid.Views.Layout.Events
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars.Docking

Namespace Popups
Partial Public Class PopupRelatedDecision
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub PopupRelatedDecision_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

    Private Sub OpenFulltextPDF()

        ' The casts assume the focused view is a LayoutView with a focused data row.
        Dim FileUNID As String = CType(PopupDetailsGrid.FocusedView, LayoutView).GetFocusedDataRow()("ID_CompendiumEntry")
        FileUNID = FileUNID.Replace("/", "_")
        FileUNID = FileUNID.Replace("(", "_")
        FileUNID = FileUNID.Replace(")", "_")
        ' Slashes and parentheses become underscores, then one pass collapses double underscores,
        ' so "A/(B)" becomes "A__B_" and then "A_B_".
        FileUNID = FileUNID.Replace("__", "_")

        Dim p As String = Application.ExecutablePath
        Dim fi As New IO.FileInfo(p)
        ' The PDFs are looked up in Resources\PDF beside the running executable, so they do not
        ' depend on the working directory.
        Dim PDFPath As String = System.IO.Path.Combine(fi.DirectoryName, "Resources\PDF")

        Try
            System.Diagnostics.Process.Start(System.IO.Path.Combine(PDFPath, FileUNID & ".pdf"))
        Catch ex As Exception
            ' Any failure to start the file, such as a missing PDF, is only reported to the user.
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub RepositoryItemButtonEdit1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles RepositoryItemButtonEdit1.MouseUp

        OpenFulltextPDF()

    End Sub

    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

    End Sub

    Private Sub PopupLayoutView2_CustomCardLayout(ByVal sender As Object, ByVal e As LayoutViewCustomCardLayoutEventArgs) Handles PopupLayoutView2.CustomCardLayout
        If Me.DesignMode Then Return

        Dim view As LayoutView = CType(PopupGridControl3.FocusedView, LayoutView)

        Dim colPosition As Integer = 0
        ' Each bound column gets a per-card visibility override: the field shows only when this
        ' row's value is not DBNull.
        For colPosition = 0 To view.Columns.Count - 1
            If Not String.IsNullOrEmpty(view.Columns(colPosition).FieldName) Then

                Dim fieldName As String = view.Columns(colPosition).FieldName

                e.CardDifferences.AddItemDifference(view.Columns(colPosition).LayoutViewField.Name, LayoutItemDifferenceType.ItemVisibility, Not view.GetDataRow(e.RowHandle)(fieldName) Is DBNull.Value)

            ElseIf view.Columns(colPosition).Name = "colD_Month" Then
                ' The unbound colD_Month column reads D_Month from the binding source item whose
                ' index equals the row handle.
                e.CardDifferences.AddItemDifference(view.Columns(colPosition).LayoutViewField.Name, LayoutItemDifferenceType.ItemVisibility, Not CType(PopupDecisionsListBindingSource.Item(e.RowHandle), DataRowView)("D_Month") Is DBNull.Value)
            End If
        Next
    End Sub

End Class
End Namespace
