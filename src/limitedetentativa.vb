''' <summary>
''' Shown when logins keep failing; closing it ends the whole application instead of going back to
''' the login.
''' </summary>
Public Class limitedetentativa

    Private Sub limitedetentativa_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub
End Class
