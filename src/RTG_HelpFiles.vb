''' <summary>
''' A form class that handles its Load event but runs no setup steps there.
''' </summary>
Public Class RTG_HelpFiles

    Private Sub RTG_HelpFiles_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub
End Class
