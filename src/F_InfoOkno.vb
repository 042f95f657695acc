''' <summary>
''' Shows text set through InfoText in eInfoText when the form loads, and closes on OK.
''' </summary>
Public Class F_InfoOkno
    Dim _InfoText As String
    Public Property InfoText() As String
        Get
            Return _InfoText
        End Get
        Set(ByVal value As String)
            _InfoText = value
        End Set
    End Property


    Private Sub f_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' The text is copied only at load, so InfoText must be set before the form is shown.
        Me.eInfoText.EditValue = _InfoText
    End Sub

    Private Sub BT_ok_Click(sender As System.Object, e As System.EventArgs) Handles BT_ok.Click
        Me.Close()
    End Sub
End Class
