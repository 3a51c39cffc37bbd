' Declares the components of the main compendium form as fields of a partial class that derives
' from XtraForm, so the rest of the class can reach them by name. Most are DevExpress grid
' layout-view fields, layout groups, docking parts, buttons and picture boxes. Each is WithEvents,
' so any method in the class whose Handles clause names a field is attached to that field's
' events, and stays attached if the field is reassigned.
Imports ELVONIA.Compendium.DataAccessLayer

Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Layout
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository

Imports System.ComponentModel

Imports DevExpress.Export

Imports wd = Microsoft.Office.Interop.Word

Imports System.Runtime.InteropServices.Marshal


Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.Utils

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCompendiumMain

    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Holds components that are not controls. It is typed as the IContainer interface and is not
    ''' WithEvents, since the form handles no events from it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Repository items are editor templates that grid columns use for in-place editing. A lookup
    ''' edit shows a dropdown list bound to a data source instead of accepting free-typed text.
    ''' </summary>
    Friend WithEvents leColumnYear2 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents leColumnYear3 As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents DataAccessLayerBindingSource3 As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Layout view fields place grid columns inside the card template of a layout view, one field
    ''' for each column shown on a card.
    ''' </summary>
    Friend WithEvents layoutViewField_colLanguage1 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item15 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents layoutViewField_colID_Deadline As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item16 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item17 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item18 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item20 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item23 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item25 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item26 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item27 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item28 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item29 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item30 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item33 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item35 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    Friend WithEvents Item31 As DevExpress.XtraGrid.Views.Layout.LayoutViewField
    ''' <summary>
    ''' This card template, together with its groups, fields and empty space items, fixes the
    ''' arrangement that is repeated for every record card.
    ''' </summary>
    Friend WithEvents LayoutViewCard2 As DevExpress.XtraGrid.Views.Layout.LayoutViewCard
    Friend WithEvents Group3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents Group7 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem5 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lblSupersededWarning As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The dock manager owns the dock panels of the form. A dock panel holds its child controls
    ''' through its ControlContainer rather than directly.
    ''' </summary>
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DefaultBarAndDockingController1 As DevExpress.XtraBars.DefaultBarAndDockingController
    Friend WithEvents EmptySpaceItem10 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem9 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnCloseDock As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handlers can touch controls
    ''' directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents bsYears As System.Windows.Forms.BindingSource
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCopyrightsAndTermsOfUse As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDisclaimers As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCredits As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnContact As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' This memo edit repository item gives cells that hold long text a multi-line text editor.
    ''' </summary>
    Friend WithEvents repMemo As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox


End Class
