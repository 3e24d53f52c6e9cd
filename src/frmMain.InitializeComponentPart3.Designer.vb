Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'TabRecipeView
        '
        Me.TabRecipeView.Controls.Add(Me.lblPREP_TIME_View)
        Me.TabRecipeView.Controls.Add(Me.lblSERVES_View)
        Me.TabRecipeView.Controls.Add(Me.lblRECIPE_TITLE_View)
        Me.TabRecipeView.Controls.Add(Me.RecipePic_PictureBox_View)
        Me.TabRecipeView.Location = New System.Drawing.Point(4, 22)
        Me.TabRecipeView.Name = "TabRecipeView"
        Me.TabRecipeView.Padding = New System.Windows.Forms.Padding(3)
        Me.TabRecipeView.Size = New System.Drawing.Size(667, 632)
        Me.TabRecipeView.TabIndex = 2
        Me.TabRecipeView.Text = "Recipe View"
        Me.TabRecipeView.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RtxtIngredients)
        Me.GroupBox2.Controls.Add(Me.txtView_Note22)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM22)
        Me.GroupBox2.Controls.Add(Me.txtView_Note21)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM21)
        Me.GroupBox2.Controls.Add(Me.txtView_Note16)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM20)
        Me.GroupBox2.Controls.Add(Me.txtView_Note20)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM19)
        Me.GroupBox2.Controls.Add(Me.txtView_Note1)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM18)
        Me.GroupBox2.Controls.Add(Me.txtView_Note19)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM17)
        Me.GroupBox2.Controls.Add(Me.txtView_Note2)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM16)
        Me.GroupBox2.Controls.Add(Me.txtView_Note18)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM15)
        Me.GroupBox2.Controls.Add(Me.txtView_Note3)
        Me.GroupBox2.Controls.Add(Me.txtView_Note17)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM14)
        Me.GroupBox2.Controls.Add(Me.txtView_Note4)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM13)
        Me.GroupBox2.Controls.Add(Me.txtView_Note5)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM12)
        Me.GroupBox2.Controls.Add(Me.txtView_Note15)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM11)
        Me.GroupBox2.Controls.Add(Me.txtView_Note6)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM10)
        Me.GroupBox2.Controls.Add(Me.txtView_Note14)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM9)
        Me.GroupBox2.Controls.Add(Me.txtView_Note7)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM8)
        Me.GroupBox2.Controls.Add(Me.txtView_Note13)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM7)
        Me.GroupBox2.Controls.Add(Me.txtView_Note8)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM6)
        Me.GroupBox2.Controls.Add(Me.txtView_Note12)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM5)
        Me.GroupBox2.Controls.Add(Me.txtView_Note9)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM4)
        Me.GroupBox2.Controls.Add(Me.txtView_Note11)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM3)
        Me.GroupBox2.Controls.Add(Me.txtView_Note10)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM2)
        Me.GroupBox2.Controls.Add(Me.txtView_UOM1)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty22)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty21)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty20)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty19)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty18)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty17)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty16)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty15)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty14)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty13)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty12)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty11)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty10)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty9)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty8)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty7)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty6)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty5)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty4)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty3)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty2)
        Me.GroupBox2.Controls.Add(Me.txtView_Qty1)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient22)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient21)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient20)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient19)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient18)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient17)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient16)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient15)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient14)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient13)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient12)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient11)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient10)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient9)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient8)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient7)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient6)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient5)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient4)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient3)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient2)
        Me.GroupBox2.Controls.Add(Me.txtView_Ingredient1)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Location = New System.Drawing.Point(32, 174)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(334, 452)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Ingredients:"
        '
        'RtxtIngredients
        '
        Me.RtxtIngredients.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RtxtIngredients.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtxtIngredients.Location = New System.Drawing.Point(7, 24)
        Me.RtxtIngredients.Name = "RtxtIngredients"
        Me.RtxtIngredients.ReadOnly = True
        Me.RtxtIngredients.Size = New System.Drawing.Size(321, 423)
        Me.RtxtIngredients.TabIndex = 14
        Me.RtxtIngredients.Text = ""
        '
        'txtView_Note22
        '
        Me.txtView_Note22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE22", True))
        Me.txtView_Note22.Location = New System.Drawing.Point(174, 207)
        Me.txtView_Note22.Name = "txtView_Note22"
        Me.txtView_Note22.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Note22.TabIndex = 102
        '
        'txtView_UOM22
        '
        Me.txtView_UOM22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM22", True))
        Me.txtView_UOM22.Location = New System.Drawing.Point(91, 207)
        Me.txtView_UOM22.Name = "txtView_UOM22"
        Me.txtView_UOM22.Size = New System.Drawing.Size(35, 20)
        Me.txtView_UOM22.TabIndex = 80
        '
        'txtView_Note21
        '
        Me.txtView_Note21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE21", True))
        Me.txtView_Note21.Location = New System.Drawing.Point(174, 179)
        Me.txtView_Note21.Name = "txtView_Note21"
        Me.txtView_Note21.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Note21.TabIndex = 101
        '
        'txtView_UOM21
        '
        Me.txtView_UOM21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM21", True))
        Me.txtView_UOM21.Location = New System.Drawing.Point(91, 179)
        Me.txtView_UOM21.Name = "txtView_UOM21"
        Me.txtView_UOM21.Size = New System.Drawing.Size(36, 20)
        Me.txtView_UOM21.TabIndex = 79
        '
        'txtView_Note16
        '
        Me.txtView_Note16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE16", True))
        Me.txtView_Note16.Location = New System.Drawing.Point(174, 43)
        Me.txtView_Note16.Name = "txtView_Note16"
        Me.txtView_Note16.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Note16.TabIndex = 96
        '
        'txtView_UOM20
        '
        Me.txtView_UOM20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM20", True))
        Me.txtView_UOM20.Location = New System.Drawing.Point(91, 153)
        Me.txtView_UOM20.Name = "txtView_UOM20"
        Me.txtView_UOM20.Size = New System.Drawing.Size(35, 20)
        Me.txtView_UOM20.TabIndex = 78
        '
        'txtView_Note20
        '
        Me.txtView_Note20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE20", True))
        Me.txtView_Note20.Location = New System.Drawing.Point(174, 153)
        Me.txtView_Note20.Name = "txtView_Note20"
        Me.txtView_Note20.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Note20.TabIndex = 100
        '
        'txtView_UOM19
        '
        Me.txtView_UOM19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM19", True))
        Me.txtView_UOM19.Location = New System.Drawing.Point(91, 125)
        Me.txtView_UOM19.Name = "txtView_UOM19"
        Me.txtView_UOM19.Size = New System.Drawing.Size(36, 20)
        Me.txtView_UOM19.TabIndex = 77
        '
        'txtView_Note1
        '
        Me.txtView_Note1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE1", True))
        Me.txtView_Note1.Location = New System.Drawing.Point(132, 43)
        Me.txtView_Note1.Name = "txtView_Note1"
        Me.txtView_Note1.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Note1.TabIndex = 81
        '
        'txtView_UOM18
        '
        Me.txtView_UOM18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM18", True))
        Me.txtView_UOM18.Location = New System.Drawing.Point(91, 99)
        Me.txtView_UOM18.Name = "txtView_UOM18"
        Me.txtView_UOM18.Size = New System.Drawing.Size(35, 20)
        Me.txtView_UOM18.TabIndex = 76
        '
        'txtView_Note19
        '
        Me.txtView_Note19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE19", True))
        Me.txtView_Note19.Location = New System.Drawing.Point(174, 125)
        Me.txtView_Note19.Name = "txtView_Note19"
        Me.txtView_Note19.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Note19.TabIndex = 99
        '
        'txtView_UOM17
        '
        Me.txtView_UOM17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM17", True))
        Me.txtView_UOM17.Location = New System.Drawing.Point(91, 71)
        Me.txtView_UOM17.Name = "txtView_UOM17"
        Me.txtView_UOM17.Size = New System.Drawing.Size(36, 20)
        Me.txtView_UOM17.TabIndex = 75
        '
        'txtView_Note2
        '
        Me.txtView_Note2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE2", True))
        Me.txtView_Note2.Location = New System.Drawing.Point(132, 71)
        Me.txtView_Note2.Name = "txtView_Note2"
        Me.txtView_Note2.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Note2.TabIndex = 82
        '
        'txtView_UOM16
        '
        Me.txtView_UOM16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM16", True))
        Me.txtView_UOM16.Location = New System.Drawing.Point(91, 43)
        Me.txtView_UOM16.Name = "txtView_UOM16"
        Me.txtView_UOM16.Size = New System.Drawing.Size(35, 20)
        Me.txtView_UOM16.TabIndex = 74
        '
        'txtView_Note18
        '
        Me.txtView_Note18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE18", True))
        Me.txtView_Note18.Location = New System.Drawing.Point(174, 99)
        Me.txtView_Note18.Name = "txtView_Note18"
        Me.txtView_Note18.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Note18.TabIndex = 98
        '
        'txtView_UOM15
        '
        Me.txtView_UOM15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM15", True))
        Me.txtView_UOM15.Location = New System.Drawing.Point(70, 421)
        Me.txtView_UOM15.Name = "txtView_UOM15"
        Me.txtView_UOM15.Size = New System.Drawing.Size(36, 20)
        Me.txtView_UOM15.TabIndex = 73
        '
        'txtView_Note3
        '
        Me.txtView_Note3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE3", True))
        Me.txtView_Note3.Location = New System.Drawing.Point(132, 97)
        Me.txtView_Note3.Name = "txtView_Note3"
        Me.txtView_Note3.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Note3.TabIndex = 83
        '
        'txtView_Note17
        '
        Me.txtView_Note17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE17", True))
        Me.txtView_Note17.Location = New System.Drawing.Point(174, 71)
        Me.txtView_Note17.Name = "txtView_Note17"
        Me.txtView_Note17.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Note17.TabIndex = 97
        '
        'txtView_UOM14
        '
        Me.txtView_UOM14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM14", True))
        Me.txtView_UOM14.Location = New System.Drawing.Point(70, 395)
        Me.txtView_UOM14.Name = "txtView_UOM14"
        Me.txtView_UOM14.Size = New System.Drawing.Size(35, 20)
        Me.txtView_UOM14.TabIndex = 72
        '
        'txtView_Note4
        '
        Me.txtView_Note4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE4", True))
        Me.txtView_Note4.Location = New System.Drawing.Point(132, 125)
        Me.txtView_Note4.Name = "txtView_Note4"
        Me.txtView_Note4.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Note4.TabIndex = 84
        '
        'txtView_UOM13
        '
        Me.txtView_UOM13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM13", True))
        Me.txtView_UOM13.Location = New System.Drawing.Point(70, 367)
        Me.txtView_UOM13.Name = "txtView_UOM13"
        Me.txtView_UOM13.Size = New System.Drawing.Size(36, 20)
        Me.txtView_UOM13.TabIndex = 71
        '
        'txtView_Note5
        '
        Me.txtView_Note5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE5", True))
        Me.txtView_Note5.Location = New System.Drawing.Point(132, 151)
        Me.txtView_Note5.Name = "txtView_Note5"
        Me.txtView_Note5.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Note5.TabIndex = 85
        '
        'txtView_UOM12
        '
        Me.txtView_UOM12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM12", True))
        Me.txtView_UOM12.Location = New System.Drawing.Point(70, 341)
        Me.txtView_UOM12.Name = "txtView_UOM12"
        Me.txtView_UOM12.Size = New System.Drawing.Size(35, 20)
        Me.txtView_UOM12.TabIndex = 70
        '
        'txtView_Note15
        '
        Me.txtView_Note15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE15", True))
        Me.txtView_Note15.Location = New System.Drawing.Point(132, 421)
        Me.txtView_Note15.Name = "txtView_Note15"
        Me.txtView_Note15.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Note15.TabIndex = 95
        '
        'txtView_UOM11
        '
        Me.txtView_UOM11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM11", True))
        Me.txtView_UOM11.Location = New System.Drawing.Point(70, 313)
        Me.txtView_UOM11.Name = "txtView_UOM11"
        Me.txtView_UOM11.Size = New System.Drawing.Size(36, 20)
        Me.txtView_UOM11.TabIndex = 69
        '
        'txtView_Note6
        '
        Me.txtView_Note6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE6", True))
        Me.txtView_Note6.Location = New System.Drawing.Point(132, 179)
        Me.txtView_Note6.Name = "txtView_Note6"
        Me.txtView_Note6.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Note6.TabIndex = 86
        '
        'txtView_UOM10
        '
        Me.txtView_UOM10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM10", True))
        Me.txtView_UOM10.Location = New System.Drawing.Point(70, 287)
        Me.txtView_UOM10.Name = "txtView_UOM10"
        Me.txtView_UOM10.Size = New System.Drawing.Size(35, 20)
        Me.txtView_UOM10.TabIndex = 68
        '
        'txtView_Note14
        '
        Me.txtView_Note14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE14", True))
        Me.txtView_Note14.Location = New System.Drawing.Point(132, 395)
        Me.txtView_Note14.Name = "txtView_Note14"
        Me.txtView_Note14.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Note14.TabIndex = 94
        '
        'txtView_UOM9
        '
        Me.txtView_UOM9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM9", True))
        Me.txtView_UOM9.Location = New System.Drawing.Point(70, 259)
        Me.txtView_UOM9.Name = "txtView_UOM9"
        Me.txtView_UOM9.Size = New System.Drawing.Size(36, 20)
        Me.txtView_UOM9.TabIndex = 67
        '
        'txtView_Note7
        '
        Me.txtView_Note7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE7", True))
        Me.txtView_Note7.Location = New System.Drawing.Point(132, 205)
        Me.txtView_Note7.Name = "txtView_Note7"
        Me.txtView_Note7.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Note7.TabIndex = 87
        '
        'txtView_UOM8
        '
        Me.txtView_UOM8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM8", True))
        Me.txtView_UOM8.Location = New System.Drawing.Point(70, 233)
        Me.txtView_UOM8.Name = "txtView_UOM8"
        Me.txtView_UOM8.Size = New System.Drawing.Size(35, 20)
        Me.txtView_UOM8.TabIndex = 66
        '
        'txtView_Note13
        '
        Me.txtView_Note13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE13", True))
        Me.txtView_Note13.Location = New System.Drawing.Point(132, 367)
        Me.txtView_Note13.Name = "txtView_Note13"
        Me.txtView_Note13.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Note13.TabIndex = 93
        '
        'txtView_UOM7
        '
        Me.txtView_UOM7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM7", True))
        Me.txtView_UOM7.Location = New System.Drawing.Point(70, 205)
        Me.txtView_UOM7.Name = "txtView_UOM7"
        Me.txtView_UOM7.Size = New System.Drawing.Size(36, 20)
        Me.txtView_UOM7.TabIndex = 65
        '
        'txtView_Note8
        '
        Me.txtView_Note8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE8", True))
        Me.txtView_Note8.Location = New System.Drawing.Point(132, 233)
        Me.txtView_Note8.Name = "txtView_Note8"
        Me.txtView_Note8.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Note8.TabIndex = 88
        '
        'txtView_UOM6
        '
        Me.txtView_UOM6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM6", True))
        Me.txtView_UOM6.Location = New System.Drawing.Point(70, 179)
        Me.txtView_UOM6.Name = "txtView_UOM6"
        Me.txtView_UOM6.Size = New System.Drawing.Size(35, 20)
        Me.txtView_UOM6.TabIndex = 64
        '
        'txtView_Note12
        '
        Me.txtView_Note12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE12", True))
        Me.txtView_Note12.Location = New System.Drawing.Point(132, 341)
        Me.txtView_Note12.Name = "txtView_Note12"
        Me.txtView_Note12.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Note12.TabIndex = 92
        '
        'txtView_UOM5
        '
        Me.txtView_UOM5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM5", True))
        Me.txtView_UOM5.Location = New System.Drawing.Point(70, 151)
        Me.txtView_UOM5.Name = "txtView_UOM5"
        Me.txtView_UOM5.Size = New System.Drawing.Size(36, 20)
        Me.txtView_UOM5.TabIndex = 63
        '
        'txtView_Note9
        '
        Me.txtView_Note9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE9", True))
        Me.txtView_Note9.Location = New System.Drawing.Point(132, 259)
        Me.txtView_Note9.Name = "txtView_Note9"
        Me.txtView_Note9.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Note9.TabIndex = 89
        '
        'txtView_UOM4
        '
        Me.txtView_UOM4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM4", True))
        Me.txtView_UOM4.Location = New System.Drawing.Point(70, 125)
        Me.txtView_UOM4.Name = "txtView_UOM4"
        Me.txtView_UOM4.Size = New System.Drawing.Size(35, 20)
        Me.txtView_UOM4.TabIndex = 62
        '
        'txtView_Note11
        '
        Me.txtView_Note11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE11", True))
        Me.txtView_Note11.Location = New System.Drawing.Point(132, 313)
        Me.txtView_Note11.Name = "txtView_Note11"
        Me.txtView_Note11.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Note11.TabIndex = 91
        '
        'txtView_UOM3
        '
        Me.txtView_UOM3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM3", True))
        Me.txtView_UOM3.Location = New System.Drawing.Point(70, 97)
        Me.txtView_UOM3.Name = "txtView_UOM3"
        Me.txtView_UOM3.Size = New System.Drawing.Size(36, 20)
        Me.txtView_UOM3.TabIndex = 61
        '
        'txtView_Note10
        '
        Me.txtView_Note10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EXTRA_NOTE10", True))
        Me.txtView_Note10.Location = New System.Drawing.Point(132, 287)
        Me.txtView_Note10.Name = "txtView_Note10"
        Me.txtView_Note10.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Note10.TabIndex = 90
        '
        'txtView_UOM2
        '
        Me.txtView_UOM2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM2", True))
        Me.txtView_UOM2.Location = New System.Drawing.Point(70, 71)
        Me.txtView_UOM2.Name = "txtView_UOM2"
        Me.txtView_UOM2.Size = New System.Drawing.Size(35, 20)
        Me.txtView_UOM2.TabIndex = 60
        '
        'txtView_UOM1
        '
        Me.txtView_UOM1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "UOM1", True))
        Me.txtView_UOM1.Location = New System.Drawing.Point(70, 43)
        Me.txtView_UOM1.Name = "txtView_UOM1"
        Me.txtView_UOM1.Size = New System.Drawing.Size(36, 20)
        Me.txtView_UOM1.TabIndex = 59
        '
        'txtView_Qty22
        '
        Me.txtView_Qty22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_22", True))
        Me.txtView_Qty22.Location = New System.Drawing.Point(133, 193)
        Me.txtView_Qty22.Name = "txtView_Qty22"
        Me.txtView_Qty22.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Qty22.TabIndex = 58
        '
        'txtView_Qty21
        '
        Me.txtView_Qty21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_21", True))
        Me.txtView_Qty21.Location = New System.Drawing.Point(133, 165)
        Me.txtView_Qty21.Name = "txtView_Qty21"
        Me.txtView_Qty21.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Qty21.TabIndex = 57
        '
        'txtView_Qty20
        '
        Me.txtView_Qty20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_20", True))
        Me.txtView_Qty20.Location = New System.Drawing.Point(133, 139)
        Me.txtView_Qty20.Name = "txtView_Qty20"
        Me.txtView_Qty20.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Qty20.TabIndex = 56
        '
        'txtView_Qty19
        '
        Me.txtView_Qty19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_19", True))
        Me.txtView_Qty19.Location = New System.Drawing.Point(133, 111)
        Me.txtView_Qty19.Name = "txtView_Qty19"
        Me.txtView_Qty19.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Qty19.TabIndex = 55
        '
        'txtView_Qty18
        '
        Me.txtView_Qty18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_18", True))
        Me.txtView_Qty18.Location = New System.Drawing.Point(133, 85)
        Me.txtView_Qty18.Name = "txtView_Qty18"
        Me.txtView_Qty18.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Qty18.TabIndex = 54
        '
        'txtView_Qty17
        '
        Me.txtView_Qty17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_17", True))
        Me.txtView_Qty17.Location = New System.Drawing.Point(133, 57)
        Me.txtView_Qty17.Name = "txtView_Qty17"
        Me.txtView_Qty17.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Qty17.TabIndex = 53
        '
        'txtView_Qty16
        '
        Me.txtView_Qty16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_16", True))
        Me.txtView_Qty16.Location = New System.Drawing.Point(133, 29)
        Me.txtView_Qty16.Name = "txtView_Qty16"
        Me.txtView_Qty16.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Qty16.TabIndex = 52
        '
        'txtView_Qty15
        '
        Me.txtView_Qty15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_15", True))
        Me.txtView_Qty15.Location = New System.Drawing.Point(91, 407)
        Me.txtView_Qty15.Name = "txtView_Qty15"
        Me.txtView_Qty15.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Qty15.TabIndex = 51
        '
        'txtView_Qty14
        '
        Me.txtView_Qty14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_14", True))
        Me.txtView_Qty14.Location = New System.Drawing.Point(91, 381)
        Me.txtView_Qty14.Name = "txtView_Qty14"
        Me.txtView_Qty14.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Qty14.TabIndex = 50
        '
        'txtView_Qty13
        '
        Me.txtView_Qty13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_13", True))
        Me.txtView_Qty13.Location = New System.Drawing.Point(91, 353)
        Me.txtView_Qty13.Name = "txtView_Qty13"
        Me.txtView_Qty13.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Qty13.TabIndex = 49
        '
        'txtView_Qty12
        '
        Me.txtView_Qty12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_12", True))
        Me.txtView_Qty12.Location = New System.Drawing.Point(91, 327)
        Me.txtView_Qty12.Name = "txtView_Qty12"
        Me.txtView_Qty12.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Qty12.TabIndex = 48
        '
        'txtView_Qty11
        '
        Me.txtView_Qty11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_11", True))
        Me.txtView_Qty11.Location = New System.Drawing.Point(91, 299)
        Me.txtView_Qty11.Name = "txtView_Qty11"
        Me.txtView_Qty11.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Qty11.TabIndex = 47
        '
        'txtView_Qty10
        '
        Me.txtView_Qty10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_10", True))
        Me.txtView_Qty10.Location = New System.Drawing.Point(91, 273)
        Me.txtView_Qty10.Name = "txtView_Qty10"
        Me.txtView_Qty10.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Qty10.TabIndex = 46
        '
        'txtView_Qty9
        '
        Me.txtView_Qty9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_9", True))
        Me.txtView_Qty9.Location = New System.Drawing.Point(91, 245)
        Me.txtView_Qty9.Name = "txtView_Qty9"
        Me.txtView_Qty9.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Qty9.TabIndex = 45
        '
        'txtView_Qty8
        '
        Me.txtView_Qty8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_8", True))
        Me.txtView_Qty8.Location = New System.Drawing.Point(91, 219)
        Me.txtView_Qty8.Name = "txtView_Qty8"
        Me.txtView_Qty8.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Qty8.TabIndex = 44
        '
        'txtView_Qty7
        '
        Me.txtView_Qty7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_7", True))
        Me.txtView_Qty7.Location = New System.Drawing.Point(91, 191)
        Me.txtView_Qty7.Name = "txtView_Qty7"
        Me.txtView_Qty7.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Qty7.TabIndex = 43
        '
        'txtView_Qty6
        '
        Me.txtView_Qty6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_6", True))
        Me.txtView_Qty6.Location = New System.Drawing.Point(91, 165)
        Me.txtView_Qty6.Name = "txtView_Qty6"
        Me.txtView_Qty6.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Qty6.TabIndex = 42
        '
        'txtView_Qty5
        '
        Me.txtView_Qty5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_5", True))
        Me.txtView_Qty5.Location = New System.Drawing.Point(91, 137)
        Me.txtView_Qty5.Name = "txtView_Qty5"
        Me.txtView_Qty5.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Qty5.TabIndex = 41
        '
        'txtView_Qty4
        '
        Me.txtView_Qty4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_4", True))
        Me.txtView_Qty4.Location = New System.Drawing.Point(91, 111)
        Me.txtView_Qty4.Name = "txtView_Qty4"
        Me.txtView_Qty4.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Qty4.TabIndex = 40
        '
        'txtView_Qty3
        '
        Me.txtView_Qty3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_3", True))
        Me.txtView_Qty3.Location = New System.Drawing.Point(91, 83)
        Me.txtView_Qty3.Name = "txtView_Qty3"
        Me.txtView_Qty3.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Qty3.TabIndex = 39
        '
        'txtView_Qty2
        '
        Me.txtView_Qty2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_2", True))
        Me.txtView_Qty2.Location = New System.Drawing.Point(91, 57)
        Me.txtView_Qty2.Name = "txtView_Qty2"
        Me.txtView_Qty2.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Qty2.TabIndex = 38
        '
        'txtView_Qty1
        '
        Me.txtView_Qty1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "QTY_1", True))
        Me.txtView_Qty1.Location = New System.Drawing.Point(91, 29)
        Me.txtView_Qty1.Name = "txtView_Qty1"
        Me.txtView_Qty1.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Qty1.TabIndex = 37
        '
        'txtView_Ingredient22
        '
        Me.txtView_Ingredient22.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_22", True))
        Me.txtView_Ingredient22.Location = New System.Drawing.Point(49, 193)
        Me.txtView_Ingredient22.Name = "txtView_Ingredient22"
        Me.txtView_Ingredient22.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Ingredient22.TabIndex = 36
        '
        'txtView_Ingredient21
        '
        Me.txtView_Ingredient21.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_21", True))
        Me.txtView_Ingredient21.Location = New System.Drawing.Point(49, 165)
        Me.txtView_Ingredient21.Name = "txtView_Ingredient21"
        Me.txtView_Ingredient21.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Ingredient21.TabIndex = 35
        '
        'txtView_Ingredient20
        '
        Me.txtView_Ingredient20.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_20", True))
        Me.txtView_Ingredient20.Location = New System.Drawing.Point(49, 139)
        Me.txtView_Ingredient20.Name = "txtView_Ingredient20"
        Me.txtView_Ingredient20.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Ingredient20.TabIndex = 34
        '
        'txtView_Ingredient19
        '
        Me.txtView_Ingredient19.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_19", True))
        Me.txtView_Ingredient19.Location = New System.Drawing.Point(49, 111)
        Me.txtView_Ingredient19.Name = "txtView_Ingredient19"
        Me.txtView_Ingredient19.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Ingredient19.TabIndex = 33
        '
        'txtView_Ingredient18
        '
        Me.txtView_Ingredient18.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_18", True))
        Me.txtView_Ingredient18.Location = New System.Drawing.Point(49, 85)
        Me.txtView_Ingredient18.Name = "txtView_Ingredient18"
        Me.txtView_Ingredient18.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Ingredient18.TabIndex = 32
        '
        'txtView_Ingredient17
        '
        Me.txtView_Ingredient17.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_17", True))
        Me.txtView_Ingredient17.Location = New System.Drawing.Point(49, 57)
        Me.txtView_Ingredient17.Name = "txtView_Ingredient17"
        Me.txtView_Ingredient17.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Ingredient17.TabIndex = 31
        '
        'txtView_Ingredient16
        '
        Me.txtView_Ingredient16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_16", True))
        Me.txtView_Ingredient16.Location = New System.Drawing.Point(49, 29)
        Me.txtView_Ingredient16.Name = "txtView_Ingredient16"
        Me.txtView_Ingredient16.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Ingredient16.TabIndex = 30
        '
        'txtView_Ingredient15
        '
        Me.txtView_Ingredient15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_15", True))
        Me.txtView_Ingredient15.Location = New System.Drawing.Point(48, 407)
        Me.txtView_Ingredient15.Name = "txtView_Ingredient15"
        Me.txtView_Ingredient15.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Ingredient15.TabIndex = 29
        '
        'txtView_Ingredient14
        '
        Me.txtView_Ingredient14.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_14", True))
        Me.txtView_Ingredient14.Location = New System.Drawing.Point(48, 381)
        Me.txtView_Ingredient14.Name = "txtView_Ingredient14"
        Me.txtView_Ingredient14.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Ingredient14.TabIndex = 28
        '
        'txtView_Ingredient13
        '
        Me.txtView_Ingredient13.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_13", True))
        Me.txtView_Ingredient13.Location = New System.Drawing.Point(48, 353)
        Me.txtView_Ingredient13.Name = "txtView_Ingredient13"
        Me.txtView_Ingredient13.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Ingredient13.TabIndex = 27
        '
        'txtView_Ingredient12
        '
        Me.txtView_Ingredient12.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_12", True))
        Me.txtView_Ingredient12.Location = New System.Drawing.Point(48, 327)
        Me.txtView_Ingredient12.Name = "txtView_Ingredient12"
        Me.txtView_Ingredient12.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Ingredient12.TabIndex = 26
        '
        'txtView_Ingredient11
        '
        Me.txtView_Ingredient11.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_11", True))
        Me.txtView_Ingredient11.Location = New System.Drawing.Point(48, 299)
        Me.txtView_Ingredient11.Name = "txtView_Ingredient11"
        Me.txtView_Ingredient11.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Ingredient11.TabIndex = 25
        '
        'txtView_Ingredient10
        '
        Me.txtView_Ingredient10.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_10", True))
        Me.txtView_Ingredient10.Location = New System.Drawing.Point(48, 273)
        Me.txtView_Ingredient10.Name = "txtView_Ingredient10"
        Me.txtView_Ingredient10.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Ingredient10.TabIndex = 24
        '
        'txtView_Ingredient9
        '
        Me.txtView_Ingredient9.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_9", True))
        Me.txtView_Ingredient9.Location = New System.Drawing.Point(48, 245)
        Me.txtView_Ingredient9.Name = "txtView_Ingredient9"
        Me.txtView_Ingredient9.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Ingredient9.TabIndex = 23
        '
        'txtView_Ingredient8
        '
        Me.txtView_Ingredient8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_8", True))
        Me.txtView_Ingredient8.Location = New System.Drawing.Point(48, 219)
        Me.txtView_Ingredient8.Name = "txtView_Ingredient8"
        Me.txtView_Ingredient8.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Ingredient8.TabIndex = 22
        '
        'txtView_Ingredient7
        '
        Me.txtView_Ingredient7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_7", True))
        Me.txtView_Ingredient7.Location = New System.Drawing.Point(48, 191)
        Me.txtView_Ingredient7.Name = "txtView_Ingredient7"
        Me.txtView_Ingredient7.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Ingredient7.TabIndex = 21
        '
        'txtView_Ingredient6
        '
        Me.txtView_Ingredient6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_6", True))
        Me.txtView_Ingredient6.Location = New System.Drawing.Point(48, 165)
        Me.txtView_Ingredient6.Name = "txtView_Ingredient6"
        Me.txtView_Ingredient6.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Ingredient6.TabIndex = 20
        '
        'txtView_Ingredient5
        '
        Me.txtView_Ingredient5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_5", True))
        Me.txtView_Ingredient5.Location = New System.Drawing.Point(48, 137)
        Me.txtView_Ingredient5.Name = "txtView_Ingredient5"
        Me.txtView_Ingredient5.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Ingredient5.TabIndex = 19
        '
        'txtView_Ingredient4
        '
        Me.txtView_Ingredient4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_4", True))
        Me.txtView_Ingredient4.Location = New System.Drawing.Point(48, 111)
        Me.txtView_Ingredient4.Name = "txtView_Ingredient4"
        Me.txtView_Ingredient4.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Ingredient4.TabIndex = 18
        '
        'txtView_Ingredient3
        '
        Me.txtView_Ingredient3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_3", True))
        Me.txtView_Ingredient3.Location = New System.Drawing.Point(48, 83)
        Me.txtView_Ingredient3.Name = "txtView_Ingredient3"
        Me.txtView_Ingredient3.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Ingredient3.TabIndex = 17
        '
        'txtView_Ingredient2
        '
        Me.txtView_Ingredient2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_2", True))
        Me.txtView_Ingredient2.Location = New System.Drawing.Point(48, 57)
        Me.txtView_Ingredient2.Name = "txtView_Ingredient2"
        Me.txtView_Ingredient2.Size = New System.Drawing.Size(35, 20)
        Me.txtView_Ingredient2.TabIndex = 16
        '
        'txtView_Ingredient1
        '
        Me.txtView_Ingredient1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "INGREDIENT_1", True))
        Me.txtView_Ingredient1.Location = New System.Drawing.Point(48, 29)
        Me.txtView_Ingredient1.Name = "txtView_Ingredient1"
        Me.txtView_Ingredient1.Size = New System.Drawing.Size(36, 20)
        Me.txtView_Ingredient1.TabIndex = 15
        '
        'RtxtComments_View
        '
        Me.RtxtComments_View.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RtxtComments_View.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "NOTE", True))
        Me.RtxtComments_View.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtxtComments_View.Location = New System.Drawing.Point(34, 109)
        Me.RtxtComments_View.Name = "RtxtComments_View"
        Me.RtxtComments_View.ReadOnly = True
        Me.RtxtComments_View.Size = New System.Drawing.Size(410, 59)
        Me.RtxtComments_View.TabIndex = 13
        Me.RtxtComments_View.TabStop = False
        Me.RtxtComments_View.Text = ""
        '
        'Directions_GroupBox
        '
        Me.Directions_GroupBox.Controls.Add(Me.RtxtDirections_View)
        Me.Directions_GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Directions_GroupBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Directions_GroupBox.Location = New System.Drawing.Point(366, 174)
        Me.Directions_GroupBox.Name = "Directions_GroupBox"
        Me.Directions_GroupBox.Size = New System.Drawing.Size(275, 453)
        Me.Directions_GroupBox.TabIndex = 12
        Me.Directions_GroupBox.TabStop = False
        Me.Directions_GroupBox.Text = "Directions:"
        '
        'RtxtDirections_View
        '
        Me.RtxtDirections_View.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RtxtDirections_View.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "DIRECTION_STEPS", True))
        Me.RtxtDirections_View.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtxtDirections_View.Location = New System.Drawing.Point(7, 24)
        Me.RtxtDirections_View.Name = "RtxtDirections_View"
        Me.RtxtDirections_View.ReadOnly = True
        Me.RtxtDirections_View.Size = New System.Drawing.Size(262, 423)
        Me.RtxtDirections_View.TabIndex = 0
        Me.RtxtDirections_View.TabStop = False
        Me.RtxtDirections_View.Text = ""
        '
        'lblRECIPE_TYPE_View
        '
        Me.lblRECIPE_TYPE_View.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "RECIPE_TYPE", True))
        Me.lblRECIPE_TYPE_View.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRECIPE_TYPE_View.Location = New System.Drawing.Point(153, 65)
        Me.lblRECIPE_TYPE_View.Name = "lblRECIPE_TYPE_View"
        Me.lblRECIPE_TYPE_View.Size = New System.Drawing.Size(100, 23)
        Me.lblRECIPE_TYPE_View.TabIndex = 9
        Me.lblRECIPE_TYPE_View.Text = "-"
        '
        'lblCATEGORY_View
        '
        Me.lblCATEGORY_View.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "CATEGORY", True))
        Me.lblCATEGORY_View.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCATEGORY_View.Location = New System.Drawing.Point(36, 65)
        Me.lblCATEGORY_View.Name = "lblCATEGORY_View"
        Me.lblCATEGORY_View.Size = New System.Drawing.Size(100, 23)
        Me.lblCATEGORY_View.TabIndex = 7
        Me.lblCATEGORY_View.Text = "-"
        '
        'SERVES_Label
        '
        Me.SERVES_Label.AutoSize = True
        Me.SERVES_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SERVES_Label.Location = New System.Drawing.Point(265, 52)
        Me.SERVES_Label.Name = "SERVES_Label"
        Me.SERVES_Label.Size = New System.Drawing.Size(50, 13)
        Me.SERVES_Label.TabIndex = 6
        Me.SERVES_Label.Text = "Serves:"
        '
        'lblPREP_TIME_View
        '
        Me.lblPREP_TIME_View.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "EST_TIME", True))
        Me.lblPREP_TIME_View.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPREP_TIME_View.Location = New System.Drawing.Point(330, 65)
        Me.lblPREP_TIME_View.Name = "lblPREP_TIME_View"
        Me.lblPREP_TIME_View.Size = New System.Drawing.Size(100, 23)
        Me.lblPREP_TIME_View.TabIndex = 5
        Me.lblPREP_TIME_View.Text = "-"
        Me.lblPREP_TIME_View.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSERVES_View
        '
        Me.lblSERVES_View.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "SERVES", True))
        Me.lblSERVES_View.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSERVES_View.Location = New System.Drawing.Point(265, 65)
        Me.lblSERVES_View.Name = "lblSERVES_View"
        Me.lblSERVES_View.Size = New System.Drawing.Size(50, 23)
        Me.lblSERVES_View.TabIndex = 3
        Me.lblSERVES_View.Text = "-"
        Me.lblSERVES_View.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblRECIPE_TITLE_View
        '
        Me.lblRECIPE_TITLE_View.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblRecipesBindingSource, "RECIPE_TITLE", True))
        Me.lblRECIPE_TITLE_View.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRECIPE_TITLE_View.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblRECIPE_TITLE_View.Location = New System.Drawing.Point(30, 10)
        Me.lblRECIPE_TITLE_View.Name = "lblRECIPE_TITLE_View"
        Me.lblRECIPE_TITLE_View.Size = New System.Drawing.Size(611, 23)
        Me.lblRECIPE_TITLE_View.TabIndex = 2
        Me.lblRECIPE_TITLE_View.Text = "-"
        '
        'RecipePic_PictureBox_View
        '
        Me.RecipePic_PictureBox_View.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
    End Sub

End Class
