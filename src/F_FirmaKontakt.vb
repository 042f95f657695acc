' Holds the designer-maintained half of a DevExpress XtraForm: the disposal of the designer's
' component container and the control fields the layout places. The file grid, its view and
' columns, the action buttons, the layout group and items, and a BindingSource with a typed table
' adapter are all declared here. They are declared WithEvents, so handlers in the other partial
' part of the class can attach through Handles clauses. Three private fields also keep references
' to two other forms and an array of earlier values.
Imports DevExpress.XtraPrinting

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_FirmaKontakt
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only when disposing is True, meaning Dispose was called
        ' explicitly rather than from the finalizer, where managed objects must not be touched.
        ' components stays Nothing when the designer created nothing that needs the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case, so the form's own handle and child controls are
        ' released even when components is Nothing.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from anywhere in the assembly. Assigning a new
    ''' instance to a WithEvents field moves any Handles-bound handlers to that instance.
    ''' </summary>
    Friend WithEvents btnZmazatSub As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCopyClip As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnStiahnutSub As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPridSubor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtvSubor As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' gwSubory is the view shown inside grSubory, and the column fields that follow belong to that
    ''' view.
    ''' </summary>
    Friend WithEvents grSubory As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwSubory As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colKodSubor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodModul As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodZmluvy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodSprievDok1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodON As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCesta As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNazovSuboru As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVyt1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVytMeno As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVytINI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModulSkratka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModul As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCisloZmluvy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSlangNazov As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNazovStavba As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAdresaStavby As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colObjednavatel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKodTypSubor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTypSubSkratka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTypSub As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' These items position the buttons and grid, so a control dropped from the layout must also
    ''' lose its item.
    ''' </summary>
    Friend WithEvents LayoutControlGroup5 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem29 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' The binding source and the table adapter from the SQLDataDS dataset are declared together as
    ''' the grid's data pair.
    ''' </summary>
    Friend WithEvents VSuboryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_SuboryTableAdapter As ObdeBex.SQLDataDSTableAdapters.V_SuboryTableAdapter
    Friend WithEvents btnOtvorZaznSubor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem

    ' premenne pre prenos hodnot pri insert~e zaznamu
    ''' <summary>
    ''' These fields keep references to the other forms alive for as long as this form is.
    ''' </summary>
    Private _F_Firma As F_Firma
    Private _F_FirmyKontaktyZoznam As F_FirmyKontaktyZoznam

    ''' <summary>
    ''' The array is declared without a size, so it stays Nothing until code assigns one. Its Object
    ''' elements can hold values of mixed column types, including DBNull.
    ''' </summary>
    Private PovHodnoty() As Object ' povodna hodnota zaznamu, pouziva sa pri kontrole zmien hodnot, ci nie su zmene

End Class
