' Handles leaving the Serves box and the first seven quantity boxes on frmMain, and records when
' the user touches any of the 22 ingredient combo boxes. Leaving Serves rescales every filled
' quantity box from the saved recipe row, using the ratio of the new serves count to the stored
' one. Each ingredient handler only sets the shared editChange flag. The quantity Leave handlers
' read that flag: when it is still False and the binding source has records, they put back the
' stored value from the first qryRecipeView row. Every handler with error trapping reports the
' error text and then exits, leaving any boxes it has not reached unchanged.
Imports System.ComponentModel
Imports System.Drawing.Color
Imports System.Windows.Forms.DialogResult

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when focus leaves the Serves box. It checks the entry, then rescales quantities from
    ''' the saved recipe, not from whatever the quantity boxes show now.
    ''' </summary>
    Private Sub txtServes_Entry_Leave(sender As Object, e As System.EventArgs) Handles txtServes_Entry.Leave
        ' Any runtime error below, such as a missing row, a failed lookup or a failed numeric
        ' conversion, jumps to the handler at the end instead of reaching the user as an unhandled
        ' exception.
        On Error GoTo Err_txtServes_Entry_Leave
        Dim mainServes As Integer
        ' Or evaluates both tests. IsNumeric already returns False for an empty string, so a blank
        ' or non-numeric entry shows the warning, returns focus to the box and changes no
        ' quantity.
        If Not IsNumeric(txtServes_Entry.Text) Or txtServes_Entry.Text = "" Then
            MsgBox("Please enter a numeric value in ""Serves"" box.", vbExclamation, recipetogoMsgBox)
            txtServes_Entry.Focus()
        Else
            If newRecSave = False Then ' only calculate if record is completed, not while in process of adding data
                ' The key comes from the first row of qryRecipeView, so that view must hold at
                ' least one row. If FindByRECIPE_ID finds no matching row it returns Nothing, the
                ' first member access inside the With block throws, and the handler shows the
                ' message.
                With RecipeToGoDataSet.tblRTG_RECIPE_MAIN.FindByRECIPE_ID(CInt(RecipeToGoDataSet.qryRecipeView.Rows(0).Item("RECIPE_ID")))
                    ' The stored serves count is the denominator for every ratio below. If it is
                    ' zero, the division is done in Double, so it produces infinity or NaN rather
                    ' than raising an error.
                    mainServes = .SERVES
                    ' All 22 stored quantities are read before any box is written. A failure while
                    ' reading any of them therefore reaches the handler before a single box has
                    ' changed.
                    Dim mainQty1 As String = .QTY_1
                    Dim mainQty2 As String = .QTY_2
                    Dim mainQty3 As String = .QTY_3
                    Dim mainQty4 As String = .QTY_4
                    Dim mainQty5 As String = .QTY_5
                    Dim mainQty6 As String = .QTY_6
                    Dim mainQty7 As String = .QTY_7
                    Dim mainQty8 As String = .QTY_8
                    Dim mainQty9 As String = .QTY_9
                    Dim mainQty10 As String = .QTY_10
                    Dim mainQty11 As String = .QTY_11
                    Dim mainQty12 As String = .QTY_12
                    Dim mainQty13 As String = .QTY_13
                    Dim mainQty14 As String = .QTY_14
                    Dim mainQty15 As String = .QTY_15
                    Dim mainQty16 As String = .QTY_16
                    Dim mainQty17 As String = .QTY_17
                    Dim mainQty18 As String = .QTY_18
                    Dim mainQty19 As String = .QTY_19
                    Dim mainQty20 As String = .QTY_20
                    Dim mainQty21 As String = .QTY_21
                    Dim mainQty22 As String = .QTY_22

                    ' Only boxes that already hold text are rescaled, and each result is rounded
                    ' to three decimals. For example, with QTY_1 = "2", SERVES = 4 and an entry of
                    ' 6, the box becomes 2 / 4 * 6 = 3. Because the stored values are always the
                    ' base, changing 4 to 6 and then 6 to 8 gives 2 / 4 * 8 = 4, not a compounded
                    ' value.
                    If cboQty1.Text <> String.Empty Then cboQty1.Text = Math.Round((CDbl(mainQty1) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty2.Text <> String.Empty Then cboQty2.Text = Math.Round((CDbl(mainQty2) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty3.Text <> String.Empty Then cboQty3.Text = Math.Round((CDbl(mainQty3) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty4.Text <> String.Empty Then cboQty4.Text = Math.Round((CDbl(mainQty4) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty5.Text <> String.Empty Then cboQty5.Text = Math.Round((CDbl(mainQty5) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty6.Text <> String.Empty Then cboQty6.Text = Math.Round((CDbl(mainQty6) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty7.Text <> String.Empty Then cboQty7.Text = Math.Round((CDbl(mainQty7) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty8.Text <> String.Empty Then cboQty8.Text = Math.Round((CDbl(mainQty8) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty9.Text <> String.Empty Then cboQty9.Text = Math.Round((CDbl(mainQty9) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty10.Text <> String.Empty Then cboQty10.Text = Math.Round((CDbl(mainQty10) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    ' A stored quantity that CDbl cannot convert stops the run at that box. Boxes
                    ' above it keep their new scaled values, and boxes below it keep their old
                    ' text.
                    If cboQty11.Text <> String.Empty Then cboQty11.Text = Math.Round((CDbl(mainQty11) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty12.Text <> String.Empty Then cboQty12.Text = Math.Round((CDbl(mainQty12) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty13.Text <> String.Empty Then cboQty13.Text = Math.Round((CDbl(mainQty13) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty14.Text <> String.Empty Then cboQty14.Text = Math.Round((CDbl(mainQty14) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty15.Text <> String.Empty Then cboQty15.Text = Math.Round((CDbl(mainQty15) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty16.Text <> String.Empty Then cboQty16.Text = Math.Round((CDbl(mainQty16) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty17.Text <> String.Empty Then cboQty17.Text = Math.Round((CDbl(mainQty17) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty18.Text <> String.Empty Then cboQty18.Text = Math.Round((CDbl(mainQty18) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty19.Text <> String.Empty Then cboQty19.Text = Math.Round((CDbl(mainQty19) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty20.Text <> String.Empty Then cboQty20.Text = Math.Round((CDbl(mainQty20) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    If cboQty21.Text <> String.Empty Then cboQty21.Text = Math.Round((CDbl(mainQty21) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                    ' The last box uses the same formula. For example, a stored QTY_22 of "1" with
                    ' SERVES = 3 and an entry of 2 gives Math.Round(0.6666…, 3) = 0.667.
                    If cboQty22.Text <> String.Empty Then cboQty22.Text = Math.Round((CDbl(mainQty22) / mainServes) * CDbl(txtServes_Entry.Text), 3)
                End With
            End If
        End If
' The normal path and the error path both leave through this label, so the sub always ends in one
' place.
Exit_txtServes_Entry_Leave:
        Exit Sub
' The handler shows only the error description, with no title or style, and does not put focus
' back in the Serves box.
Err_txtServes_Entry_Leave:
        MsgBox(Err.Description)
        ' Resume clears the pending error before jumping to the exit label. Without it, the error
        ' state would carry on past the handler.
        Resume Exit_txtServes_Entry_Leave
    End Sub
    ''' <summary>
    ''' Typing a character in an ingredient box marks the recipe as edited. The quantity Leave
    ''' handlers check that mark before deciding whether to put stored values back.
    ''' </summary>
    Private Sub cboIngredient1_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient1.KeyPress
        editChange = True
    End Sub
    ''' <summary>
    ''' Same as the first ingredient box. All 22 ingredient boxes share the one editChange flag, so
    ''' an edit in any of them keeps typed values in every quantity box.
    ''' </summary>
    Private Sub cboIngredient2_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient2.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient3_KeyPress1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient3.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient4_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient4.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient5_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient5.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient6_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient6.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient7_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient7.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient8_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient8.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient9_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient9.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient10_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient10.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient11_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient11.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient12_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient12.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient13_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient13.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient14_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient14.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient15_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient15.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient16_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient16.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient17_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient17.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient18_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient18.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient19_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient19.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient20_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient20.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient21_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient21.KeyPress
        editChange = True
    End Sub
    Private Sub cboIngredient22_KeyPress_1(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles cboIngredient22.KeyPress
        editChange = True
    End Sub
    ''' <summary>
    ''' PreviewKeyDown also fires for keys that produce no KeyPress, such as Delete, the arrow keys
    ''' and Tab. So merely tabbing through an ingredient box sets editChange as well.
    ''' </summary>
    Private Sub cboIngredient1_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient1.PreviewKeyDown
        editChange = True
    End Sub
    ''' <summary>
    ''' Same as the first box. Having both this and the KeyPress handler means character keys set
    ''' the flag twice, which does no harm because the value is only ever set to True here.
    ''' </summary>
    Private Sub cboIngredient2_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient2.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient3_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient3.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient4_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient4.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient5_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient5.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient6_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient6.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient7_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient7.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient8_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient8.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient9_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient9.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient10_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient10.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient11_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient11.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient12_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient12.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient13_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient13.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient14_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient14.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient15_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient15.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient16_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient16.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient17_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient17.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient18_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient18.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient19_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient19.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient20_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient20.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient21_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient21.PreviewKeyDown
        editChange = True
    End Sub
    Private Sub cboIngredient22_PreviewKeyDown_1(sender As Object, e As System.Windows.Forms.PreviewKeyDownEventArgs) Handles cboIngredient22.PreviewKeyDown
        editChange = True
    End Sub
    ''' <summary>
    ''' SelectionChangeCommitted is raised only when the user picks an item from the list, not when
    ''' code sets the selection. So loading a recipe into these boxes in code does not set the flag.
    ''' </summary>
    Private Sub cboIngredient1_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient1.SelectionChangeCommitted
        editChange = True
    End Sub
    ''' <summary>
    ''' Same as the first box. Choosing an item with the mouse is the case that the key handlers
    ''' would miss.
    ''' </summary>
    Private Sub cboIngredient2_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient2.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient3_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient3.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient4_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient4.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient5_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient5.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient6_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient6.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient7_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient7.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient8_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient8.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient9_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient9.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient10_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient10.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient11_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient11.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient12_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient12.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient13_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient13.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient14_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient14.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient15_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient15.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient16_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient16.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient17_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient17.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient18_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient18.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient19_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient19.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient20_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient20.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient21_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient21.SelectionChangeCommitted
        editChange = True
    End Sub
    Private Sub cboIngredient22_SelectionChangeCommitted(sender As Object, e As System.EventArgs) Handles cboIngredient22.SelectionChangeCommitted
        editChange = True
    End Sub
    ''' <summary>
    ''' Runs when focus leaves the first quantity box. It converts the text, checks that it is
    ''' numeric, and then either keeps it or puts back the stored value, depending on editChange.
    ''' </summary>
    Private Sub cboQty1_Leave(sender As Object, e As System.EventArgs) Handles cboQty1.Leave
        ' A failure in the converter or in the row lookup below goes to Err_Leave, which shows the
        ' message and exits.
        On Error GoTo Err_Leave
        Dim measureConv As New MeasurementConv_FractionToDecimal ' converts fractions to decimals
        ' A fresh converter is made on each Leave, so no state carries over from one box to the
        ' next.
        measureConv.strQty = cboQty1.Text.ToString
        ' The converter's result replaces the box text before validation, so the user sees the
        ' converted form even when it is then rejected.
        cboQty1.Text = measureConv.qtyMeasurement()
        measureConv = Nothing
        ' In Visual Basic, comparing a string with Nothing treats Nothing as an empty string. An
        ' empty box therefore skips the warning and goes to the Else branch.
        If cboQty1.Text <> Nothing And Not IsNumeric(cboQty1.Text) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            ' Focus returns to the same box, so the user cannot leave it quietly with a
            ' non-numeric value. The Leave event fires again on the next exit.
            cboQty1.Focus()
        Else
            ' Unless an ingredient edit has set editChange, the typed or converted value is thrown
            ' away. That includes a value scaled by txtServes_Entry_Leave and an emptied box, both
            ' of which revert to the stored quantity. And evaluates both conditions.
            If editChange = False And TblRecipesBindingSource.Count > 0 Then
                ' The stored value comes from the first row of qryRecipeView; DBNull gives an empty
                ' box.
                cboQty1.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_1").ToString()
            End If
        End If
' Reached after a valid or restored value, after a warning, or through Resume from the handler.
Exit_Leave:
        Exit Sub
Err_Leave:
        ' The handler shows only the error description and then exits, so the box keeps whatever
        ' text it had when the failure happened.
        MsgBox(Err.Description)
        Resume Exit_Leave
    End Sub
    ''' <summary>
    ''' Same flow as cboQty1_Leave, applied to the second quantity box and the QTY_2 column.
    ''' </summary>
    Private Sub cboQty2_Leave(sender As Object, e As System.EventArgs) Handles cboQty2.Leave
        On Error GoTo Err_Leave
        Dim measureConv As New MeasurementConv_FractionToDecimal
        ' The converter gets the raw box text, whether the user typed it or selected it in the
        ' combo box.
        measureConv.strQty = cboQty2.Text.ToString
        cboQty2.Text = measureConv.qtyMeasurement()
        measureConv = Nothing
        ' An empty box is accepted here and may then be refilled with the stored QTY_2 value.
        If cboQty2.Text <> Nothing And Not IsNumeric(cboQty2.Text) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty2.Focus()
        Else
            If editChange = False And TblRecipesBindingSource.Count > 0 Then
                ' For example, if QTY_2 is stored as "0.5" and the user types another amount while
                ' editChange is False, leaving the box shows 0.5 again. A DBNull value gives an
                ' empty box.
                cboQty2.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_2").ToString()
            End If
        End If
Exit_Leave:
        Exit Sub
' Same error path as the first box: message, then exit with no change to focus.
Err_Leave:
        MsgBox(Err.Description)
        Resume Exit_Leave
    End Sub
    ''' <summary>
    ''' Same flow as cboQty1_Leave, applied to the third quantity box and the QTY_3 column.
    ''' </summary>
    Private Sub cboQty3_Leave(sender As Object, e As System.EventArgs) Handles cboQty3.Leave
        On Error GoTo Err_Leave
        Dim measureConv As New MeasurementConv_FractionToDecimal
        measureConv.strQty = cboQty3.Text.ToString
        cboQty3.Text = measureConv.qtyMeasurement()
        measureConv = Nothing
        ' Only text that is non-empty and still non-numeric after conversion triggers the warning.
        If cboQty3.Text <> Nothing And Not IsNumeric(cboQty3.Text) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty3.Focus()
        Else
            If editChange = False And TblRecipesBindingSource.Count > 0 Then
                ' Puts back the first-row QTY_3 value when no ingredient edit is flagged and the
                ' binding source has records.
                cboQty3.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_3").ToString()
            End If
        End If
Exit_Leave:
        Exit Sub
Err_Leave:
        MsgBox(Err.Description)
        Resume Exit_Leave
    End Sub
    ''' <summary>
    ''' Same flow as cboQty1_Leave, applied to the fourth quantity box and the QTY_4 column.
    ''' </summary>
    Private Sub cboQty4_Leave(sender As Object, e As System.EventArgs) Handles cboQty4.Leave
        On Error GoTo Err_Leave
        Dim measureConv As New MeasurementConv_FractionToDecimal
        measureConv.strQty = cboQty4.Text.ToString
        cboQty4.Text = measureConv.qtyMeasurement()
        measureConv = Nothing
        ' Rejected text stays in the box, in its converted form, while focus returns for
        ' correction.
        If cboQty4.Text <> Nothing And Not IsNumeric(cboQty4.Text) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty4.Focus()
        Else
            If editChange = False And TblRecipesBindingSource.Count > 0 Then
                ' Puts back the stored QTY_4 value. The row read here comes from qryRecipeView,
                ' not from tblRTG_RECIPE_MAIN, which the Serves handler uses.
                cboQty4.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_4").ToString()
            End If
        End If
Exit_Leave:
        Exit Sub
Err_Leave:
        MsgBox(Err.Description)
        Resume Exit_Leave
    End Sub
    ''' <summary>
    ''' Same flow as cboQty1_Leave, applied to the fifth quantity box and the QTY_5 column.
    ''' </summary>
    Private Sub cboQty5_Leave(sender As Object, e As System.EventArgs) Handles cboQty5.Leave
        On Error GoTo Err_Leave
        Dim measureConv As New MeasurementConv_FractionToDecimal
        measureConv.strQty = cboQty5.Text.ToString
        cboQty5.Text = measureConv.qtyMeasurement()
        measureConv = Nothing
        ' Empty text passes this test and is handled by the Else branch.
        If cboQty5.Text <> Nothing And Not IsNumeric(cboQty5.Text) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty5.Focus()
        Else
            If editChange = False And TblRecipesBindingSource.Count > 0 Then
                ' Puts back the stored QTY_5 value unless editChange is True or the binding source
                ' is empty.
                cboQty5.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_5").ToString()
            End If
        End If
Exit_Leave:
        Exit Sub
Err_Leave:
        MsgBox(Err.Description)
        Resume Exit_Leave
    End Sub
    ''' <summary>
    ''' Same flow as cboQty1_Leave, applied to the sixth quantity box and the QTY_6 column.
    ''' </summary>
    Private Sub cboQty6_Leave(sender As Object, e As System.EventArgs) Handles cboQty6.Leave
        On Error GoTo Err_Leave
        Dim measureConv As New MeasurementConv_FractionToDecimal
        measureConv.strQty = cboQty6.Text.ToString
        cboQty6.Text = measureConv.qtyMeasurement()
        measureConv = Nothing
        ' Validation runs on the converter's output, not on the user's original text.
        If cboQty6.Text <> Nothing And Not IsNumeric(cboQty6.Text) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty6.Focus()
        Else
            If editChange = False And TblRecipesBindingSource.Count > 0 Then
                ' Puts back the stored QTY_6 value under the same conditions as the other boxes.
                cboQty6.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_6").ToString()
            End If
        End If
Exit_Leave:
        Exit Sub
Err_Leave:
        MsgBox(Err.Description)
        Resume Exit_Leave
    End Sub
    ''' <summary>
    ''' Same flow as cboQty1_Leave, applied to the seventh quantity box and the QTY_7 column.
    ''' </summary>
    Private Sub cboQty7_Leave(sender As Object, e As System.EventArgs) Handles cboQty7.Leave
        On Error GoTo Err_Leave
        Dim measureConv As New MeasurementConv_FractionToDecimal
        measureConv.strQty = cboQty7.Text.ToString
        cboQty7.Text = measureConv.qtyMeasurement()
        measureConv = Nothing
        ' Same test as the other boxes: non-empty and non-numeric after conversion means a warning
        ' and focus back.
        If cboQty7.Text <> Nothing And Not IsNumeric(cboQty7.Text) Then
            MsgBox("Please enter a numeric value or select/enter proper format of" & vbNewLine & "fraction quantity in ""Qty"" box.", MsgBoxStyle.Information, recipetogoMsgBox)
            cboQty7.Focus()
        Else
            If editChange = False And TblRecipesBindingSource.Count > 0 Then
                ' Puts back the stored QTY_7 value. A later Serves Leave can rescale it again,
                ' because that handler reads from the saved row.
                cboQty7.Text = RecipeToGoDataSet.qryRecipeView.Rows(0).Item("QTY_7").ToString()
            End If
        End If
Exit_Leave:
        Exit Sub
Err_Leave:
        ' Same error path as the other quantity boxes: the description is shown and the sub exits.
        MsgBox(Err.Description)
        Resume Exit_Leave
    End Sub
End Class
