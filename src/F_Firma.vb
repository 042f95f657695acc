' Declares the designer half of the F_Firma form, a DevExpress XtraForm. It holds a layout
' control, a set of buttons, the grSubory grid with its GridView and columns, and a BindingSource
' paired with the typed V_SuboryTableAdapter. All control fields are WithEvents, so handlers
' elsewhere in the partial class can attach to them with Handles clauses. Dispose releases the
' components container before the base form disposes itself. Three non-control fields hold state
' for each form: _KodFirmy, _n and a reference to an F_FirmyZoznam form.
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.Data
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.DXErrorProvider


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_Firma
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can still be Nothing when Dispose runs, and this guard avoids a
        ' NullReferenceException. When disposing is False, as on the finalizer path, managed
        ' objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs last and on every path, so the base XtraForm releases its own handles and child
        ' controls whether or not the container existed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' A WithEvents field rebinds its Handles-clause handlers to any new instance assigned to it,
    ''' so replacing one of these controls keeps its events wired.
    ''' </summary>
    Friend WithEvents LayoutControl6 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btnZmazatSub As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCopyClip As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnStiahnutSub As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPridSubor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtvSubor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grSubory As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' The GridView that draws the rows of grSubory; the GridColumn fields that follow are columns
    ''' of this view.
    ''' </summary>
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
    Friend WithEvents LayoutControlGroup3 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem24 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem29 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' The grid reads its data through this BindingSource. The adapter below is the typed
    ''' TableAdapter generated for the V_Subory table of ObdeBex.SQLDataDS.
    ''' </summary>
    Friend WithEvents VSuboryBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_SuboryTableAdapter As ObdeBex.SQLDataDSTableAdapters.V_SuboryTableAdapter
    Friend WithEvents btnObnovitKont As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOtvorZaznSubor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem

    ''' <summary>
    ''' Unlike the Friend controls, this field is Private, so other forms cannot read or set it
    ''' directly.
    ''' </summary>
    Private _KodFirmy As Integer
    ''' <summary>
    ''' Dim at class level declares Private fields, so _n and _NadrForm are also visible only inside
    ''' F_Firma. _NadrForm holds Nothing until something assigns it.
    ''' </summary>
    Dim _n As Integer
    Dim _NadrForm As F_FirmyZoznam

End Class
