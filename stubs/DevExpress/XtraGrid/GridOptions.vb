' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid.Views.Grid

    Public Class GridOptionsBehavior
        Public Property Editable As Boolean = True
        Public Property [ReadOnly] As Boolean
        Public Property AutoPopulateColumns As Boolean = True
        Public Property AllowAddRows As DefaultBoolean = DefaultBoolean.Default
        Public Property AllowDeleteRows As DefaultBoolean = DefaultBoolean.Default
    End Class

    Public Class GridOptionsCustomization
        Public Property AllowRowSizing As Boolean
    End Class

    Public Class GridOptionsDetail
        Public Property EnableMasterViewMode As Boolean = True
        Public Property ShowDetailTabs As Boolean = True
    End Class

    Public Class GridOptionsFilter
        Public Property ShowAllTableValuesInFilterPopup As Boolean
    End Class

    ''' <summary>Turning MultiSelect off keeps only the focused row selected.</summary>
    Public Class GridOptionsSelection
        Private ReadOnly view As GridView
        Private _multiSelect As Boolean

        Friend Sub New(view As GridView)
            Me.view = view
        End Sub

        Public Property EnableAppearanceFocusedCell As Boolean = True

        Public Property MultiSelect As Boolean
            Get
                Return _multiSelect
            End Get
            Set(value As Boolean)
                _multiSelect = value
                If Not value Then view.ClearSelection()
                view.OnLayoutChanged()
            End Set
        End Property
    End Class

    Public Class GridOptionsView
        Private ReadOnly view As GridView
        Private _showAutoFilterRow As Boolean
        Private _showFooter As Boolean
        Private _showColumnHeaders As Boolean = True
        Private _newItemRowPosition As NewItemRowPosition = NewItemRowPosition.None

        Friend Sub New(view As GridView)
            Me.view = view
        End Sub

        Public Property ColumnAutoWidth As Boolean = True
        Public Property ShowGroupPanel As Boolean = True
        Public Property ShowDetailButtons As Boolean = True
        Public Property ShowFilterPanelMode As ShowFilterPanelMode = ShowFilterPanelMode.Default
        Public Property EnableAppearanceEvenRow As Boolean
        Public Property EnableAppearanceOddRow As Boolean

        Public Property ShowAutoFilterRow As Boolean
            Get
                Return _showAutoFilterRow
            End Get
            Set(value As Boolean)
                _showAutoFilterRow = value
                view.OnLayoutChanged()
            End Set
        End Property

        Public Property ShowFooter As Boolean
            Get
                Return _showFooter
            End Get
            Set(value As Boolean)
                _showFooter = value
                view.OnLayoutChanged()
            End Set
        End Property

        Public Property ShowColumnHeaders As Boolean
            Get
                Return _showColumnHeaders
            End Get
            Set(value As Boolean)
                _showColumnHeaders = value
                view.OnLayoutChanged()
            End Set
        End Property

        Public Property NewItemRowPosition As NewItemRowPosition
            Get
                Return _newItemRowPosition
            End Get
            Set(value As NewItemRowPosition)
                _newItemRowPosition = value
                view.OnLayoutChanged()
            End Set
        End Property
    End Class

    Public Class GridViewAppearances
        Public ReadOnly Property FooterPanel As New AppearanceObject
        Public ReadOnly Property ColumnFilterButton As New AppearanceObject
        Public ReadOnly Property ColumnFilterButtonActive As New AppearanceObject
        Public ReadOnly Property FilterCloseButton As New AppearanceObject
        Public ReadOnly Property GroupButton As New AppearanceObject
        Public ReadOnly Property FilterPanel As New AppearanceObject
        Public ReadOnly Property GroupPanel As New AppearanceObject
        Public ReadOnly Property GroupFooter As New AppearanceObject
        Public ReadOnly Property HeaderPanel As New AppearanceObject
        Public ReadOnly Property Row As New AppearanceObject
        Public ReadOnly Property FixedLine As New AppearanceObject
        Public ReadOnly Property Preview As New AppearanceObject
        Public ReadOnly Property TopNewRow As New AppearanceObject
    End Class

End Namespace
