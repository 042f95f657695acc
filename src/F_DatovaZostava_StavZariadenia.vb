' Shows which of four machines answer on the network: on form load and on each Timer1 tick,
' KontrolaIP pings each address stored in My.Settings through IPAktivna. It paints the matching
' button green on a successful ping and silver otherwise, checking the devices one after another
' on the calling thread.
Imports System.Net.NetworkInformation
Imports DevExpress.XtraEditors

Public Class F_DatovaZostava_StavZariadenia
    Inherits DevExpress.XtraEditors.XtraForm
    Private Function IPAktivna(ip As String) As Boolean
        Dim takeIP As String
        takeIP = ip
        Dim reply As PingReply
        Using ping As Ping = New Ping()
            reply = ping.Send(takeIP)
        End Using

        ' Any status other than Success, such as TimedOut, counts as inactive.
        If reply.Status = IPStatus.Success Then
            Return True
        Else
            Return False
        End If
    End Function

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        KontrolaIP()
    End Sub
    Private Sub KontrolaIP()
        ' Each device is checked on its own, so one unreachable address greys only its own button.
        If IPAktivna(My.Settings.IPSustruh) Then
            btnSustruh.Appearance.BackColor = Color.FromArgb(0, 192, 0)
        Else
            btnSustruh.Appearance.BackColor = Color.Silver
        End If
        If IPAktivna(My.Settings.IPZvaracka93) Then
            btnZvaracka93.Appearance.BackColor = Color.FromArgb(0, 192, 0)
        Else
            btnZvaracka93.Appearance.BackColor = Color.Silver
        End If
        If IPAktivna(My.Settings.IPZvaracka20) Then
            btnZvaracka20.Appearance.BackColor = Color.FromArgb(0, 192, 0)
        Else
            btnZvaracka20.Appearance.BackColor = Color.Silver
        End If
        If IPAktivna(My.Settings.IPZvaracka21) Then
            btnZvaracka21.Appearance.BackColor = Color.FromArgb(0, 192, 0)
        Else
            btnZvaracka21.Appearance.BackColor = Color.Silver
        End If
    End Sub

    ''' <summary>
    ''' Checking once at load colours the buttons before the timer's first tick.
    ''' </summary>
    Private Sub F_DatovaZostava_StavZariadenia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        KontrolaIP()
    End Sub
End Class
