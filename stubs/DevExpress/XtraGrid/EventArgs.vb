' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
Imports DevExpress.Utils
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid.Views.Base

    Public Enum ShowFilterPanelMode
        [Default]
        Never
    End Enum

    Public Class RowObjectEventArgs
        Inherits EventArgs

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Row As Object

        Public Sub New(rowHandle As Integer, row As Object)
            Me.RowHandle = rowHandle
            Me.Row = row
        End Sub
    End Class

    Public Class ValidateRowEventArgs
        Inherits RowObjectEventArgs

        Public Property Valid As Boolean = True
        Public Property ErrorText As String = ""

        Public Sub New(rowHandle As Integer, row As Object)
            MyBase.New(rowHandle, row)
        End Sub
    End Class

    Public Class InvalidRowExceptionEventArgs
        Inherits EventArgs

        Public ReadOnly Property Row As Object
        Public Property ErrorText As String
        Public Property WindowCaption As String = "Error"
        Public Property ExceptionMode As ExceptionMode = ExceptionMode.DisplayError

        Public Sub New(rowHandle As Integer, row As Object, errorText As String)
            Me.Row = row
            Me.ErrorText = errorText
        End Sub
    End Class

    Public Class CellValueChangedEventArgs
        Inherits EventArgs

        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Value As Object

        ''' <summary>
        ''' The row handle is dropped in this stub, so there is no RowHandle to read, unlike
        ''' DevExpress, whose CellValueChanged arguments expose it.
        ''' </summary>
        Public Sub New(rowHandle As Integer, column As GridColumn, value As Object)
            Me.Column = column
            Me.Value = value
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid

    Public Enum DrawFocusRectStyle
        CellFocus
        RowFocus
    End Enum

    Public Enum NewItemRowPosition
        None
        Top
        Bottom
    End Enum

    Public Enum GridMenuType
        User
        Column
        Group
        Row
    End Enum

    Public Class RowStyleEventArgs
        Inherits EventArgs

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Appearance As AppearanceObject

        Public Sub New(rowHandle As Integer, appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Appearance = appearance
        End Sub
    End Class

    Public Class RowCellStyleEventArgs
        Inherits EventArgs

        Public ReadOnly Property RowHandle As Integer
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property CellValue As Object
        Public ReadOnly Property Appearance As AppearanceObject

        Public Sub New(rowHandle As Integer, column As GridColumn, cellValue As Object, appearance As AppearanceObject)
            Me.RowHandle = rowHandle
            Me.Column = column
            Me.CellValue = cellValue
            Me.Appearance = appearance
        End Sub
    End Class

    ''' <summary>A click on a row: the mouse arguments plus the row's handle.</summary>
    Public Class RowClickEventArgs
        Inherits MouseEventArgs

        Public ReadOnly Property RowHandle As Integer

        Public Sub New(e As MouseEventArgs, rowHandle As Integer)
            MyBase.New(e.Button, e.Clicks, e.X, e.Y, e.Delta)
            Me.RowHandle = rowHandle
        End Sub
    End Class

    Public Class InitNewRowEventArgs
        Inherits EventArgs

        ''' <summary>
        ''' The row handle is ignored in this stub and no RowHandle property exists, whereas
        ''' DevExpress's InitNewRow arguments expose the new row's handle.
        ''' </summary>
        Public Sub New(rowHandle As Integer)
        End Sub
    End Class

    Public Class PopupMenuShowingEventArgs
        Inherits EventArgs

        Public ReadOnly Property MenuType As GridMenuType
        Public Property Menu As Global.DevExpress.XtraGrid.Menu.GridViewMenu
        Public ReadOnly Property HitInfo As GridHitInfo
        Public Property Allow As Boolean = True

        Public Sub New(menuType As GridMenuType, menu As Global.DevExpress.XtraGrid.Menu.GridViewMenu, hitInfo As GridHitInfo)
            Me.MenuType = menuType
            Me.Menu = menu
            Me.HitInfo = hitInfo
        End Sub
    End Class

    Public Class FooterCellCustomDrawEventArgs
        Inherits EventArgs

        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property Info As Global.DevExpress.XtraGrid.Drawing.FooterCellInfoArgs
        Public Property Handled As Boolean

        Public Sub New(column As GridColumn, info As Global.DevExpress.XtraGrid.Drawing.FooterCellInfoArgs)
            Me.Column = column
            Me.Info = info
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Drawing

    Public Class FooterCellInfoArgs
        Public ReadOnly Property SummaryItem As GridSummaryItem
        Public ReadOnly Property Column As GridColumn
        Public Property DisplayText As String

        Public Sub New(column As GridColumn, summaryItem As GridSummaryItem)
            Me.Column = column
            Me.SummaryItem = summaryItem
            DisplayText = summaryItem.GetDisplayText()
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo

    Public Enum GridHitTest
        None
        EmptyRow
        RowCell
        RowIndicator
        Column
        Footer
    End Enum

    ''' <summary>What lies under a point of the grid: a cell of a row, a header, the empty space below the rows.</summary>
    Public Class GridHitInfo
        Public Property HitTest As GridHitTest = GridHitTest.None
        Public Property RowHandle As Integer = GridControl.InvalidRowHandle
        Public Property Column As GridColumn
        Public Property HitPoint As Point

        Public ReadOnly Property InRowCell As Boolean
            Get
                Return HitTest = GridHitTest.RowCell
            End Get
        End Property

        Public ReadOnly Property InRow As Boolean
            Get
                Return HitTest = GridHitTest.RowCell OrElse HitTest = GridHitTest.RowIndicator
            End Get
        End Property

        Public ReadOnly Property InColumn As Boolean
            Get
                Return HitTest = GridHitTest.Column
            End Get
        End Property
    End Class

End Namespace

Namespace DevExpress.XtraGrid.Menu

    ''' <summary>A grid context menu: its items are shown in a WinForms context menu after PopupMenuShowing.</summary>
    Public Class GridViewMenu
        Public ReadOnly Property Items As New List(Of DXMenuItem)

        Friend Sub Show(control As Control, location As Point)
            Dim strip As New ContextMenuStrip
            ' Only each item's Caption and Enabled state are carried into the WinForms menu. Item
            ' images, group separators and sub-items that DevExpress menus can show do not appear
            ' in this stub.
            For Each i In Items
                Dim item = i
                Dim mi = New ToolStripMenuItem(item.Caption) With {.Enabled = item.Enabled}
                AddHandler mi.Click, Sub() item.PerformClick()
                strip.Items.Add(mi)
            Next
            AddHandler strip.Closed, Sub() control.BeginInvoke(New MethodInvoker(AddressOf strip.Dispose))
            strip.Show(control, location)
        End Sub
    End Class

    Public Class GridViewColumnMenu
        Inherits GridViewMenu

        Public ReadOnly Property Column As GridColumn

        Public Sub New(column As GridColumn)
            Me.Column = column
        End Sub
    End Class

    Public Class GridViewGroupPanelMenu
        Inherits GridViewMenu
    End Class

End Namespace
