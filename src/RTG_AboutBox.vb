''' <summary>
''' Fills the about dialog's caption and labels when it loads, closes it from the OK button, and
''' shows a credits message box when the logo is double-clicked; the handlers share nothing beyond
''' the form's own controls.
''' </summary>
Public NotInheritable Class RTG_AboutBox

    Private Sub RTG_AboutBox_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure while filling the labels shows the error text in a message box, then leaves
        ' through ExitHere, so the form still opens with whatever text was already set.
        On Error GoTo ErrHandler
        Dim ApplicationTitle As String
        ' A non-empty assembly title gives the fixed product name; only an empty title falls back
        ' to the assembly name with anything after its last dot removed.
        If My.Application.Info.Title <> "" Then
            ApplicationTitle = "Recipe To Go"
        Else
            ApplicationTitle = System.IO.Path.GetFileNameWithoutExtension(My.Application.Info.AssemblyName)
        End If
        Me.Text = String.Format("About {0}", ApplicationTitle)
        Me.LabelProductName.Text = "Recipe To Go 1.0"
        Me.LabelVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        Me.LabelCopyright.Text = "Copyright © Recipe To Go 2008 - All rights reserved."
        Me.LabelCompanyName.Text = "RTG Inc."
        Me.TextBoxDescription.Text = "Warning: Recipe To Go is a freeware program." & vbCrLf & "This computer program is protected by copyright law." & vbCrLf & "Unauthorized reproduction or distribution of this program, or any portion of it, may result in prosecution under the law." & vbCrLf & "Email: contact@mail.example"
ExitHere:
        Exit Sub
ErrHandler:
        MsgBox(Err.Description)
        Resume ExitHere

    End Sub

    Private Sub OKButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OKButton.Click
        Me.Close()
    End Sub

    Private Sub LogoPictureBox_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogoPictureBox.DoubleClick
        ' ApplicationModal blocks the application's windows until the credits box is dismissed.
        MsgBox("Recipe To Go is designed, developed and programmed " & vbCrLf & "by Alex Sample." & vbCrLf & "All rights reserved.", MsgBoxStyle.OkOnly Or MsgBoxStyle.Information Or MsgBoxStyle.ApplicationModal, "Programmed by A. Sample")
    End Sub
End Class
