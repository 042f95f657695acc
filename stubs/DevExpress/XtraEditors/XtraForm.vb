' Stand-in for DevExpress WinForms, written for ObdeBex from the program's own callers.

Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form
    End Class

End Namespace
