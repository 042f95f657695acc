Imports ObdeBex

Public Class SessionTests
    ' J01: log in through F_login; F_Main opens for that user.
    <Fact>
    Public Sub Login_OpensMainWindowForTheUser()
        Ui.Run(Sub()
                   Dim login = ObdeBex.My.MyProject.Forms.F_login
                   login.Show()
                   login.T_server.EditValue = Ui.Server
                   login.T_databaza.EditValue = "ObdeBex"
                   login.T_login.EditValue = "admin"
                   login.T_heslo.EditValue = "admin"
                   login.B_ok.PerformClick()
                   Ui.Pump()
                   Dim main = Ui.OpenForm(Of F_Main)()
                   Assert.NotNull(main)
                   Assert.False(login.Visible)
                   Assert.Equal("admin", login.P_user_login)
               End Sub)
    End Sub
End Class
