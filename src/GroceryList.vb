' This form builds a grocery list from chosen recipes. It loads recipe and grocery-query data,
' filters the recipe grid by title prefix, and collects picked recipes in a list box. For those
' recipes it writes ingredient, quantity and unit lines into a text box, which then feeds print
' preview, printing and the email form. Printing keeps the printedLines count across PrintPage
' calls and resets it when the job ends. Each handler traps errors, shows Err.Description in a
' message box and leaves the sub.
Imports System.Drawing.Printing
Public Class GroceryList
    ''' <summary>
    ''' Caption for the form's informational message boxes.
    ''' </summary>
    Dim recipetogoMsgBox As String = "Recipe To Go Message Box"
    ' Lines of the grocery list already printed on the earlier pages of the print job under way.
    Dim printedLines As Integer
    Private Sub GroceryList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo ERR_SYS_ERRORS
        ' The grocery query fills RecipeToGoDataSet1, which cmdReturnGroceryList_Click reads
        ' later. The recipe table fills a separate dataset that backs the grid. If either fill
        ' fails, the message box shows and the form stays open with whatever has loaded.
        Me.QryGroceryListTableAdapter.Fill(RecipeToGoDataSet1.qryGroceryList)
        Me.TblRTG_RECIPE_MAINTableAdapter.Fill(RecipeToGoDataSet.tblRTG_RECIPE_MAIN)
EXIT_SUB:
        Exit Sub
ERR_SYS_ERRORS:
        MsgBox(Err.Description)
        Resume EXIT_SUB
    End Sub
    Private Sub txtSeekRecipe_TabRecipeList_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSeekRecipe_TabRecipeList.TextChanged
        On Error GoTo ERR_SYS_ERRORS
        Dim SearchString As String
        ' TrimStart removes only leading blanks, so trailing spaces stay in the pattern and an
        ' all-blank entry clears the filter.
        SearchString = CType(sender, ToolStripTextBox).Text.TrimStart
        If SearchString <> String.Empty Then
            ' Wildcards are escaped and then quotes are doubled, and the trailing % makes this a
            ' prefix match. For example, O'Bri becomes RECIPE_TITLE like 'O''Bri%'. DataSource is
            ' late-bound, so if it has no Filter member the error handler reports it.
            Me.DataGridView_RecipeList.DataSource.Filter = "RECIPE_TITLE like " + "'" + Replace(EscapeLikeWildcards(SearchString), "'", "''") + "%'"
        Else
            Me.DataGridView_RecipeList.DataSource.Filter = String.Empty
        End If
EXIT_SUB:
        Exit Sub
ERR_SYS_ERRORS:
        MsgBox(Err.Description)
        Resume EXIT_SUB
    End Sub
    ''' <summary>
    ''' Wraps each *, %, [ and ] in brackets so the character is matched literally in a LIKE
    ''' pattern. For example, 50% becomes 50[%]. An empty input gives an empty string.
    ''' </summary>
    Friend Shared Function EscapeLikeWildcards(ByVal value As String) As String
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In value
            Select Case c
                Case "*"c, "%"c, "["c, "]"c
                    sb.Append("[").Append(c).Append("]")
                Case Else
                    sb.Append(c)
            End Select
        Next
        Return sb.ToString
    End Function
    Private Sub cmdReturnGroceryList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdReturnGroceryList.Click
        On Error GoTo ERR_SYS_ERRORS
        Dim RecipeListItem As Integer
        Dim QryItem As Integer
        ' The list is cleared first, so each click rebuilds it rather than appending.
        If RtxtGroceryList.Text.Length > 0 Then
            RtxtGroceryList.Text = ""
        End If
        ' For each picked recipe in list order, every query row is scanned. The output is grouped
        ' by list order, and within a recipe it follows row order. Rows with a null INGREDIENT_1
        ' are skipped.
        For RecipeListItem = 0 To (Me.lstBoxRecipeList.Items.Count - 1)
            For QryItem = 0 To (Me.RecipeToGoDataSet1.qryGroceryList.Count - 1)
                If Not IsDBNull(Me.RecipeToGoDataSet1.qryGroceryList.Rows(QryItem).Item("INGREDIENT_1")) Then
                    If Me.lstBoxRecipeList.Items(RecipeListItem) = Me.RecipeToGoDataSet1.qryGroceryList.Rows(QryItem).Item("RECIPE_TITLE") Then
                        ' Each line reads ingredient, three spaces, quantity, three spaces, unit,
                        ' for example Flour   2   cups.
                        Me.RtxtGroceryList.Text = Me.RtxtGroceryList.Text & Me.RecipeToGoDataSet1.qryGroceryList.Rows(QryItem).Item("INGREDIENT_1") & "   " & Me.RecipeToGoDataSet1.qryGroceryList.Rows(QryItem).Item("QTY_1") & "   " & Me.RecipeToGoDataSet1.qryGroceryList.Rows(QryItem).Item("UOM1") & vbNewLine
                    End If
                End If
            Next
        Next
EXIT_SUB:
        Exit Sub
ERR_SYS_ERRORS:
        MsgBox(Err.Description)
        Resume EXIT_SUB
    End Sub
    Private Sub DataGridView_RecipeList_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView_RecipeList.CellContentClick
        On Error GoTo ERR_SYS_ERRORS
        Dim ListBoxItem As Integer
        ' Column 5 acts as the add control, and cell 1 of the clicked row supplies the title added
        ' to the list box.
        If e.ColumnIndex = 5 Then
            If Me.lstBoxRecipeList.Items.Count = 0 Then  'Makes sure that listbox is not empty before running for...next loop
                Me.lstBoxRecipeList.Items.Add(Me.DataGridView_RecipeList.Rows(e.RowIndex).Cells(1).Value)
            Else
                For ListBoxItem = 0 To (Me.lstBoxRecipeList.Items.Count - 1)
                    If Me.DataGridView_RecipeList.Rows(e.RowIndex).Cells(1).Value = Me.lstBoxRecipeList.Items(ListBoxItem) Then
                        ' A title already in the list leaves the list unchanged, so there are no
                        ' duplicates.
                        Exit Sub
                    End If
                Next
                Me.lstBoxRecipeList.Items.Add(Me.DataGridView_RecipeList.Rows(e.RowIndex).Cells(1).Value)
            End If
        End If
EXIT_SUB:
        Exit Sub
ERR_SYS_ERRORS:
        MsgBox(Err.Description)
        Resume EXIT_SUB
    End Sub
    Private Sub lstBoxRecipeList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstBoxRecipeList.DoubleClick
        On Error GoTo ERR_SYS_ERRORS
        ' A double-click removes the selected recipe from the picks. The text list is only rebuilt
        ' on the next cmdReturnGroceryList click.
        Me.lstBoxRecipeList.Items.Remove(Me.lstBoxRecipeList.SelectedItem)
EXIT_SUB:
        Exit Sub
ERR_SYS_ERRORS:
        MsgBox(Err.Description)
        Resume EXIT_SUB
    End Sub
    Private Sub cmdPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrintPreview.Click
        On Error GoTo ERR_SYS_ERRORS
        If Me.RtxtGroceryList.Text.Length = 0 Then
            MsgBox("There is no grocery list items to print preview.", MsgBoxStyle.Information, recipetogoMsgBox)
            Exit Sub
        End If
        ' The preview renders through PrintDocument1_PrintPage, the same handler used for real
        ' printing.
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintDocument1.DocumentName = "My Grocery List"
        Me.PrintPreviewDialog1.ShowDialog()
EXIT_SUB:
        Exit Sub
ERR_SYS_ERRORS:
        MsgBox(Err.Description)
        Resume EXIT_SUB
    End Sub
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        On Error GoTo ERR_SYS_ERRORS
        Dim StrFmt As StringFormat = New StringFormat
        Dim bigbFont As Font = New Font("Microsoft Sans Serif", 12, FontStyle.Bold)
        Dim bFont As Font = New Font("Microsoft Sans Serif", 11, FontStyle.Bold)
        Dim printFont As Font = New Font("Microsoft Sans Serif", 10)
        Dim sFont As Font = New Font("Microsoft Sans Serif", 8.5)
        Me.PrintDocument1.DocumentName = "My Grocery List"
        ' Coordinates are in the graphics page units, and the headings repeat on every page
        ' because they are drawn in each PrintPage call.
        e.Graphics.DrawString("RTG © ", printFont, Brushes.Black, 775, 20)
        e.Graphics.DrawString("Grocery List", bigbFont, Brushes.Black, 375, 40)
        e.Graphics.DrawString("Ingredients/Qty", bFont, Brushes.Black, 25, 90)
        ' Each page takes the lines that fit above the bottom margin, from where the last page
        ' stopped; another page is asked for while lines are left.
        Dim listLines() As String = Me.RtxtGroceryList.Lines
        ' The number of lines that fit below y=100 is floored, then capped by the lines still
        ' left. For example, with a bottom of 1000 and a line height of 16, Int(900/16) gives 56.
        ' A 130-line list then prints 56, 56 and 18 lines.
        Dim pageLines As Integer = Math.Min(CInt(Int((e.MarginBounds.Bottom - 100) / printFont.GetHeight(e.Graphics))), listLines.Length - printedLines)
        e.Graphics.DrawString(String.Join(vbCrLf, listLines, printedLines, pageLines), printFont, Brushes.Black, 25, 100, StrFmt)
        printedLines += pageLines
        ' Asking for another page makes the print system call this handler again, which resumes at
        ' printedLines.
        e.HasMorePages = printedLines < listLines.Length
EXIT_SUB:
        ' Resetting when the job ends lets the next preview or print start at the first line. This
        ' also runs after an error, when HasMorePages has not been set to True.
        If Not e.HasMorePages Then printedLines = 0
        ' Fonts and the format are created anew for each page, so they are disposed on every exit,
        ' error or not.
        If StrFmt IsNot Nothing Then StrFmt.Dispose()
        If bigbFont IsNot Nothing Then bigbFont.Dispose()
        If bFont IsNot Nothing Then bFont.Dispose()
        If printFont IsNot Nothing Then printFont.Dispose()
        If sFont IsNot Nothing Then sFont.Dispose()
        Exit Sub
ERR_SYS_ERRORS:
        MsgBox(Err.Description)
        Resume EXIT_SUB
    End Sub
    Private Sub cmdPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPrint.Click
        On Error GoTo ERR_SYS_ERRORS
        If Me.RtxtGroceryList.Text.Length = 0 Then
            MsgBox("There is no grocery list items to print.", MsgBoxStyle.Information, recipetogoMsgBox)
            Exit Sub
        End If
        Me.PrintDialog1.Document = Me.PrintDocument1
        Me.PrintDialog1.PrinterSettings = Me.PrintDocument1.PrinterSettings
        Me.PrintDialog1.AllowSomePages = True
        If (Me.PrintDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK) Then
            ' The printer and options the user chose are copied back before printing.
            Me.PrintDocument1.PrinterSettings = Me.PrintDialog1.PrinterSettings
            Me.PrintDocument1.DocumentName = "My Grocery List"
            ' Mono's print preview leaves its preview controller on the document, so the pages
            ' would go to the preview again instead of the printer.
            Me.PrintDocument1.PrintController = New StandardPrintController
            Me.PrintDocument1.Print()
        End If
EXIT_SUB:
        Exit Sub
ERR_SYS_ERRORS:
        MsgBox(Err.Description)
        Resume EXIT_SUB
    End Sub
    Private Sub cmdEmailGroceryList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdEmailGroceryList.Click
        On Error GoTo ERR_SYS_ERRORS
        If Me.RtxtGroceryList.Text.Length = 0 Then
            MsgBox("There is no grocery list items to email.", MsgBoxStyle.Information, recipetogoMsgBox)
            Exit Sub
        End If
        ' Opens the default instance of the email form, brings it forward and fills in its
        ' subject.
        My.Forms.RTG_frmEmailGroceryList.Show()
        My.Forms.RTG_frmEmailGroceryList.Focus()
        My.Forms.RTG_frmEmailGroceryList.txtSubject.Text = "Grocery List"
EXIT_SUB:
        Exit Sub
ERR_SYS_ERRORS:
        MsgBox(Err.Description)
        Resume EXIT_SUB
    End Sub
End Class
