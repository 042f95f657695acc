' Stand-in for DevExpress WinForms, written for ObdeBex: placeholder so that the library builds before its areas land.
Namespace DevExpress.Utils
    Friend Module StubMarker
    End Module
End Namespace
