<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class GroceryList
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GroceryList))
        Me.DataGridView_RecipeList = New System.Windows.Forms.DataGridView
        Me.RECIPEIDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RECIPETITLEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CATEGORYDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RECIPETYPEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.SERVESDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroceryCheck = New System.Windows.Forms.DataGridViewButtonColumn
        Me.TblRTGRECIPEMAINBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RecipeToGoDataSet = New RecipeToGoDataSet
        Me.BindingNavigator1 = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.lblSeekRecipe_TabRecipeList = New System.Windows.Forms.ToolStripLabel
        Me.txtSeekRecipe_TabRecipeList = New System.Windows.Forms.ToolStripTextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmdReturnGroceryList = New System.Windows.Forms.Button
        Me.lstBoxRecipeList = New System.Windows.Forms.ListBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TblRTG_RECIPE_MAINTableAdapter = New RecipeToGo1.RecipeToGoDataSetTableAdapters.tblRTG_RECIPE_MAINTableAdapter
        Me.GroceryList_BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RecipeToGoDataSet1 = New RecipeToGoDataSet
        Me.QryGroceryListTableAdapter = New RecipeToGo1.RecipeToGoDataSetTableAdapters.qryGroceryListTableAdapter
        Me.RtxtGroceryList = New System.Windows.Forms.RichTextBox
        Me.cmdPrintPreview = New System.Windows.Forms.Button
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.cmdPrint = New System.Windows.Forms.Button
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.cmdEmailGroceryList = New System.Windows.Forms.Button
        CType(Me.DataGridView_RecipeList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblRTGRECIPEMAINBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecipeToGoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BindingNavigator1.SuspendLayout()
        CType(Me.GroceryList_BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RecipeToGoDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridView_RecipeList
        '
        Me.DataGridView_RecipeList.AllowUserToAddRows = False
        Me.DataGridView_RecipeList.AllowUserToDeleteRows = False
        Me.DataGridView_RecipeList.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.DataGridView_RecipeList.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView_RecipeList.AutoGenerateColumns = False
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView_RecipeList.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DataGridView_RecipeList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_RecipeList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RECIPEIDDataGridViewTextBoxColumn, Me.RECIPETITLEDataGridViewTextBoxColumn, Me.CATEGORYDataGridViewTextBoxColumn, Me.RECIPETYPEDataGridViewTextBoxColumn, Me.SERVESDataGridViewTextBoxColumn, Me.GroceryCheck})
        Me.DataGridView_RecipeList.DataSource = Me.TblRTGRECIPEMAINBindingSource
        Me.DataGridView_RecipeList.Location = New System.Drawing.Point(4, 28)
        Me.DataGridView_RecipeList.MultiSelect = False
        Me.DataGridView_RecipeList.Name = "DataGridView_RecipeList"
        Me.DataGridView_RecipeList.Size = New System.Drawing.Size(755, 250)
        Me.DataGridView_RecipeList.TabIndex = 3
        '
        'RECIPEIDDataGridViewTextBoxColumn
        '
        Me.RECIPEIDDataGridViewTextBoxColumn.DataPropertyName = "RECIPE_ID"
        Me.RECIPEIDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.RECIPEIDDataGridViewTextBoxColumn.Name = "RECIPEIDDataGridViewTextBoxColumn"
        Me.RECIPEIDDataGridViewTextBoxColumn.ReadOnly = True
        Me.RECIPEIDDataGridViewTextBoxColumn.Width = 50
        '
        'RECIPETITLEDataGridViewTextBoxColumn
        '
        Me.RECIPETITLEDataGridViewTextBoxColumn.DataPropertyName = "RECIPE_TITLE"
        Me.RECIPETITLEDataGridViewTextBoxColumn.HeaderText = "Recipe Title"
        Me.RECIPETITLEDataGridViewTextBoxColumn.Name = "RECIPETITLEDataGridViewTextBoxColumn"
        Me.RECIPETITLEDataGridViewTextBoxColumn.ReadOnly = True
        Me.RECIPETITLEDataGridViewTextBoxColumn.Width = 315
        '
        'CATEGORYDataGridViewTextBoxColumn
        '
        Me.CATEGORYDataGridViewTextBoxColumn.DataPropertyName = "CATEGORY"
        Me.CATEGORYDataGridViewTextBoxColumn.HeaderText = "Category"
        Me.CATEGORYDataGridViewTextBoxColumn.Name = "CATEGORYDataGridViewTextBoxColumn"
        Me.CATEGORYDataGridViewTextBoxColumn.ReadOnly = True
        '
        'RECIPETYPEDataGridViewTextBoxColumn
        '
        Me.RECIPETYPEDataGridViewTextBoxColumn.DataPropertyName = "RECIPE_TYPE"
        Me.RECIPETYPEDataGridViewTextBoxColumn.HeaderText = "Type"
        Me.RECIPETYPEDataGridViewTextBoxColumn.Name = "RECIPETYPEDataGridViewTextBoxColumn"
        Me.RECIPETYPEDataGridViewTextBoxColumn.ReadOnly = True
        '
        'SERVESDataGridViewTextBoxColumn
        '
        Me.SERVESDataGridViewTextBoxColumn.DataPropertyName = "SERVES"
        Me.SERVESDataGridViewTextBoxColumn.HeaderText = "Serves"
        Me.SERVESDataGridViewTextBoxColumn.Name = "SERVESDataGridViewTextBoxColumn"
        Me.SERVESDataGridViewTextBoxColumn.ReadOnly = True
        Me.SERVESDataGridViewTextBoxColumn.Width = 65
        '
        'GroceryCheck
        '
        Me.GroceryCheck.HeaderText = "Add Recipe"
        Me.GroceryCheck.Name = "GroceryCheck"
        Me.GroceryCheck.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.GroceryCheck.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.GroceryCheck.Text = "Add"
        Me.GroceryCheck.UseColumnTextForButtonValue = True
        Me.GroceryCheck.Width = 60
        '
        'TblRTGRECIPEMAINBindingSource
        '
        Me.TblRTGRECIPEMAINBindingSource.DataMember = "tblRTG_RECIPE_MAIN"
        Me.TblRTGRECIPEMAINBindingSource.DataSource = Me.RecipeToGoDataSet
        '
        'RecipeToGoDataSet
        '
        Me.RecipeToGoDataSet.DataSetName = "RecipeToGoDataSet"
        Me.RecipeToGoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigator1
        '
        Me.BindingNavigator1.AddNewItem = Nothing
        Me.BindingNavigator1.CountItem = Nothing
        Me.BindingNavigator1.DeleteItem = Nothing
        Me.BindingNavigator1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.BindingNavigator1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.lblSeekRecipe_TabRecipeList, Me.txtSeekRecipe_TabRecipeList})
        Me.BindingNavigator1.Location = New System.Drawing.Point(0, 0)
        Me.BindingNavigator1.MoveFirstItem = Nothing
        Me.BindingNavigator1.MoveLastItem = Nothing
        Me.BindingNavigator1.MoveNextItem = Nothing
        Me.BindingNavigator1.MovePreviousItem = Nothing
        Me.BindingNavigator1.Name = "BindingNavigator1"
        Me.BindingNavigator1.PositionItem = Nothing
        Me.BindingNavigator1.Size = New System.Drawing.Size(763, 25)
        Me.BindingNavigator1.TabIndex = 20
        Me.BindingNavigator1.Text = "BindingNavigator1"
        '
        'lblSeekRecipe_TabRecipeList
        '
        Me.lblSeekRecipe_TabRecipeList.Name = "lblSeekRecipe_TabRecipeList"
        Me.lblSeekRecipe_TabRecipeList.Size = New System.Drawing.Size(75, 22)
        Me.lblSeekRecipe_TabRecipeList.Text = "Seek Recipe :"
        '
        'txtSeekRecipe_TabRecipeList
        '
        Me.txtSeekRecipe_TabRecipeList.BackColor = System.Drawing.Color.Lavender
        Me.txtSeekRecipe_TabRecipeList.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeekRecipe_TabRecipeList.MaxLength = 200
        Me.txtSeekRecipe_TabRecipeList.Name = "txtSeekRecipe_TabRecipeList"
        Me.txtSeekRecipe_TabRecipeList.Size = New System.Drawing.Size(244, 25)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Navy
        Me.Label1.Location = New System.Drawing.Point(552, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(191, 13)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Click ""Add"" to add recipe to list."
        '
        'cmdReturnGroceryList
        '
        Me.cmdReturnGroceryList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdReturnGroceryList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdReturnGroceryList.Location = New System.Drawing.Point(336, 305)
        Me.cmdReturnGroceryList.Name = "cmdReturnGroceryList"
        Me.cmdReturnGroceryList.Size = New System.Drawing.Size(86, 48)
        Me.cmdReturnGroceryList.TabIndex = 22
        Me.cmdReturnGroceryList.Text = "Return Grocery List >>"
        Me.cmdReturnGroceryList.UseVisualStyleBackColor = True
        '
        'lstBoxRecipeList
        '
        Me.lstBoxRecipeList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstBoxRecipeList.ForeColor = System.Drawing.Color.Green
        Me.lstBoxRecipeList.FormattingEnabled = True
        Me.lstBoxRecipeList.ItemHeight = 15
        Me.lstBoxRecipeList.Location = New System.Drawing.Point(4, 305)
        Me.lstBoxRecipeList.Name = "lstBoxRecipeList"
        Me.lstBoxRecipeList.Size = New System.Drawing.Size(326, 289)
        Me.lstBoxRecipeList.TabIndex = 24
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(1, 287)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 15)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Recipe List:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(425, 287)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 15)
        Me.Label3.TabIndex = 26
        Me.Label3.Text = "Grocery List:"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(66, 601)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(177, 13)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Double click to remove recipe"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(427, 601)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(336, 13)
        Me.Label4.TabIndex = 28
        Me.Label4.Text = "Grocery list is editable, modify list as you wish before print"
        '
        'TblRTG_RECIPE_MAINTableAdapter
        '
        Me.TblRTG_RECIPE_MAINTableAdapter.ClearBeforeFill = True
        '
        'GroceryList_BindingSource
        '
        Me.GroceryList_BindingSource.DataMember = "qryGroceryList"
        Me.GroceryList_BindingSource.DataSource = Me.RecipeToGoDataSet1
        '
        'RecipeToGoDataSet1
        '
        Me.RecipeToGoDataSet1.DataSetName = "RecipeToGoDataSet"
        Me.RecipeToGoDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'QryGroceryListTableAdapter
        '
        Me.QryGroceryListTableAdapter.ClearBeforeFill = True
        '
        'RtxtGroceryList
        '
        Me.RtxtGroceryList.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtxtGroceryList.ForeColor = System.Drawing.Color.Green
        Me.RtxtGroceryList.Location = New System.Drawing.Point(428, 305)
        Me.RtxtGroceryList.Name = "RtxtGroceryList"
        Me.RtxtGroceryList.Size = New System.Drawing.Size(331, 289)
        Me.RtxtGroceryList.TabIndex = 29
        Me.RtxtGroceryList.Text = ""
        '
        'cmdPrintPreview
        '
        Me.cmdPrintPreview.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrintPreview.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdPrintPreview.Location = New System.Drawing.Point(336, 359)
        Me.cmdPrintPreview.Name = "cmdPrintPreview"
        Me.cmdPrintPreview.Size = New System.Drawing.Size(86, 48)
        Me.cmdPrintPreview.TabIndex = 30
        Me.cmdPrintPreview.Text = "Print Preview"
        Me.cmdPrintPreview.UseVisualStyleBackColor = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'PrintDocument1
        '
        '
        'cmdPrint
        '
        Me.cmdPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdPrint.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdPrint.Location = New System.Drawing.Point(336, 413)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(86, 48)
        Me.cmdPrint.TabIndex = 31
        Me.cmdPrint.Text = "Print"
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'cmdEmailGroceryList
        '
        Me.cmdEmailGroceryList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdEmailGroceryList.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmdEmailGroceryList.Location = New System.Drawing.Point(336, 467)
        Me.cmdEmailGroceryList.Name = "cmdEmailGroceryList"
        Me.cmdEmailGroceryList.Size = New System.Drawing.Size(86, 48)
        Me.cmdEmailGroceryList.TabIndex = 32
        Me.cmdEmailGroceryList.Text = "Email Grocery List"
        Me.cmdEmailGroceryList.UseVisualStyleBackColor = True
        '
        'GroceryList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(763, 623)
        Me.Controls.Add(Me.cmdEmailGroceryList)
        Me.Controls.Add(Me.cmdPrint)
        Me.Controls.Add(Me.cmdPrintPreview)
        Me.Controls.Add(Me.RtxtGroceryList)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lstBoxRecipeList)
        Me.Controls.Add(Me.cmdReturnGroceryList)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BindingNavigator1)
        Me.Controls.Add(Me.DataGridView_RecipeList)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "GroceryList"
        Me.Text = "Grocery List"
        CType(Me.DataGridView_RecipeList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblRTGRECIPEMAINBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecipeToGoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingNavigator1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BindingNavigator1.ResumeLayout(False)
        Me.BindingNavigator1.PerformLayout()
        CType(Me.GroceryList_BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RecipeToGoDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView_RecipeList As System.Windows.Forms.DataGridView
    Friend WithEvents BindingNavigator1 As System.Windows.Forms.BindingNavigator
    Friend WithEvents lblSeekRecipe_TabRecipeList As System.Windows.Forms.ToolStripLabel
    Friend WithEvents txtSeekRecipe_TabRecipeList As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents RecipeToGoDataSet As RecipeToGoDataSet
    Friend WithEvents TblRTGRECIPEMAINBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblRTG_RECIPE_MAINTableAdapter As RecipeToGo1.RecipeToGoDataSetTableAdapters.tblRTG_RECIPE_MAINTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmdReturnGroceryList As System.Windows.Forms.Button
    Friend WithEvents GroceryList_BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RecipeToGoDataSet1 As RecipeToGoDataSet
    Friend WithEvents QryGroceryListTableAdapter As RecipeToGo1.RecipeToGoDataSetTableAdapters.qryGroceryListTableAdapter
    Friend WithEvents lstBoxRecipeList As System.Windows.Forms.ListBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RECIPEIDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RECIPETITLEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CATEGORYDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RECIPETYPEDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SERVESDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GroceryCheck As System.Windows.Forms.DataGridViewButtonColumn
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RtxtGroceryList As System.Windows.Forms.RichTextBox
    Friend WithEvents cmdPrintPreview As System.Windows.Forms.Button
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents cmdPrint As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents cmdEmailGroceryList As System.Windows.Forms.Button
End Class
