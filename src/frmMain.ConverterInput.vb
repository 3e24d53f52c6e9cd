' Converts a number typed into txtInput into txtOutput by multiplying it by a fixed factor picked
' from the selected indices of lstInput and lstOutput. The TextChanged handler first blanks the
' output for text that is not numeric, then parses the text to a Single. It then walks a chain of
' 196 If/ElseIf tests, one for each pairing of indices 0 through 13 in the two lists, and writes
' the product as text. The factors form a 14 by 14 table: the row is the lstInput index and the
' column is the lstOutput index. Pairs with the same index multiply by 1, and swapped pairs hold
' roughly reciprocal values. No state is kept between calls beyond what the controls themselves
' hold, and run-time errors are reported in a message box instead of escaping the event.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to txtInput's text, so each keystroke recomputes txtOutput from
    ''' scratch, reading both list selections as they stand at that moment.
    ''' </summary>
    Private Sub txtInput_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtInput.TextChanged
        ' Any run-time error raised below, such as an overflow from CSng, jumps to Err_Handler,
        ' which reports it and leaves through Exit_Procedure instead of letting the exception
        ' escape the event handler.
        On Error GoTo Err_Handler
        ' The parsed input is held as a Single, so it keeps only about seven significant digits.
        ' Typing 123456789, for example, becomes 123456792 before any factor is applied.
        Dim myItem As Single

        ' Text that IsNumeric rejects, including an empty box, blanks the output and returns at
        ' once, so an invalid or half-typed entry never leaves an older result on screen.
        If Not (IsNumeric(txtInput.Text)) Then
            txtOutput.Text = ""
            Return
        End If

        If txtInput.Text = "" Then
            txtOutput.Text = ""
            GoTo Exit_Procedure
        Else
            ' A value that IsNumeric accepts but that lies outside the Single range raises an
            ' overflow here, and that error is shown by Err_Handler.
            myItem = CSng(txtInput.Text)
        End If

        ' Each test checks the row (lstInput index) and the column (lstOutput index) together, and
        ' the first matching pair writes the result. The pairs are all distinct, so reordering the
        ' branches would not change any outcome. If either list has no selection (SelectedIndex of
        ' -1) or an index above 13, no branch matches and txtOutput keeps whatever text it already
        ' had.
        If lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 0 Then
            ' Same-index pairs multiply by the integer 1, which leaves a Single, so the output
            ' simply echoes the parsed value: typing 2.50 shows 2.5.
            txtOutput.Text = myItem * 1
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 1 Then
            ' Multiplying a Single by a fractional literal yields a Double, which is converted
            ' implicitly to text for the output box. Input 2 here gives about 127.99914, and
            ' binary rounding can add trailing digits to the displayed result.
            txtOutput.Text = myItem * 63.99957
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = myItem * 3648.103
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = myItem * 0.0625
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = myItem * 0.05204211
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = myItem * 0.2365882
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = myItem * 236.5882
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 7 Then
            ' Worked example: with row 0 and column 7, an input of 3 gives 3 × 8 = 24 in
            ' txtOutput.
            txtOutput.Text = myItem * 8
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = myItem * 8.326738
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = myItem * 0.5
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = myItem * 0.4163373
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = myItem * 0.25
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = myItem * 16
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = myItem * 48

            '========================================================================================================
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 0 Then
            ' Row 1 holds the inverse of row 0 in the matching column: 0.01562511 is about
            ' 1/63.99957. Converting one way and then back returns the original value within
            ' rounding, so editing a factor also means editing its mirrored partner.
            txtOutput.Text = myItem * 0.01562511
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = myItem * 1
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = myItem * 57.002
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = myItem * 0.0009765691
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = myItem * 0.0008131635
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = myItem * 0.003696716
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = myItem * 3.696716
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = myItem * 0.1250008
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = myItem * 0.1301062
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = myItem * 0.007812553
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = myItem * 0.006505314
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = myItem * 0.003906276
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = myItem * 0.2500018
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = myItem * 0.750005

            '========================================================================================================
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 0 Then
            ' Row 2 holds the smallest factors in the table. For example, 1000 converted with
            ' column 3 gives 1000 × 0.00001713219 = 0.01713219.
            txtOutput.Text = myItem * 0.0002741151
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = myItem * 0.01754325
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = myItem * 1
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = myItem * 0.00001713219
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = myItem * 0.00001426553
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = myItem * 0.0000648524
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = myItem * 0.0648524
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = myItem * 0.00219292
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = myItem * 0.002282486
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = myItem * 0.0001370575
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = myItem * 0.0001141243
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = myItem * 0.00006852877
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = myItem * 0.004385842
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = myItem * 0.01315752

            '=====================================================================================================
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 0 Then
            ' This factor mirrors row 0, column 3: 0.0625 there and 16 here, which are exact
            ' reciprocals. One unit converted 0 to 3 and then 3 to 0 gives back exactly 1.
            txtOutput.Text = myItem * 16
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = myItem * 1023.993
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 2 Then
            ' This is the largest factor in the table. The product is computed in Double, so even
            ' an input near the Single limit times 58369.65 stays within range. An input of 10
            ' gives 583696.5.
            txtOutput.Text = myItem * 58369.65
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = myItem * 1
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = myItem * 0.8326738
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = myItem * 3.785412
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = myItem * 3785.412
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = myItem * 128
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = myItem * 133.2278
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = myItem * 8
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = myItem * 6.661393
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = myItem * 4
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = myItem * 256
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = myItem * 768

            '==================================================================================================
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 0 Then
            ' Row 4 pairs exactly with row 8: the factor from 4 to 8 is 160 and from 8 to 4 is
            ' 0.00625, which is exactly 1/160.
            txtOutput.Text = myItem * 19.21521
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = myItem * 1229.765
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = myItem * 70099.06
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = myItem * 1.20095
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = myItem * 1
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = myItem * 4.546092
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = myItem * 4546.092
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = myItem * 153.7217
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = myItem * 160
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = myItem * 9.607604
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = myItem * 8
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = myItem * 4.803802
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = myItem * 307.4433
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = myItem * 922.3299

            '=================================================================================================
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 0 Then
            ' Row 5 is the row whose values row 6 is scaled from. Its column 6 factor is exactly
            ' 1000, so an input of 0.75 gives 750.
            txtOutput.Text = myItem * 4.226753
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = myItem * 270.5104
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = myItem * 15419.63
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = myItem * 0.2641721
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = myItem * 0.2199692
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = myItem * 1
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = myItem * 1000
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = myItem * 33.81402
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = myItem * 35.19506
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = myItem * 2.113376
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = myItem * 1.759754
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = myItem * 1.056688
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = myItem * 67.62805
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = myItem * 202.8841

            '=========================================================================================================
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 0 Then
            ' Every row 6 factor equals the row 5 factor in the same column divided by 1000; for
            ' instance 4.226753 becomes 0.004226753 here. Editing a factor in either row therefore
            ' means editing the other to keep them aligned.
            txtOutput.Text = myItem * 0.004226753
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = myItem * 0.2705104
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = myItem * 15.41963
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = myItem * 0.0002641721
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = myItem * 0.0002199692
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = myItem * 0.001
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = myItem * 1
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = myItem * 0.03381402
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = myItem * 0.03519506
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = myItem * 0.002113376
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = myItem * 0.001759754
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = myItem * 0.001056688
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = myItem * 0.06762805
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = myItem * 0.2028841

            '======================================================================================================
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 0 Then
            ' Factors chain through intermediate indices: going 0 to 7 (×8) and then 7 to 12 (×2)
            ' gives ×16, which matches the direct factor for 0 to 12. This rule is a handy check
            ' when changing an entry.
            txtOutput.Text = myItem * 0.125
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = myItem * 7.999946
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = myItem * 456.0129
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = myItem * 0.0078125
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = myItem * 0.006505264
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = myItem * 0.02957353
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = myItem * 29.57353
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = myItem * 1
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = myItem * 1.040842
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = myItem * 0.0625
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = myItem * 0.05204216
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = myItem * 0.03125
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = myItem * 2
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = myItem * 6

            '=============================================================================================================
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 0 Then
            ' The pair between rows 8 and 10 is only nearly exact: 0.05000002 here and 19.99999 in
            ' row 10. An input of 40 therefore gives about 2.0000008 rather than exactly 2.
            txtOutput.Text = myItem * 0.120095
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = myItem * 7.686027
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = myItem * 438.1189
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = myItem * 0.00750594
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = myItem * 0.00625
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = myItem * 0.02841307
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = myItem * 28.41307
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = myItem * 0.9607604
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = myItem * 1
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = myItem * 0.06004752
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = myItem * 0.05000002
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = myItem * 0.03002376
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = myItem * 1.921521
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = myItem * 5.764562

            '===============================================================================================================
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 0 Then
            ' Row 9, column 0 is 2 and row 0, column 9 is 0.5. Integer factors such as this one
            ' keep the product a Single rather than a Double.
            txtOutput.Text = myItem * 2
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = myItem * 127.9991
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = myItem * 7296.206
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = myItem * 0.125
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = myItem * 0.1040842
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = myItem * 0.4731765
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = myItem * 473.1765
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = myItem * 16
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = myItem * 16.65348
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = myItem * 1
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = myItem * 0.8326742
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = myItem * 0.5
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = myItem * 32
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = myItem * 96

            '===========================================================================================================
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 0 Then
            ' Row 10 mirrors row 4: the factor from 4 to 10 is exactly 8, while from 10 to 4 it is
            ' stored as 0.1249999, so a round trip of 1 yields about 0.9999992.
            txtOutput.Text = myItem * 2.401899
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = myItem * 153.7205
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = myItem * 8762.374
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = myItem * 0.1501187
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = myItem * 0.1249999
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = myItem * 0.568261
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = myItem * 568.261
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = myItem * 19.21519
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = myItem * 19.99999
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = myItem * 1.200949
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = myItem * 1
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = myItem * 0.6004747
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = myItem * 38.43039
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = myItem * 115.2911

            '============================================================================================================================

        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 0 Then
            ' Chaining 11 to 9 (×2) and then 9 to 3 (×0.125) gives ×0.25, the same as the direct
            ' factor for 11 to 3 below.
            txtOutput.Text = myItem * 4
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = myItem * 255.9983
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = myItem * 14592.41
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = myItem * 0.25
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = myItem * 0.2081685
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = myItem * 0.9463529
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = myItem * 946.3529
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = myItem * 32
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = myItem * 33.30695
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = myItem * 2
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = myItem * 1.665348
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = myItem * 1
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = myItem * 64
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = myItem * 192

            '============================================================================================================================

        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 0 Then
            ' This row's factors for columns 3, 9 and 11 (0.00390625, 0.03125 and 0.015625) are
            ' exact binary fractions, the reciprocals of the whole-number factors 256, 32 and 64
            ' found in those rows at column 12.
            txtOutput.Text = myItem * 0.0625
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = myItem * 3.999972
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = myItem * 228.0064
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = myItem * 0.00390625
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = myItem * 0.003252632
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = myItem * 0.01478676
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = myItem * 14.78676
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = myItem * 0.5
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = myItem * 0.5204211
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = myItem * 0.03125
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = myItem * 0.02602107
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = myItem * 0.015625
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = myItem * 1
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 13 Then
            ' An integer factor of 3, so the result stays a Single. An input of 5 shows 15.
            txtOutput.Text = myItem * 3

        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 0 Then
            ' Row 13 stores rounded decimals such as 0.02083333 for the reciprocal of the whole
            ' factor 48 in row 0, column 13. A value of 1 sent from 0 to 13 and back therefore
            ' comes out as 0.99999984, not 1.
            txtOutput.Text = myItem * 0.02083333
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = myItem * 1.333324
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = myItem * 76.00215
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = myItem * 0.001302083
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = myItem * 0.001084211
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = myItem * 0.004928922
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = myItem * 4.928922
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = myItem * 0.1666667
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = myItem * 0.1734737
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = myItem * 0.01041667
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = myItem * 0.008673694
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = myItem * 0.005208333
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = myItem * 0.3333333
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 13 Then
            ' This is the last branch in the chain. Any index pair not covered above skips every
            ' branch and falls through with the output unchanged.
            txtOutput.Text = myItem * 1


        End If

' The normal path and the error path both leave from here. Exit Sub stops normal flow from running
' on into Err_Handler.
Exit_Procedure:

        Exit Sub
Err_Handler:
        ' Shows the description of the run-time error in a message box. txtOutput is not cleared
        ' here, so it keeps whatever it held before the failing statement.
        MsgBox(Err.Description)
        ' Resume clears the pending error and continues at Exit_Procedure, so the event returns
        ' normally and the next text change starts with no error state.
        Resume Exit_Procedure
    End Sub

End Class
