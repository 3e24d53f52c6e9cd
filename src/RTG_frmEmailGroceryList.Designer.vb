<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RTG_frmEmailGroceryList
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RTG_frmEmailGroceryList))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.txtSubject = New System.Windows.Forms.TextBox()
        Me.cboBcc = New System.Windows.Forms.ComboBox()
        Me.cboCc = New System.Windows.Forms.ComboBox()
        Me.cboTo = New System.Windows.Forms.ComboBox()
        Me.cboFrom = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmdCancel = New System.Windows.Forms.Button()
        Me.cmdSend = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RtxtMessage = New System.Windows.Forms.RichTextBox()
        Me.cmdDelete_To = New System.Windows.Forms.Button()
        Me.cmdDelete_From = New System.Windows.Forms.Button()
        Me.cmdSave_To = New System.Windows.Forms.Button()
        Me.cmdSave_From = New System.Windows.Forms.Button()
        Me.RTGFromEmailsBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RecipeToGoDataSet = New RecipeToGoDataSet()
        Me.RTGToEmailsBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.RTG_FromEmailsTableAdapter = New RecipeToGo1.RecipeToGoDataSetTableAdapters.RTG_FromEmailsTableAdapter()
        Me.RTG_ToEmailsTableAdapter = New RecipeToGo1.RecipeToGoDataSetTableAdapters.RTG_ToEmailsTableAdapter()
        CType(Me.RTGFromEmailsBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecipeToGoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RTGToEmailsBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.AllowNavigation = False
        Me.WebBrowser1.Location = New System.Drawing.Point(4, 21)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(156, 286)
        Me.WebBrowser1.TabIndex = 45
        Me.WebBrowser1.Url = New System.Uri("http://www.cookbookapp.example/index-RTG-AppEmailGrocery.php", System.UriKind.Absolute)
        '
        'cmdClose
        '
        Me.cmdClose.Location = New System.Drawing.Point(525, 321)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(48, 25)
        Me.cmdClose.TabIndex = 44
        Me.cmdClose.Text = "Cl&ose"
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'txtSubject
        '
        Me.txtSubject.Location = New System.Drawing.Point(224, 128)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(289, 20)
        Me.txtSubject.TabIndex = 39
        '
        'cboBcc
        '
        Me.cboBcc.FormattingEnabled = True
        Me.cboBcc.Location = New System.Drawing.Point(224, 101)
        Me.cboBcc.Name = "cboBcc"
        Me.cboBcc.Size = New System.Drawing.Size(290, 21)
        Me.cboBcc.TabIndex = 38
        '
        'cboCc
        '
        Me.cboCc.FormattingEnabled = True
        Me.cboCc.Location = New System.Drawing.Point(224, 74)
        Me.cboCc.Name = "cboCc"
        Me.cboCc.Size = New System.Drawing.Size(290, 21)
        Me.cboCc.TabIndex = 37
        '
        'cboTo
        '
        Me.cboTo.DataSource = Me.RTGToEmailsBindingSource2
        Me.cboTo.DisplayMember = "ToEmails"
        Me.cboTo.FormattingEnabled = True
        Me.cboTo.Location = New System.Drawing.Point(224, 47)
        Me.cboTo.Name = "cboTo"
        Me.cboTo.Size = New System.Drawing.Size(290, 21)
        Me.cboTo.TabIndex = 36
        '
        'cboFrom
        '
        Me.cboFrom.DataSource = Me.RTGFromEmailsBindingSource2
        Me.cboFrom.DisplayMember = "FromEmails"
        Me.cboFrom.FormattingEnabled = True
        Me.cboFrom.Location = New System.Drawing.Point(224, 21)
        Me.cboFrom.Name = "cboFrom"
        Me.cboFrom.Size = New System.Drawing.Size(290, 21)
        Me.cboFrom.TabIndex = 35
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(165, 21)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 34
        Me.Label6.Text = "From:"
        '
        'cmdCancel
        '
        Me.cmdCancel.Location = New System.Drawing.Point(371, 321)
        Me.cmdCancel.Name = "cmdCancel"
        Me.cmdCancel.Size = New System.Drawing.Size(57, 26)
        Me.cmdCancel.TabIndex = 31
        Me.cmdCancel.Text = "&Cancel"
        Me.cmdCancel.UseVisualStyleBackColor = True
        '
        'cmdSend
        '
        Me.cmdSend.Location = New System.Drawing.Point(293, 321)
        Me.cmdSend.Name = "cmdSend"
        Me.cmdSend.Size = New System.Drawing.Size(57, 26)
        Me.cmdSend.TabIndex = 28
        Me.cmdSend.Text = "&Send"
        Me.cmdSend.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(166, 164)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(61, 13)
        Me.Label5.TabIndex = 33
        Me.Label5.Text = "Message:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(166, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 32
        Me.Label4.Text = "Subject:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(166, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Bcc:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(166, 76)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(26, 13)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Cc:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(166, 50)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(26, 13)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "To:"
        '
        'RtxtMessage
        '
        Me.RtxtMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtxtMessage.Location = New System.Drawing.Point(168, 180)
        Me.RtxtMessage.Name = "RtxtMessage"
        Me.RtxtMessage.Size = New System.Drawing.Size(405, 127)
        Me.RtxtMessage.TabIndex = 27
        Me.RtxtMessage.Text = ""
        '
        'cmdDelete_To
        '
        Me.cmdDelete_To.Image = CType(resources.GetObject("cmdDelete_To.Image"), System.Drawing.Image)
        Me.cmdDelete_To.Location = New System.Drawing.Point(545, 47)
        Me.cmdDelete_To.Name = "cmdDelete_To"
        Me.cmdDelete_To.Size = New System.Drawing.Size(28, 25)
        Me.cmdDelete_To.TabIndex = 43
        Me.cmdDelete_To.UseVisualStyleBackColor = True
        '
        'cmdDelete_From
        '
        Me.cmdDelete_From.Image = CType(resources.GetObject("cmdDelete_From.Image"), System.Drawing.Image)
        Me.cmdDelete_From.Location = New System.Drawing.Point(545, 18)
        Me.cmdDelete_From.Name = "cmdDelete_From"
        Me.cmdDelete_From.Size = New System.Drawing.Size(28, 25)
        Me.cmdDelete_From.TabIndex = 42
        Me.cmdDelete_From.UseVisualStyleBackColor = True
        '
        'cmdSave_To
        '
        Me.cmdSave_To.Image = My.Resources.Resources.save_23by21_h
        Me.cmdSave_To.Location = New System.Drawing.Point(515, 47)
        Me.cmdSave_To.Name = "cmdSave_To"
        Me.cmdSave_To.Size = New System.Drawing.Size(28, 25)
        Me.cmdSave_To.TabIndex = 41
        Me.cmdSave_To.UseVisualStyleBackColor = True
        '
        'cmdSave_From
        '
        Me.cmdSave_From.Image = My.Resources.Resources.save_23by21_h
        Me.cmdSave_From.Location = New System.Drawing.Point(515, 18)
        Me.cmdSave_From.Name = "cmdSave_From"
        Me.cmdSave_From.Size = New System.Drawing.Size(28, 25)
        Me.cmdSave_From.TabIndex = 40
        Me.cmdSave_From.UseVisualStyleBackColor = True
        '
        'RTGFromEmailsBindingSource2
        '
        Me.RTGFromEmailsBindingSource2.DataMember = "RTG_FromEmails"
        Me.RTGFromEmailsBindingSource2.DataSource = Me.RecipeToGoDataSet
        '
        'RecipeToGoDataSet
        '
        Me.RecipeToGoDataSet.DataSetName = "RecipeToGoDataSet"
        Me.RecipeToGoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RTGToEmailsBindingSource2
        '
        Me.RTGToEmailsBindingSource2.DataMember = "RTG_ToEmails"
        Me.RTGToEmailsBindingSource2.DataSource = Me.RecipeToGoDataSet
        '
        'RTG_FromEmailsTableAdapter
        '
        Me.RTG_FromEmailsTableAdapter.ClearBeforeFill = True
        '
        'RTG_ToEmailsTableAdapter
        '
        Me.RTG_ToEmailsTableAdapter.ClearBeforeFill = True
        '
        'RTG_frmEmailGroceryList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(576, 364)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdDelete_To)
        Me.Controls.Add(Me.cmdDelete_From)
        Me.Controls.Add(Me.cmdSave_To)
        Me.Controls.Add(Me.cmdSave_From)
        Me.Controls.Add(Me.txtSubject)
        Me.Controls.Add(Me.cboBcc)
        Me.Controls.Add(Me.cboCc)
        Me.Controls.Add(Me.cboTo)
        Me.Controls.Add(Me.cboFrom)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.cmdCancel)
        Me.Controls.Add(Me.cmdSend)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.RtxtMessage)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RTG_frmEmailGroceryList"
        Me.Text = "RTG - Email Grocery List"
        CType(Me.RTGFromEmailsBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecipeToGoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RTGToEmailsBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Friend WithEvents cmdDelete_To As System.Windows.Forms.Button
    Friend WithEvents cmdDelete_From As System.Windows.Forms.Button
    Friend WithEvents cmdSave_To As System.Windows.Forms.Button
    Friend WithEvents cmdSave_From As System.Windows.Forms.Button
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents cboBcc As System.Windows.Forms.ComboBox
    Friend WithEvents cboCc As System.Windows.Forms.ComboBox
    Friend WithEvents cboTo As System.Windows.Forms.ComboBox
    Friend WithEvents cboFrom As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents cmdCancel As System.Windows.Forms.Button
    Friend WithEvents cmdSend As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RtxtMessage As System.Windows.Forms.RichTextBox
    Friend WithEvents RTGFromEmailsBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents RTGToEmailsBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents RecipeToGoDataSet As RecipeToGoDataSet
    Friend WithEvents RTG_FromEmailsTableAdapter As RecipeToGo1.RecipeToGoDataSetTableAdapters.RTG_FromEmailsTableAdapter
    Friend WithEvents RTG_ToEmailsTableAdapter As RecipeToGo1.RecipeToGoDataSetTableAdapters.RTG_ToEmailsTableAdapter
End Class
