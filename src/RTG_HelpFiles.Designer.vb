<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RTG_HelpFiles
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RTG_HelpFiles))
        Me.WebBrowserHelpFile = New System.Windows.Forms.WebBrowser
        Me.SuspendLayout()
        '
        'WebBrowserHelpFile
        '
        Me.WebBrowserHelpFile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowserHelpFile.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowserHelpFile.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowserHelpFile.Name = "WebBrowserHelpFile"
        Me.WebBrowserHelpFile.Size = New System.Drawing.Size(807, 659)
        Me.WebBrowserHelpFile.TabIndex = 0
        Me.WebBrowserHelpFile.Url = New System.Uri("http://www.vendor.example/RecipeToGo_HelpFiles.html", System.UriKind.Absolute)
        '
        'RTG_HelpFiles
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(807, 659)
        Me.Controls.Add(Me.WebBrowserHelpFile)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RTG_HelpFiles"
        Me.Text = "RTG - Help Files"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WebBrowserHelpFile As System.Windows.Forms.WebBrowser
End Class
