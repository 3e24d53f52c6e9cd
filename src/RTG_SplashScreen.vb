Partial Public NotInheritable Class RTG_SplashScreen

    ''' <summary>
    ''' Version.Text starts as a format template, so Major 1 and Minor 5 give "Version 1.05";
    ''' formatting removes the placeholders.
    ''' </summary>
    Private Sub RTG_SplashScreen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Set up the dialog text at runtime according to the application's assembly information.  

        'Application title
        If My.Application.Info.Title <> "" Then
            ApplicationTitle.Text = "Recipe To Go"
        Else
            ' Only used when the assembly title is empty.
            ApplicationTitle.Text = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If

        'Format version information
        Version.Text = System.String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)


        'Copyright info
        Copyright.Text = "Copyright © Recipe To Go 2008" + vbNewLine + "All rights reserved."

    End Sub

    Private Sub MainLayoutPanel_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MainLayoutPanel.Paint

    End Sub
End Class
