' Loads the recipe picked in the grid, shows its quantities as fraction text and builds the
' ingredient list. It also previews and prints that recipe as one fixed-layout page. The grid
' click fills the qryRecipeView table and writes RtxtIngredients; the preview, print and PrintPage
' handlers later read both. A recipe should therefore be loaded by a grid click before printing,
' because the title and picture are read from Rows(0) of that table. Each routine catches runtime
' errors with On Error, shows the message in a box, and leaves through its ExitHandler label.
Imports System.IO
Imports System.Drawing.Printing

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Private Sub DataGridView_RecipeList_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_RecipeList.CellContentClick
        ' Any failure sends control to ErrorHandler, which shows the message and leaves the
        ' handler. This includes an empty query result, where Rows(0) fails, and a quantity that
        ' Dec2FracView cannot parse.
        On Error GoTo ErrorHandler
        ' Turned off so Fill does not raise a ConstraintException when the view's rows break the
        ' typed dataset's key or null rules.
        RecipeToGoDataSet.EnforceConstraints = False

        ' The query is filled with the text of cell 1 on every content click. The tab switch and
        ' the display work below run only when column 1 itself was clicked.
        Me.QryRecipeViewTableAdapter.Fill(Me.RecipeToGoDataSet.qryRecipeView, _
                                              CStr(DataGridView_RecipeList.Rows(e.RowIndex).Cells(1).Value))

        If e.ColumnIndex = 1 Then 'RECIPE_TITLE column on gridview selected
            TabControl1.SelectedTab = TabRecipeView
            ' A null quantity is skipped, so its text box is not written by this handler. Each
            ' non-null value goes through Dec2FracView, so 0.5 shows as 1/2 and 1.5 shows as
            ' 1-1/2.
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_1")) Then txtView_Qty1.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_1")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_2")) Then txtView_Qty2.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_2")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_3")) Then txtView_Qty3.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_3")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_4")) Then txtView_Qty4.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_4")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_5")) Then txtView_Qty5.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_5")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_6")) Then txtView_Qty6.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_6")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_7")) Then txtView_Qty7.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_7")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_8")) Then txtView_Qty8.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_8")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_9")) Then txtView_Qty9.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_9")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_10")) Then txtView_Qty10.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_10")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_11")) Then txtView_Qty11.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_11")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_12")) Then txtView_Qty12.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_12")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_13")) Then txtView_Qty13.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_13")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_14")) Then txtView_Qty14.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_14")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_15")) Then txtView_Qty15.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_15")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_16")) Then txtView_Qty16.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_16")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_17")) Then txtView_Qty17.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_17")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_18")) Then txtView_Qty18.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_18")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_19")) Then txtView_Qty19.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_19")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_20")) Then txtView_Qty20.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_20")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_21")) Then txtView_Qty21.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_21")))
            If Not IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_22")) Then txtView_Qty22.Text = Dec2FracView(CStr(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_22")))


            ' Builds one line per slot from quantity, unit, ingredient and note, with a blank line
            ' after each. The whole text is lowercased. All 22 slots are included even when empty,
            ' so unused slots add blank-looking lines. PrintPage draws this same text.
            RtxtIngredients.Text = LCase(txtView_Qty1.Text & " " & txtView_UOM1.Text & " " & txtView_Ingredient1.Text & " " & txtView_Note1.Text & vbCrLf & vbCrLf & txtView_Qty2.Text & " " & txtView_UOM2.Text & " " & txtView_Ingredient2.Text & " " & txtView_Note2.Text & vbCrLf & vbCrLf & txtView_Qty3.Text & " " & txtView_UOM3.Text & " " & txtView_Ingredient3.Text & " " & txtView_Note3.Text & vbCrLf & vbCrLf & txtView_Qty4.Text & " " & txtView_UOM4.Text & " " & txtView_Ingredient4.Text & " " & txtView_Note4.Text & vbCrLf & vbCrLf & txtView_Qty5.Text & " " & txtView_UOM5.Text & " " & txtView_Ingredient5.Text & " " & txtView_Note5.Text & vbCrLf & vbCrLf & txtView_Qty6.Text & " " & txtView_UOM6.Text & " " & txtView_Ingredient6.Text & " " & txtView_Note6.Text & vbCrLf & vbCrLf & txtView_Qty7.Text & " " & txtView_UOM7.Text & " " & txtView_Ingredient7.Text & " " & txtView_Note7.Text & vbCrLf & vbCrLf & txtView_Qty8.Text & " " & txtView_UOM8.Text & " " & txtView_Ingredient8.Text & " " & txtView_Note8.Text & vbCrLf & vbCrLf & txtView_Qty9.Text & " " & txtView_UOM9.Text & " " & txtView_Ingredient9.Text & " " & txtView_Note9.Text & vbCrLf & vbCrLf & txtView_Qty10.Text & " " & txtView_UOM10.Text & " " & txtView_Ingredient10.Text & " " & txtView_Note10.Text & vbCrLf & vbCrLf & txtView_Qty11.Text & " " & txtView_UOM11.Text & " " & txtView_Ingredient11.Text & " " & txtView_Note11.Text & vbCrLf & vbCrLf & txtView_Qty12.Text & " " & txtView_UOM12.Text & " " & txtView_Ingredient12.Text & " " & txtView_Note12.Text & vbCrLf & vbCrLf & txtView_Qty13.Text & " " & txtView_UOM13.Text & " " & txtView_Ingredient13.Text & " " & txtView_Note13.Text & vbCrLf & vbCrLf & txtView_Qty14.Text & " " & txtView_UOM14.Text & " " & txtView_Ingredient14.Text & " " & txtView_Note14.Text & vbCrLf & vbCrLf & txtView_Qty15.Text & " " & txtView_UOM15.Text & " " & txtView_Ingredient15.Text & " " & txtView_Note15.Text & vbCrLf & vbCrLf & txtView_Qty16.Text & " " & txtView_UOM16.Text & " " & txtView_Ingredient16.Text & " " & txtView_Note16.Text & vbCrLf & vbCrLf & txtView_Qty17.Text & " " & txtView_UOM17.Text & " " & txtView_Ingredient17.Text & " " & txtView_Note17.Text & vbCrLf & vbCrLf & txtView_Qty18.Text & " " & txtView_UOM18.Text & " " & txtView_Ingredient18.Text & " " & txtView_Note18.Text & vbCrLf & vbCrLf & txtView_Qty19.Text & " " & txtView_UOM19.Text & " " & txtView_Ingredient19.Text & " " & txtView_Note19.Text & vbCrLf & vbCrLf & txtView_Qty20.Text & " " & txtView_UOM20.Text & " " & txtView_Ingredient20.Text & " " & txtView_Note20.Text & vbCrLf & vbCrLf & txtView_Qty21.Text & " " & txtView_UOM21.Text & " " & txtView_Ingredient21.Text & " " & txtView_Note21.Text & vbCrLf & vbCrLf & txtView_Qty22.Text & " " & txtView_UOM22.Text & " " & txtView_Ingredient22.Text & " " & txtView_Note22.Text & vbCrLf & vbCrLf)

            If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_PIC")) Then
                ' A missing picture shows the bundled placeholder image instead.
                RecipePic_PictureBox_View.Image = My.Resources.unavailableRecipePic
            Else

                ' The picture column holds raw image bytes. These are wrapped in a MemoryStream
                ' and decoded by Image.FromStream. The stream must stay open while the image is in
                ' use, because GDI+ may read from it later.
                Dim PicByte As Byte() = CType(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_PIC"), Byte())
                Dim PicMemoryStream As New IO.MemoryStream(PicByte)
                With RecipePic_PictureBox_View
                    .Image = Image.FromStream(PicMemoryStream)
                    ' StretchImage scales the picture to the box size without keeping its aspect
                    ' ratio.
                    .SizeMode = PictureBoxSizeMode.StretchImage
                End With
            End If

        End If

ExitHandler:
        Exit Sub

ErrorHandler:
        ' Err.Description is shown as is, and Resume ExitHandler clears the error state before
        ' leaving.
        MsgBox(Err.Description)
        Resume ExitHandler


    End Sub
    ''' <summary>
    ''' Turns stored decimal text into display text. It matches exact strings, so "1.50" does not
    ''' match the "1.5" entry. An empty string comes back empty. Values below 1 that are not in the
    ''' table go through Dec2Frac. Other values of 1 or more are returned unchanged, so "2" stays
    ''' "2". Non-numeric text fails in CType, shows a message, and leaves the result as Nothing.
    ''' </summary>
    Public Function Dec2FracView(ByVal txt As String) As String
        On Error GoTo ErrorHandler

        If txt = "" Then
            txt = ""
        ElseIf txt = "1.33" Then
            txt = "1-1/3"
        ElseIf txt = "1.25" Then
            txt = "1-1/4"
        ElseIf txt = "1.5" Then
            txt = "1-1/2"
        ElseIf txt = "1.75" Then
            txt = "1-3/4"
        ElseIf txt = "0.312" Then
            txt = "1.5/5"
        ElseIf txt = "1.66" Then
            txt = "1-2/3"
        ElseIf txt = "2.66" Then
            txt = "2-2/3"
        ElseIf txt = "0.938" Then
            txt = "4.6/5"
        ElseIf CType(txt, Single) < 1 Then
            txt = Dec2Frac(CType(txt, Double))
            ' Dec2Frac finds the exact fraction for the stored decimal. For example, "0.33" gives
            ' 33/100 and "0.66" gives 33/50, and these two are shown as thirds.
            If txt = "33/100" Then
                txt = "1/3"
            ElseIf txt = "33/50" Then
                txt = "2/3"
            End If
        End If


        ' Reached only on success. On the error path the function result keeps its default of
        ' Nothing.
        Dec2FracView = txt
ExitHandler:
        Exit Function

ErrorHandler:
        MsgBox(Err.Description)
        Resume ExitHandler

    End Function
    ''' <summary>
    ''' Searches for a fraction n/d whose Double value equals f exactly, starting from 1/1. While
    ''' the trial value is too small, the numerator goes up by one. When it is too large, the
    ''' denominator goes up and the numerator is reset to f*d rounded by CLng, which rounds halves
    ''' to even. The loop ends only on exact Double equality. Trace for 0.25: 1/1, then 0/2, 1/2,
    ''' 1/3, 1/4, giving "1/4". For 0 the result is "0/2". The fraction is not reduced further.
    ''' </summary>
    Public Function Dec2Frac(ByVal f As Double) As String
        On Error GoTo ErrorHandler

        Dim Numerator As Long
        Dim Denominator As Long
        Dim Test As Double
        Numerator = 1
        Denominator = 1
        Test = Numerator / Denominator
        While (Test <> f)
            If Test < f Then
                Numerator = Numerator + 1
            Else
                Denominator = Denominator + 1
                ' Rounding f*d gives the closest numerator for the new denominator. This keeps the
                ' search from having to count up from 1 again.
                Numerator = CLng(f * Denominator)
            End If
            Test = Numerator / Denominator
        End While


        ' The result is formatted as "numerator/denominator". It is Nothing if an error such as a
        ' Long overflow ended the loop.
        Dec2Frac = CStr(Numerator) & "/" & CStr(Denominator)
ExitHandler:
        Exit Function

ErrorHandler:
        MsgBox(Err.Description)
        Resume ExitHandler
    End Function
    Private Sub PrintPreview_FileMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintPreview_FileMenu.Click
        On Error GoTo ErrorHandler


        ' An empty binding source means no recipe can be shown. The document name is still read
        ' from qryRecipeView, so that table must hold a row from a grid click.
        If TblRecipesBindingSource.Count = 0 Then
            MsgBox("There is no selected recipe to print preview.", vbInformation, recipetogoMsgBox)
        Else
            ' The preview renders PrintDocument1, and the preview pages come from
            ' PrintDocument1_PrintPage.
            PrintPreviewDialog1.Document = PrintDocument1
            PrintDocument1.DocumentName = CType(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_TITLE"), String)

            PrintPreviewDialog1.ShowDialog()

        End If

ExitHandler:
        Exit Sub

ErrorHandler:
        MsgBox(Err.Description)
        Resume ExitHandler


    End Sub

    ''' <summary>
    ''' Draws the whole recipe on a single page at fixed coordinates in the page's default units.
    ''' Text that does not fit a rectangle is clipped, because HasMorePages is always set to False.
    ''' The fonts and the StringFormat are created here and disposed in ExitHandler on both the
    ''' normal and the error path.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        On Error GoTo ErrorHandler

        Dim sformat As New StringFormat
        Dim FontBold As Font
        Dim FontP As Font
        Dim SRVRect As Rectangle
        Dim PrepRect As Rectangle
        Dim CommentsRect As Rectangle
        Dim BgCommentsRect As Rectangle
        Dim DirectionsRect As Rectangle
        Dim IngredientsRect As Rectangle
        Dim RecipePicRect As Rectangle

        ' With both alignments centred, a point passed with sformat becomes the centre of the
        ' text. A rectangle passed with it centres the text inside the box.
        sformat.Alignment = StringAlignment.Center
        sformat.LineAlignment = StringAlignment.Center

        FontBold = New Font("Microsoft Sans Serif", 9, FontStyle.Bold)
        FontP = New Font("Microsoft Sans Serif", 8.5)

        SRVRect = New Rectangle(330, 90, 40, 15)
        PrepRect = New Rectangle(450, 90, 100, 15)
        CommentsRect = New Rectangle(80, 130, 499, 99)
        IngredientsRect = New Rectangle(80, 295, 325, 700)
        DirectionsRect = New Rectangle(450, 295, 325, 700)
        ' The background box is one unit larger to the left, right and bottom than the comment
        ' text box, so the shading frames the text. It is filled before the comments are drawn so
        ' the text lands on top.
        BgCommentsRect = New Rectangle(79, 130, 500, 100)
        ' The frame is drawn two units outside the 182 by 132 image placed at 590,90, leaving a
        ' small gap around the picture.
        RecipePicRect = New Rectangle(588, 88, 184, 134)

        ' The title is centred on x = 408 and uses the on-screen label's own font.
        e.Graphics.DrawString(lblRECIPE_TITLE_View.Text, lblRECIPE_TITLE_View.Font, Brushes.Black, 408, 40, sformat)
        e.Graphics.DrawString("Recipe Category:", FontBold, Brushes.Black, 80, 75)
        e.Graphics.DrawString(lblCATEGORY_View.Text, FontP, Brushes.Black, 80, 90)
        e.Graphics.DrawString("Recipe Type:", FontBold, Brushes.Black, 210, 75)
        e.Graphics.DrawString(lblRECIPE_TYPE_View.Text, FontP, Brushes.Black, 210, 90)
        e.Graphics.DrawString("Serves:", FontBold, Brushes.Black, 330, 75)
        e.Graphics.DrawString(lblSERVES_View.Text, FontP, Brushes.Black, SRVRect, sformat)
        e.Graphics.DrawString("Prep./Cook Time:", FontBold, Brushes.Black, 450, 75)
        e.Graphics.DrawString(lblPREP_TIME_View.Text, FontP, Brushes.Black, PrepRect, sformat)
        e.Graphics.DrawString("Comments:", FontBold, Brushes.Black, 80, 115)
        e.Graphics.FillRectangle(Brushes.WhiteSmoke, BgCommentsRect)
        e.Graphics.DrawString(RtxtComments_View.Text, FontP, Brushes.Black, CommentsRect)
        e.Graphics.DrawRectangle(Pens.Black, RecipePicRect)

        ' With no stored picture, both picture boxes are reset to the placeholder before drawing.
        ' The printed image is always taken from the view picture box, not from the database
        ' bytes.
        If IsDBNull(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_PIC")) Then
            RecipePic_PictureBox_View.Image = My.Resources.unavailableRecipePic
            RecipePic_PictureBox_Entry.Image = My.Resources.unavailableRecipePic
            e.Graphics.DrawImage(RecipePic_PictureBox_View.Image, 590, 90, 182, 132)
        Else
            e.Graphics.DrawImage(RecipePic_PictureBox_View.Image, 590, 90, 182, 132)
        End If

        e.Graphics.DrawString("Ingredients:", FontBold, Brushes.Black, 80, 260)
        e.Graphics.DrawString(RtxtIngredients.Text, FontP, Brushes.Black, IngredientsRect)
        e.Graphics.DrawString("Directions:", FontBold, Brushes.Black, 450, 260)
        e.Graphics.DrawString(RtxtDirections_View.Text, FontP, Brushes.Black, DirectionsRect)

        ' Only one page is ever produced, so the ingredient and direction text beyond 700 units is
        ' not printed.
        e.HasMorePages = False

ExitHandler:
        ' The Nothing checks cover an error raised before the fonts were created.
        If FontBold IsNot Nothing Then FontBold.Dispose()
        If FontP IsNot Nothing Then FontP.Dispose()
        If sformat IsNot Nothing Then sformat.Dispose()
        Exit Sub

ErrorHandler:
        MsgBox(Err.Description)
        Resume ExitHandler


    End Sub

    Private Sub Print_FileMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Print_FileMenu.Click
        On Error GoTo ErrorHandler


        If TblRecipesBindingSource.Count = 0 Then
            MsgBox("There is no selected recipe to print.", vbInformation, recipetogoMsgBox)
        Else
            PrintDialog1.Document = PrintDocument1
            ' The dialog starts from the document's current printer settings. They are copied back
            ' only when the user presses OK.
            PrintDialog1.PrinterSettings = PrintDocument1.PrinterSettings
            PrintDialog1.AllowSomePages = True
            If PrintDialog1.ShowDialog = DialogResult.OK Then
                PrintDocument1.PrinterSettings = PrintDialog1.PrinterSettings
                ' The name comes from Rows(0) of qryRecipeView, so that table must already hold a
                ' row from a grid click.
                PrintDocument1.DocumentName = CType(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_TITLE"), String)
                ' Mono's print preview leaves its preview controller on the document, so the
                ' pages would go to the preview again instead of the printer.
                PrintDocument1.PrintController = New StandardPrintController
                ' Print raises PrintDocument1_PrintPage once per page, which here means a single
                ' call.
                PrintDocument1.Print()
            End If
        End If

ExitHandler:
        Exit Sub

ErrorHandler:
        MsgBox(Err.Description)
        Resume ExitHandler


    End Sub
    Private Sub Exit_FileMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Exit_FileMenu.Click
        ' The End statement stops the program at once, so nothing after it runs and the error
        ' handler is not reached from it.
        On Error GoTo ErrorHandler

        End


ExitHandler:
        Exit Sub

ErrorHandler:
        MsgBox(Err.Description)
        Resume ExitHandler
    End Sub


    Private Sub frmMain_Layout(ByVal sender As Object, ByVal e As System.Windows.Forms.LayoutEventArgs) Handles Me.Layout

    End Sub


End Class
