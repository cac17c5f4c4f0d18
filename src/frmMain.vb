Public Class frmMain
    Inherits Form

    Public Sub New()
        Me.Text = "monCRMessenger"
        Me.Icon = My.Resources.CR_Messenger
    End Sub

    'Once shown, so this window stays the first form, one popup per command-line argument
    Private Sub frmMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        For Each vArgument As String In My.Application.CommandLineArgs
            Dim vNotify As New myNotifyWindows
            vNotify.Text = vArgument
            vNotify.IconDesc = My.Resources.Mess
            vNotify.Show()
        Next
    End Sub
End Class
