' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.

Namespace DevExpress.XtraTab

    Public Enum TabHeaderLocation
        Top
        Bottom
    End Enum

    Public Enum ClosePageButtonShowMode
        [Default]
        InAllTabPageHeaders
    End Enum

    Public Enum PinPageButtonShowMode
        [Default]
        InActiveTabPageHeader
    End Enum

    Public Enum TabButtonShowMode
        [Default]
        Always
    End Enum

    Public Enum TabOrientation
        [Default]
        Horizontal
    End Enum

    <Flags>
    Public Enum TabButtons
        None = 0
        Prev = 1
        [Next] = 2
        Close = 4
        [Default] = 8
    End Enum

    Public Class XtraTabControl
        Inherits TabControl
        Implements ISupportInitialize

        Public Property SelectedTabPage As XtraTabPage
            Get
                Return TryCast(SelectedTab, XtraTabPage)
            End Get
            Set(value As XtraTabPage)
                SelectedTab = value
            End Set
        End Property

        Public Property SelectedTabPageIndex As Integer
            Get
                Return SelectedIndex
            End Get
            Set(value As Integer)
                SelectedIndex = value
            End Set
        End Property

        ''' <summary>
        ''' Both calls are empty here, so changes between them apply at once; DevExpress controls
        ''' hold back layout until EndInit.
        ''' </summary>
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class XtraTabPage
        Inherits TabPage
    End Class

End Namespace
