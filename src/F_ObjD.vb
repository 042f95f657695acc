' Declares the controls of a designer-generated partial DevExpress form as WithEvents fields: grid
' columns, tab pages, text-edit repository items, a layout control with its group and item, a
' binding source and a table adapter. Nothing here creates or configures them, so each field stays
' Nothing until the setup code in the class's other partial part assigns it.
Imports DevExpress.XtraEditors

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class F_ObjD
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Friend WithEvents colDatumRokMes As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' WithEvents lets methods elsewhere in the class attach to these columns' events through
    ''' Handles clauses, and assigning a new instance to a field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents colDatumRok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatumRokTyzd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatumRokQ As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPocet As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMesiac As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpolSkratka As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpolCelyNazov As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' The ciCislo repository items are editor definitions that grid columns can reference, rather
    ''' than controls placed on the form.
    ''' </summary>
    Friend WithEvents ciCislo2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ciCislo1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents ciCislo As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl5 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents GridControl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents gwPrij As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ciCislo3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents LayoutControlGroup8 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem29 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents VPohodaPrijemkyBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Being Friend, this adapter and every other field here can be reached by any code in the same
    ''' assembly, not only by the form.
    ''' </summary>
    Friend WithEvents V_Pohoda_PrijemkyTableAdapter As ObdeBex.SQLDataDSTableAdapters.V_Pohoda_PrijemkyTableAdapter
    Friend WithEvents colid1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRefAg As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRefSKz As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMnozstvi1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKcJedn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKcDPH As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCisloZAK1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCislo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCreator As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSText1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colkod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colrok As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Suffixed names such as colSpol1 and colid1 are fields distinct from their unsuffixed
    ''' counterparts, so changing one leaves the other untouched.
    ''' </summary>
    Friend WithEvents colSpol1 As DevExpress.XtraGrid.Columns.GridColumn

End Class
