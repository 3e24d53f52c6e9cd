' Leave handlers for quantity combo boxes 8 through 22 each pass the box's text to a new
' MeasurementConv_FractionToDecimal through strQty and write the result of qtyMeasurement back
' into the box. Then they either warn and return focus when that result is not numeric, or reload
' the stored value for that slot from the first row of qryRecipeView. The reload happens only when
' editChange is False and TblRecipesBindingSource has records. All handlers share those form
' members, so the conversion always runs before the check, and a reload replaces whatever the user
' typed. The FormClosed handler trims one line from latestRecipes.txt once it holds more than five
' lines. In every handler, any runtime error is shown in a message box and the handler then ends.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when focus leaves cboQty8, and it is the model for every quantity handler below. The
    ''' flow is convert, write back, validate, and then, outside edit mode, restore the saved QTY_8
    ''' value.
    ''' </summary>
    Private Sub cboQty8_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty8.Leave

        ' Unstructured handling sends any error, including one from the converter or from indexing
        ' an empty qryRecipeView, to the label that reports it and exits.
        On Error GoTo Err_cboQty8_Leave

        Dim fractionConv As New MeasurementConv_FractionToDecimal

        ' The converter must receive the raw text before anything is checked, because validation
        ' looks only at the converted text written back on the next line.
        fractionConv.strQty = cboQty8.Text.ToString()
        cboQty8.Text = fractionConv.qtyMeasurement()

        fractionConv = Nothing  'Clear variable from memory

        ' With strings, "<> Nothing" is True for any non-empty text, so an empty box never
        ' triggers the warning. "And" evaluates both sides, unlike AndAlso. For example, if the
        ' converted text is "abc", both sides are True and the warning shows. If it is "0.5",
        ' IsNumeric is True and control falls to the ElseIf.
        If (cboQty8.Text <> Nothing) And (IsNumeric(cboQty8.Text) = False) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" + vbCrLf + "fraction quantity in ""Qty"" box.", vbInformation, recipetogoMsgBox)
            ' Focus goes back to the box so the user can correct it. Leaving again raises this
            ' handler again and repeats the conversion.
            cboQty8.Focus()
        ElseIf (editChange = False) And (TblRecipesBindingSource.Count > 0) Then
            ' The value is always read from row 0 of qryRecipeView, not from the binding source's
            ' current position. A DBNull field turns into an empty string through ToString.
            cboQty8.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_8").ToString()
        End If

' The normal path and the error path both leave through this label.
Exit_cboQty8_Leave:
        Exit Sub

Err_cboQty8_Leave:
        MsgBox(Err.Description)
        ' Resume clears the error state before jumping to the exit label, so the handler ends
        ' without rethrowing.
        Resume Exit_cboQty8_Leave

    End Sub

    ''' <summary>
    ''' Same convert, validate and restore steps as cboQty8_Leave, applied to cboQty9 and column
    ''' QTY_9.
    ''' </summary>
    Private Sub cboQty9_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty9.Leave

        On Error GoTo Err_cboQty9_Leave

        Dim fractionConv As New MeasurementConv_FractionToDecimal

        fractionConv.strQty = cboQty9.Text.ToString()
        cboQty9.Text = fractionConv.qtyMeasurement()

        fractionConv = Nothing  'Clear variable from memory

        ' Empty text skips the warning here too. It can still be overwritten by the stored QTY_9
        ' value in the ElseIf.
        If (cboQty9.Text <> Nothing) And (IsNumeric(cboQty9.Text) = False) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" + vbCrLf + "fraction quantity in ""Qty"" box.", vbInformation, recipetogoMsgBox)
            cboQty9.Focus()
        ElseIf (editChange = False) And (TblRecipesBindingSource.Count > 0) Then
            cboQty9.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_9").ToString()
        End If

Exit_cboQty9_Leave:
        Exit Sub

Err_cboQty9_Leave:
        MsgBox(Err.Description)
        Resume Exit_cboQty9_Leave

    End Sub

    ''' <summary>
    ''' Same sequence for cboQty10 and column QTY_10. The column name must match the box number, or
    ''' another slot's quantity is loaded.
    ''' </summary>
    Private Sub cboQty10_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty10.Leave

        On Error GoTo Err_cboQty10_Leave

        Dim fractionConv As New MeasurementConv_FractionToDecimal

        fractionConv.strQty = cboQty10.Text.ToString()
        cboQty10.Text = fractionConv.qtyMeasurement()

        fractionConv = Nothing  'Clear variable from memory

        If (cboQty10.Text <> Nothing) And (IsNumeric(cboQty10.Text) = False) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" + vbCrLf + "fraction quantity in ""Qty"" box.", vbInformation, recipetogoMsgBox)
            cboQty10.Focus()
        ElseIf (editChange = False) And (TblRecipesBindingSource.Count > 0) Then
            ' The reload reads row 0, so indexing an empty qryRecipeView raises an error that the
            ' handler reports. The Count check only guards the binding source.
            cboQty10.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_10").ToString()
        End If

Exit_cboQty10_Leave:
        Exit Sub

Err_cboQty10_Leave:
        MsgBox(Err.Description)
        Resume Exit_cboQty10_Leave

    End Sub

    ''' <summary>
    ''' Same sequence for cboQty11 and column QTY_11.
    ''' </summary>
    Private Sub cboQty11_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty11.Leave

        On Error GoTo Err_cboQty11_Leave

        Dim fractionConv As New MeasurementConv_FractionToDecimal

        fractionConv.strQty = cboQty11.Text.ToString()
        cboQty11.Text = fractionConv.qtyMeasurement()

        fractionConv = Nothing  'Clear variable from memory

        If (cboQty11.Text <> Nothing) And (IsNumeric(cboQty11.Text) = False) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" + vbCrLf + "fraction quantity in ""Qty"" box.", vbInformation, recipetogoMsgBox)
            cboQty11.Focus()
        ElseIf (editChange = False) And (TblRecipesBindingSource.Count > 0) Then
            cboQty11.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_11").ToString()
        End If

Exit_cboQty11_Leave:
        Exit Sub

Err_cboQty11_Leave:
        MsgBox(Err.Description)
        Resume Exit_cboQty11_Leave

    End Sub

    ''' <summary>
    ''' Same sequence for cboQty12 and column QTY_12.
    ''' </summary>
    Private Sub cboQty12_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty12.Leave

        On Error GoTo Err_cboQty12_Leave

        Dim fractionConv As New MeasurementConv_FractionToDecimal

        fractionConv.strQty = cboQty12.Text.ToString()
        cboQty12.Text = fractionConv.qtyMeasurement()

        fractionConv = Nothing  'Clear variable from memory

        ' Because the check runs on the converted text, input the converter turns into a number
        ' passes even if the raw text was not numeric.
        If (cboQty12.Text <> Nothing) And (IsNumeric(cboQty12.Text) = False) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" + vbCrLf + "fraction quantity in ""Qty"" box.", vbInformation, recipetogoMsgBox)
            cboQty12.Focus()
        ElseIf (editChange = False) And (TblRecipesBindingSource.Count > 0) Then
            cboQty12.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_12").ToString()
        End If

Exit_cboQty12_Leave:
        Exit Sub

Err_cboQty12_Leave:
        MsgBox(Err.Description)
        Resume Exit_cboQty12_Leave

    End Sub

    ''' <summary>
    ''' Same sequence for cboQty13 and column QTY_13.
    ''' </summary>
    Private Sub cboQty13_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty13.Leave

        On Error GoTo Err_cboQty13_Leave

        Dim fractionConv As New MeasurementConv_FractionToDecimal

        fractionConv.strQty = cboQty13.Text.ToString()
        cboQty13.Text = fractionConv.qtyMeasurement()

        fractionConv = Nothing  'Clear variable from memory

        If (cboQty13.Text <> Nothing) And (IsNumeric(cboQty13.Text) = False) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" + vbCrLf + "fraction quantity in ""Qty"" box.", vbInformation, recipetogoMsgBox)
            cboQty13.Focus()
        ElseIf (editChange = False) And (TblRecipesBindingSource.Count > 0) Then
            cboQty13.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_13").ToString()
        End If

Exit_cboQty13_Leave:
        Exit Sub

Err_cboQty13_Leave:
        MsgBox(Err.Description)
        Resume Exit_cboQty13_Leave

    End Sub

    ''' <summary>
    ''' Same sequence for cboQty14 and column QTY_14.
    ''' </summary>
    Private Sub cboQty14_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty14.Leave

        On Error GoTo Err_cboQty14_Leave

        Dim fractionConv As New MeasurementConv_FractionToDecimal

        fractionConv.strQty = cboQty14.Text.ToString()
        cboQty14.Text = fractionConv.qtyMeasurement()

        fractionConv = Nothing  'Clear variable from memory

        If (cboQty14.Text <> Nothing) And (IsNumeric(cboQty14.Text) = False) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" + vbCrLf + "fraction quantity in ""Qty"" box.", vbInformation, recipetogoMsgBox)
            cboQty14.Focus()
        ElseIf (editChange = False) And (TblRecipesBindingSource.Count > 0) Then
            cboQty14.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_14").ToString()
        End If

Exit_cboQty14_Leave:
        Exit Sub

Err_cboQty14_Leave:
        MsgBox(Err.Description)
        Resume Exit_cboQty14_Leave

    End Sub

    ''' <summary>
    ''' Same sequence for cboQty15 and column QTY_15.
    ''' </summary>
    Private Sub cboQty15_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty15.Leave

        On Error GoTo Err_cboQty15_Leave

        Dim fractionConv As New MeasurementConv_FractionToDecimal

        fractionConv.strQty = cboQty15.Text.ToString()
        cboQty15.Text = fractionConv.qtyMeasurement()

        fractionConv = Nothing  'Clear variable from memory

        If (cboQty15.Text <> Nothing) And (IsNumeric(cboQty15.Text) = False) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" + vbCrLf + "fraction quantity in ""Qty"" box.", vbInformation, recipetogoMsgBox)
            cboQty15.Focus()
        ElseIf (editChange = False) And (TblRecipesBindingSource.Count > 0) Then
            cboQty15.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_15").ToString()
        End If

Exit_cboQty15_Leave:
        Exit Sub

Err_cboQty15_Leave:
        MsgBox(Err.Description)
        Resume Exit_cboQty15_Leave

    End Sub

    ''' <summary>
    ''' Same sequence for cboQty16 and column QTY_16.
    ''' </summary>
    Private Sub cboQty16_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty16.Leave

        On Error GoTo Err_cboQty16_Leave

        Dim fractionConv As New MeasurementConv_FractionToDecimal

        fractionConv.strQty = cboQty16.Text.ToString()
        cboQty16.Text = fractionConv.qtyMeasurement()

        fractionConv = Nothing  'Clear variable from memory

        If (cboQty16.Text <> Nothing) And (IsNumeric(cboQty16.Text) = False) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" + vbCrLf + "fraction quantity in ""Qty"" box.", vbInformation, recipetogoMsgBox)
            cboQty16.Focus()
        ElseIf (editChange = False) And (TblRecipesBindingSource.Count > 0) Then
            cboQty16.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_16").ToString()
        End If

Exit_cboQty16_Leave:
        Exit Sub

Err_cboQty16_Leave:
        MsgBox(Err.Description)
        Resume Exit_cboQty16_Leave

    End Sub

    ''' <summary>
    ''' Same sequence for cboQty17 and column QTY_17.
    ''' </summary>
    Private Sub cboQty17_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty17.Leave

        On Error GoTo Err_cboQty17_Leave

        Dim fractionConv As New MeasurementConv_FractionToDecimal

        fractionConv.strQty = cboQty17.Text.ToString()
        cboQty17.Text = fractionConv.qtyMeasurement()

        fractionConv = Nothing  'Clear variable from memory

        If (cboQty17.Text <> Nothing) And (IsNumeric(cboQty17.Text) = False) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" + vbCrLf + "fraction quantity in ""Qty"" box.", vbInformation, recipetogoMsgBox)
            cboQty17.Focus()
        ElseIf (editChange = False) And (TblRecipesBindingSource.Count > 0) Then
            cboQty17.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_17").ToString()
        End If

Exit_cboQty17_Leave:
        Exit Sub

Err_cboQty17_Leave:
        MsgBox(Err.Description)
        Resume Exit_cboQty17_Leave

    End Sub

    ''' <summary>
    ''' Same sequence for cboQty18 and column QTY_18.
    ''' </summary>
    Private Sub cboQty18_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty18.Leave

        On Error GoTo Err_cboQty18_Leave

        Dim fractionConv As New MeasurementConv_FractionToDecimal

        fractionConv.strQty = cboQty18.Text.ToString()
        cboQty18.Text = fractionConv.qtyMeasurement()

        fractionConv = Nothing  'Clear variable from memory

        If (cboQty18.Text <> Nothing) And (IsNumeric(cboQty18.Text) = False) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" + vbCrLf + "fraction quantity in ""Qty"" box.", vbInformation, recipetogoMsgBox)
            cboQty18.Focus()
        ElseIf (editChange = False) And (TblRecipesBindingSource.Count > 0) Then
            cboQty18.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_18").ToString()
        End If

Exit_cboQty18_Leave:
        Exit Sub

Err_cboQty18_Leave:
        MsgBox(Err.Description)
        Resume Exit_cboQty18_Leave

    End Sub

    ''' <summary>
    ''' Same sequence for cboQty19 and column QTY_19.
    ''' </summary>
    Private Sub cboQty19_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty19.Leave

        On Error GoTo Err_cboQty19_Leave

        Dim fractionConv As New MeasurementConv_FractionToDecimal

        fractionConv.strQty = cboQty19.Text.ToString()
        cboQty19.Text = fractionConv.qtyMeasurement()

        fractionConv = Nothing  'Clear variable from memory

        If (cboQty19.Text <> Nothing) And (IsNumeric(cboQty19.Text) = False) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" + vbCrLf + "fraction quantity in ""Qty"" box.", vbInformation, recipetogoMsgBox)
            cboQty19.Focus()
        ElseIf (editChange = False) And (TblRecipesBindingSource.Count > 0) Then
            cboQty19.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_19").ToString()
        End If

Exit_cboQty19_Leave:
        Exit Sub

Err_cboQty19_Leave:
        MsgBox(Err.Description)
        Resume Exit_cboQty19_Leave

    End Sub

    ''' <summary>
    ''' Same sequence for cboQty20 and column QTY_20.
    ''' </summary>
    Private Sub cboQty20_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty20.Leave

        On Error GoTo Err_cboQty20_Leave

        Dim fractionConv As New MeasurementConv_FractionToDecimal

        fractionConv.strQty = cboQty20.Text.ToString()
        cboQty20.Text = fractionConv.qtyMeasurement()

        fractionConv = Nothing  'Clear variable from memory

        If (cboQty20.Text <> Nothing) And (IsNumeric(cboQty20.Text) = False) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" + vbCrLf + "fraction quantity in ""Qty"" box.", vbInformation, recipetogoMsgBox)
            cboQty20.Focus()
        ElseIf (editChange = False) And (TblRecipesBindingSource.Count > 0) Then
            cboQty20.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_20").ToString()
        End If

Exit_cboQty20_Leave:
        Exit Sub

Err_cboQty20_Leave:
        MsgBox(Err.Description)
        Resume Exit_cboQty20_Leave

    End Sub

    ''' <summary>
    ''' Same sequence for cboQty21 and column QTY_21.
    ''' </summary>
    Private Sub cboQty21_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty21.Leave

        On Error GoTo Err_cboQty21_Leave

        Dim fractionConv As New MeasurementConv_FractionToDecimal

        fractionConv.strQty = cboQty21.Text.ToString()
        cboQty21.Text = fractionConv.qtyMeasurement()

        fractionConv = Nothing  'Clear variable from memory

        If (cboQty21.Text <> Nothing) And (IsNumeric(cboQty21.Text) = False) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" + vbCrLf + "fraction quantity in ""Qty"" box.", vbInformation, recipetogoMsgBox)
            cboQty21.Focus()
        ElseIf (editChange = False) And (TblRecipesBindingSource.Count > 0) Then
            cboQty21.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_21").ToString()
        End If

Exit_cboQty21_Leave:
        Exit Sub

Err_cboQty21_Leave:
        MsgBox(Err.Description)
        Resume Exit_cboQty21_Leave

    End Sub

    ''' <summary>
    ''' Same sequence for cboQty22 and column QTY_22, the last quantity box handled in this file.
    ''' </summary>
    Private Sub cboQty22_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboQty22.Leave

        On Error GoTo Err_cboQty22_Leave

        Dim fractionConv As New MeasurementConv_FractionToDecimal

        fractionConv.strQty = cboQty22.Text.ToString()
        cboQty22.Text = fractionConv.qtyMeasurement()

        fractionConv = Nothing  'Clear variable from memory

        If (cboQty22.Text <> Nothing) And (IsNumeric(cboQty22.Text) = False) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" + vbCrLf + "fraction quantity in ""Qty"" box.", vbInformation, recipetogoMsgBox)
            cboQty22.Focus()
        ElseIf (editChange = False) And (TblRecipesBindingSource.Count > 0) Then
            ' In edit mode (editChange True), valid or empty text is left as typed, and nothing is
            ' reloaded from the dataset.
            cboQty22.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_22").ToString()
        End If

Exit_cboQty22_Leave:
        Exit Sub

Err_cboQty22_Leave:
        MsgBox(Err.Description)
        Resume Exit_cboQty22_Leave

    End Sub

    ''' <summary>
    ''' Runs after the form has closed and shortens the recent-recipes list kept in a text file by
    ''' removing its final line.
    ''' </summary>
    Private Sub frmMain_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed

        On Error GoTo Err_frmMain_FormClosed

        ' The relative name is resolved against the process's current working directory, not
        ' necessarily the application folder.
        Dim filename As String = "latestRecipes.txt"
        Dim textArry As String()
        ' ReadAllLines throws if the file is missing or unreadable. The error path then shows the
        ' message, and the file is left unchanged.
        textArry = System.IO.File.ReadAllLines(filename)
        Dim size As Integer = textArry.Length

        ' Files of five or fewer lines are left alone. Only one line is dropped per close, so a
        ' file of 9 lines becomes 8, not 5.
        If size > 5 Then
            'Remove the last element of array, basically reconstructing the array
            ReDim Preserve textArry(size - 2)
            'Write to the latest recipes text file and update
            System.IO.File.WriteAllLines(filename, textArry)
        End If

Exit_frmMain_FormClosed:
        Exit Sub

' Errors from reading or writing the file are reported after the form has already closed, and
' nothing is retried.
Err_frmMain_FormClosed:
        MsgBox(Err.Description)
        Resume Exit_frmMain_FormClosed

    End Sub

End Class
