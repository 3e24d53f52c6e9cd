Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Recomputes the converted amount whenever the "from" unit changes. The selected index is the
    ''' only link between the lists and the factors, so both lists must keep their units in the same
    ''' fourteen-slot order, 0 to 13.
    ''' </summary>
    Private Sub lstInput_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstInput.SelectedIndexChanged
        ' Any runtime error below jumps to ErrHand. That covers a non-numeric amount and anything
        ' else the conversion raises. Nothing written to the form before the error is undone.
        On Error GoTo ErrHand

        ' This is set before the amount is parsed, so the label shows the newly picked unit even
        ' when the conversion then fails.
        lblInputMeasurement.Text = lstInput.SelectedItem
        ' Only an exactly empty box counts as blank. Any other text, including spaces, goes on to
        ' CSng, and CSng on an empty string would raise an error instead of clearing the result.
        If txtInput.Text <> "" Then
            ' As a Single, the amount keeps about seven significant digits before it is
            ' multiplied.
            Dim temp As Single
            ' CSng parses with the current culture, so the decimal separator follows the user's
            ' regional settings. Text it cannot parse raises an error and goes to ErrHand, leaving
            ' txtOutput as it was.
            temp = CSng(txtInput.Text())

            ' A 14 by 14 table of factors, one branch per pair of input index and output index.
            ' Each factor is the amount of the output unit in one of the input unit. Every pair
            ' with equal indices uses 1, and a pair and its mirror are close to reciprocal. If the
            ' output list has no selection, or either index falls outside 0 to 13, no branch
            ' matches and txtOutput keeps its previous value. The two conditions use And, which
            ' evaluates both sides; that has no side effect here.
            If lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 0 Then
                ' The factor 1 is an Integer literal, so the product stays a Single and the output
                ' is just the parsed amount shown again: typing 1.50 shows 1.5. The number becomes
                ' text through an implicit conversion, which compiles only with Option Strict Off
                ' and, like CSng, follows the current culture.
                txtOutput.Text = temp * (1)
            ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 1 Then
                ' A decimal literal such as 63.99957 is a Double, so Single times Double widens to
                ' Double. The text can then show digits past the seventh that the Single never
                ' really held.
                txtOutput.Text = temp * (63.99957)
            ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 2 Then
                txtOutput.Text = temp * (3648.103)
            ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 3 Then
                ' This exact binary fraction chains with other entries: 0.0625 times the 3 to 6
                ' factor of 3785.412 gives 236.58825, which rounds to the 0 to 6 factor below. A
                ' factor changed here should keep such chains in step.
                txtOutput.Text = temp * (0.0625)
            ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 4 Then
                ' Mirror of the 4 to 0 factor 19.21521: 0.05204211 * 19.21521 comes to about
                ' 1.0000001.
                txtOutput.Text = temp * (0.05204211)
            ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 5 Then
                txtOutput.Text = temp * (0.2365882)
            ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 6 Then
                ' For example, an amount of 2 gives 2 * 236.5882 = 473.1764.
                txtOutput.Text = temp * (236.5882)
            ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 7 Then
                ' Whole-number factors are Integer literals, so temp * 8 stays a Single and prints
                ' with Single precision, unlike the decimal factors around it. Typing 0.1 here
                ' shows 0.8.
                txtOutput.Text = temp * (8)
            ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 8 Then
                ' This equals the 0 to 4 factor times the 4 to 8 factor: 0.05204211 * 160 =
                ' 8.3267376.
                txtOutput.Text = temp * (8.326738)
            ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 9 Then
                ' 0.5 is a Double literal, so the Single value of 0.1, about 0.100000001, is
                ' widened before multiplying. Typing 0.1 here shows a long tail beyond 0.05, about
                ' 0.0500000007, while the factor 8 just above shows a plain 0.8.
                txtOutput.Text = temp * (0.5)
            ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 10 Then
                txtOutput.Text = temp * (0.4163373)
            ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 11 Then
                txtOutput.Text = temp * (0.25)
            ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 12 Then
                txtOutput.Text = temp * (16)
            ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 13 Then
                ' This is the 0 to 12 factor times the 12 to 13 factor, 16 * 3 = 48.
                txtOutput.Text = temp * (48)

            ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 0 Then
                ' Row for input index 1. Its factor to index 0, 0.01562511, is close to
                ' 1/63.99957, the factor for 0 to 1. Edit a factor together with its mirror so the
                ' two stay consistent.
                txtOutput.Text = temp * (0.01562511)
            ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 1 Then
                txtOutput.Text = temp * (1)
            ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 2 Then
                ' 57.002 is the 0 to 2 factor divided by the 0 to 1 factor, since 63.99957 *
                ' 57.002 = 3648.1035.
                txtOutput.Text = temp * (57.002)
            ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 3 Then
                txtOutput.Text = temp * (0.0009765691)
            ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 4 Then
                txtOutput.Text = temp * (0.0008131635)
            ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 5 Then
                txtOutput.Text = temp * (0.003696716)
            ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 6 Then
                ' Exactly 1000 times the 1 to 5 factor above, in step with the 5 to 6 factor of
                ' 1000.
                txtOutput.Text = temp * (3.696716)
            ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 7 Then
                txtOutput.Text = temp * (0.1250008)
            ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 8 Then
                txtOutput.Text = temp * (0.1301062)
            ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 9 Then
                txtOutput.Text = temp * (0.007812553)
            ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 10 Then
                txtOutput.Text = temp * (0.006505314)
            ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 11 Then
                txtOutput.Text = temp * (0.003906276)
            ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 12 Then
                ' Mirror of the 12 to 1 factor 3.999972, and the product is close to 1.
                txtOutput.Text = temp * (0.2500018)
            ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 13 Then
                ' Three times the 1 to 12 factor: 3 * 0.2500018 = 0.7500054, rounded to 0.750005.
                txtOutput.Text = temp * (0.750005)

            ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 0 Then
                ' Row for input index 2. Its factor to 0, 0.0002741151, is about 1/3648.103, the 0
                ' to 2 factor.
                txtOutput.Text = temp * (0.0002741151)
            ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 1 Then
                ' Mirror of 57.002: 57.002 * 0.01754325 comes to about 1.0000003.
                txtOutput.Text = temp * (0.01754325)
            ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 2 Then
                txtOutput.Text = temp * (1)
            ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 3 Then
                ' Factors this small give results whose text may switch to E notation. An amount
                ' of 0.1 gives about 1.713E-06, because a Double below 1E-05 is written in
                ' scientific form by the default conversion.
                txtOutput.Text = temp * (0.00001713219)
            ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 4 Then
                txtOutput.Text = temp * (0.00001426553)
            ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 5 Then
                txtOutput.Text = temp * (0.0000648524)
            ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 6 Then
                ' The 2 to 5 factor times 1000, matching how the 5 to 6 factor scales every row.
                txtOutput.Text = temp * (0.0648524)
            ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 7 Then
                txtOutput.Text = temp * (0.00219292)
            ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 8 Then
                txtOutput.Text = temp * (0.002282486)
            ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 9 Then
                txtOutput.Text = temp * (0.0001370575)
            ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 10 Then
                txtOutput.Text = temp * (0.0001141243)
            ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 11 Then
                txtOutput.Text = temp * (0.00006852877)
            ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 12 Then
                txtOutput.Text = temp * (0.004385842)
            ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 13 Then
                ' Three times the 2 to 12 factor: 3 * 0.004385842 = 0.013157526.
                txtOutput.Text = temp * (0.01315752)

            ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 0 Then
                ' Row for input index 3. Its factor to 0 is 16, exactly the reciprocal of 0.0625
                ' used for 0 to 3.
                txtOutput.Text = temp * (16)
            ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 1 Then
                ' Sixteen times the 0 to 1 factor: 16 * 63.99957 = 1023.99312.
                txtOutput.Text = temp * (1023.993)
            ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 2 Then
                txtOutput.Text = temp * (58369.65)
            ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 3 Then
                txtOutput.Text = temp * (1)
            ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 4 Then
                ' Mirror of the 4 to 3 factor 1.20095: 0.8326738 * 1.20095 comes to about
                ' 0.9999996.
                txtOutput.Text = temp * (0.8326738)
            ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 5 Then
                txtOutput.Text = temp * (3.785412)
            ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 6 Then
                ' The 3 to 5 factor times 1000.
                txtOutput.Text = temp * (3785.412)
            ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 7 Then
                txtOutput.Text = temp * (128)
            ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 8 Then
                txtOutput.Text = temp * (133.2278)
            ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 9 Then
                txtOutput.Text = temp * (8)
            ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 10 Then
                txtOutput.Text = temp * (6.661393)
            ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 11 Then
                txtOutput.Text = temp * (4)
            ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 12 Then
                ' 16 * 16, the 3 to 0 factor times the 0 to 12 factor.
                txtOutput.Text = temp * (256)
            ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 13 Then
                ' 256 * 3, the 3 to 12 factor times the 12 to 13 factor.
                txtOutput.Text = temp * (768)

            ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 0 Then
                ' Row for input index 4. Index 4 to 8 is 160 and 8 to 4 is 0.00625, and 160 *
                ' 0.00625 = 1.
                txtOutput.Text = temp * (19.21521)
            ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 1 Then
                ' The 4 to 0 factor times the 0 to 1 factor: 19.21521 * 63.99957 comes to about
                ' 1229.7652.
                txtOutput.Text = temp * (1229.765)
            ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 2 Then
                txtOutput.Text = temp * (70099.06)
            ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 3 Then
                txtOutput.Text = temp * (1.20095)
            ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 4 Then
                txtOutput.Text = temp * (1)
            ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 5 Then
                txtOutput.Text = temp * (4.546092)
            ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 6 Then
                ' The 4 to 5 factor times 1000.
                txtOutput.Text = temp * (4546.092)
            ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 7 Then
                txtOutput.Text = temp * (153.7217)
            ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 8 Then
                txtOutput.Text = temp * (160)
            ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 9 Then
                txtOutput.Text = temp * (9.607604)
            ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 10 Then
                txtOutput.Text = temp * (8)
            ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 11 Then
                ' Half the 4 to 9 factor, 9.607604 / 2, consistent with the 9 to 11 factor of 0.5.
                txtOutput.Text = temp * (4.803802)
            ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 12 Then
                txtOutput.Text = temp * (307.4433)
            ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 13 Then
                ' Three times the 4 to 12 factor: 3 * 307.4433 = 922.3299.
                txtOutput.Text = temp * (922.3299)

            ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 0 Then
                ' Row for input index 5. Index 5 to 6 is 1000 and 6 to 5 is 0.001, so a value of
                ' 1.5 at index 5 becomes 1500 at index 6.
                txtOutput.Text = temp * (4.226753)
            ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 1 Then
                ' The 5 to 0 factor times the 0 to 1 factor: 4.226753 * 63.99957 comes to about
                ' 270.5104.
                txtOutput.Text = temp * (270.5104)
            ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 2 Then
                txtOutput.Text = temp * (15419.63)
            ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 3 Then
                ' Mirror of the 3 to 5 factor 3.785412, with a product of about 1.0000002.
                txtOutput.Text = temp * (0.2641721)
            ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 4 Then
                txtOutput.Text = temp * (0.2199692)
            ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 5 Then
                txtOutput.Text = temp * (1)
            ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 6 Then
                ' 1000 is an Integer literal, so this product is a Single. An amount near the top
                ' of the Single range overflows to infinity here rather than raising an error, so
                ' ErrHand is not reached.
                txtOutput.Text = temp * (1000)
            ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 7 Then
                txtOutput.Text = temp * (33.81402)
            ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 8 Then
                txtOutput.Text = temp * (35.19506)
            ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 9 Then
                txtOutput.Text = temp * (2.113376)
            ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 10 Then
                txtOutput.Text = temp * (1.759754)
            ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 11 Then
                txtOutput.Text = temp * (1.056688)
            ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 12 Then
                txtOutput.Text = temp * (67.62805)
            ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 13 Then
                ' Three times the 5 to 12 factor: 3 * 67.62805 = 202.88415.
                txtOutput.Text = temp * (202.8841)

            ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 0 Then
                ' Row for input index 6. Every factor here is its index 5 counterpart divided by
                ' 1000, for example 4.226753 becoming 0.004226753.
                txtOutput.Text = temp * (0.004226753)
            ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 1 Then
                txtOutput.Text = temp * (0.2705104)
            ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 2 Then
                txtOutput.Text = temp * (15.41963)
            ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 3 Then
                txtOutput.Text = temp * (0.0002641721)
            ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 4 Then
                txtOutput.Text = temp * (0.0002199692)
            ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 5 Then
                ' Exactly the reciprocal of the 5 to 6 factor of 1000. An amount taken from index
                ' 5 to 6 and back returns unchanged, apart from the widening to Double.
                txtOutput.Text = temp * (0.001)
            ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 6 Then
                txtOutput.Text = temp * (1)
            ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 7 Then
                txtOutput.Text = temp * (0.03381402)
            ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 8 Then
                ' Mirror of the 8 to 6 factor 28.41307, with a product of about 0.9999997.
                txtOutput.Text = temp * (0.03519506)
            ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 9 Then
                txtOutput.Text = temp * (0.002113376)
            ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 10 Then
                txtOutput.Text = temp * (0.001759754)
            ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 11 Then
                txtOutput.Text = temp * (0.001056688)
            ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 12 Then
                txtOutput.Text = temp * (0.06762805)
            ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 13 Then
                txtOutput.Text = temp * (0.2028841)

            ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 0 Then
                ' Row for input index 7. Its factor to 0, 0.125, is exactly 1/8, matching the 0 to
                ' 7 factor of 8.
                txtOutput.Text = temp * (0.125)
            ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 1 Then
                ' An eighth of the 0 to 1 factor: 63.99957 / 8 = 7.99994625.
                txtOutput.Text = temp * (7.999946)
            ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 2 Then
                txtOutput.Text = temp * (456.0129)
            ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 3 Then
                txtOutput.Text = temp * (0.0078125)
            ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 4 Then
                txtOutput.Text = temp * (0.006505264)
            ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 5 Then
                txtOutput.Text = temp * (0.02957353)
            ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 6 Then
                txtOutput.Text = temp * (29.57353)
            ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 7 Then
                txtOutput.Text = temp * (1)
            ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 8 Then
                ' The 7 to 0 factor times the 0 to 8 factor: 0.125 * 8.326738 = 1.04084225.
                txtOutput.Text = temp * (1.040842)
            ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 9 Then
                txtOutput.Text = temp * (0.0625)
            ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 10 Then
                txtOutput.Text = temp * (0.05204216)
            ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 11 Then
                txtOutput.Text = temp * (0.03125)
            ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 12 Then
                txtOutput.Text = temp * (2)
            ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 13 Then
                ' The 7 to 12 factor times the 12 to 13 factor, 2 * 3.
                txtOutput.Text = temp * (6)

            ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 0 Then
                ' Row for input index 8. Its factor to 4 is 0.00625, exactly 1/160, matching the 4
                ' to 8 factor.
                txtOutput.Text = temp * (0.120095)
            ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 1 Then
                ' The 8 to 0 factor times the 0 to 1 factor: 0.120095 * 63.99957 gives about
                ' 7.686028, so it agrees to six digits.
                txtOutput.Text = temp * (7.686027)
            ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 2 Then
                txtOutput.Text = temp * (438.1189)
            ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 3 Then
                txtOutput.Text = temp * (0.007505941)
            ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 4 Then
                txtOutput.Text = temp * (0.00625)
            ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 5 Then
                txtOutput.Text = temp * (0.02841307)
            ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 6 Then
                txtOutput.Text = temp * (28.41307)
            ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 7 Then
                ' Mirror of the 7 to 8 factor 1.040842, with a product of about 0.9999997.
                txtOutput.Text = temp * (0.9607604)
            ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 8 Then
                txtOutput.Text = temp * (1)
            ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 9 Then
                txtOutput.Text = temp * (0.06004752)
            ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 10 Then
                ' Mirror of the 10 to 8 factor 19.99999. Both sit one unit off in the last digit
                ' from 1/20 and 20, so their product stays close to 1.
                txtOutput.Text = temp * (0.05000002)
            ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 11 Then
                txtOutput.Text = temp * (0.03002376)
            ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 12 Then
                txtOutput.Text = temp * (1.921521)
            ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 13 Then
                txtOutput.Text = temp * (5.764562)

            ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 0 Then
                ' Row for input index 9. Its factor to 0 is 2, the reciprocal of the 0 to 9 factor
                ' of 0.5.
                txtOutput.Text = temp * (2)
            ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 1 Then
                ' Twice the 0 to 1 factor: 2 * 63.99957 = 127.99914.
                txtOutput.Text = temp * (127.9991)
            ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 2 Then
                txtOutput.Text = temp * (7296.206)
            ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 3 Then
                txtOutput.Text = temp * (0.125)
            ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 4 Then
                txtOutput.Text = temp * (0.1040842)
            ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 5 Then
                txtOutput.Text = temp * (0.4731765)
            ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 6 Then
                txtOutput.Text = temp * (473.1765)
            ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 7 Then
                txtOutput.Text = temp * (16)
            ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 8 Then
                txtOutput.Text = temp * (16.65348)
            ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 9 Then
                txtOutput.Text = temp * (1)
            ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 10 Then
                txtOutput.Text = temp * (0.8326742)
            ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 11 Then
                txtOutput.Text = temp * (0.5)
            ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 12 Then
                txtOutput.Text = temp * (32)
            ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 13 Then
                ' The 9 to 0 factor times the 0 to 13 factor, 2 * 48.
                txtOutput.Text = temp * (96)

            ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 0 Then
                ' Row for input index 10. Its factor to 4, 0.1249999, is close to 1/8, matching
                ' the 4 to 10 factor of 8.
                txtOutput.Text = temp * (2.401899)
            ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 1 Then
                ' The 10 to 0 factor times the 0 to 1 factor: 2.401899 * 63.99957 comes to about
                ' 153.7205.
                txtOutput.Text = temp * (153.7205)
            ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 2 Then
                txtOutput.Text = temp * (8762.374)
            ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 3 Then
                txtOutput.Text = temp * (0.1501187)
            ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 4 Then
                txtOutput.Text = temp * (0.1249999)
            ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 5 Then
                txtOutput.Text = temp * (0.568261)
            ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 6 Then
                txtOutput.Text = temp * (568.261)
            ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 7 Then
                txtOutput.Text = temp * (19.21519)
            ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 8 Then
                txtOutput.Text = temp * (19.99999)
            ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 9 Then
                txtOutput.Text = temp * (1.200949)
            ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 10 Then
                txtOutput.Text = temp * (1)
            ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 11 Then
                txtOutput.Text = temp * (0.6004747)
            ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 12 Then
                txtOutput.Text = temp * (38.43039)
            ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 13 Then
                ' Three times the 10 to 12 factor: 3 * 38.43039 = 115.29117.
                txtOutput.Text = temp * (115.2911)

            ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 0 Then
                ' Row for input index 11. Its factor to 0 is 4, the reciprocal of the 0 to 11
                ' factor of 0.25.
                txtOutput.Text = temp * (4)
            ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 1 Then
                ' Four times the 0 to 1 factor: 4 * 63.99957 = 255.99828.
                txtOutput.Text = temp * (255.9983)
            ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 2 Then
                txtOutput.Text = temp * (14592.41)
            ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 3 Then
                txtOutput.Text = temp * (0.25)
            ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 4 Then
                txtOutput.Text = temp * (0.2081685)
            ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 5 Then
                txtOutput.Text = temp * (0.9463529)
            ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 6 Then
                ' The 11 to 5 factor times 1000.
                txtOutput.Text = temp * (946.3529)
            ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 7 Then
                txtOutput.Text = temp * (32)
            ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 8 Then
                txtOutput.Text = temp * (33.30695)
            ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 9 Then
                txtOutput.Text = temp * (2)
            ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 10 Then
                txtOutput.Text = temp * (1.665348)
            ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 11 Then
                txtOutput.Text = temp * (1)
            ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 12 Then
                txtOutput.Text = temp * (64)
            ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 13 Then
                ' The 11 to 12 factor times the 12 to 13 factor, 64 * 3.
                txtOutput.Text = temp * (192)

            ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 0 Then
                ' Row for input index 12. Its factor to 7 is 0.5 and 7 to 12 is 2, so 3 at index
                ' 12 becomes 1.5 at index 7.
                txtOutput.Text = temp * (0.0625)
            ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 1 Then
                ' The 12 to 0 factor times the 0 to 1 factor: 0.0625 * 63.99957 = 3.99997.
                txtOutput.Text = temp * (3.999972)
            ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 2 Then
                txtOutput.Text = temp * (228.0064)
            ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 3 Then
                ' Exactly 1/256, the reciprocal of the 3 to 12 factor, and a binary fraction, so
                ' it adds no rounding of its own.
                txtOutput.Text = temp * (0.00390625)
            ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 4 Then
                txtOutput.Text = temp * (0.003252632)
            ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 5 Then
                txtOutput.Text = temp * (0.01478676)
            ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 6 Then
                txtOutput.Text = temp * (14.78676)
            ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 7 Then
                txtOutput.Text = temp * (0.5)
            ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 8 Then
                txtOutput.Text = temp * (0.5204211)
            ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 9 Then
                txtOutput.Text = temp * (0.03125)
            ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 10 Then
                txtOutput.Text = temp * (0.02602107)
            ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 11 Then
                txtOutput.Text = temp * (0.015625)
            ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 12 Then
                txtOutput.Text = temp * (1)
            ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 13 Then
                ' Mirror of the 13 to 12 factor 0.3333333. Because that factor is rounded, an
                ' amount of 1 taken from 12 to 13 and back ends as 0.9999999.
                txtOutput.Text = temp * (3)

            ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 0 Then
                ' Row for input index 13. Its factor to 0, 0.02083333, is 1/48 rounded, matching
                ' the 0 to 13 factor of 48.
                txtOutput.Text = temp * (0.02083333)
            ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 1 Then
                ' The 0 to 1 factor divided by 48: 63.99957 / 48 comes to about 1.333324.
                txtOutput.Text = temp * (1.333324)
            ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 2 Then
                txtOutput.Text = temp * (76.00215)
            ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 3 Then
                txtOutput.Text = temp * (0.001302083)
            ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 4 Then
                txtOutput.Text = temp * (0.001084211)
            ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 5 Then
                txtOutput.Text = temp * (0.004928922)
            ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 6 Then
                txtOutput.Text = temp * (4.928922)
            ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 7 Then
                ' 1/6 rounded to seven digits, the mirror of the 7 to 13 factor of 6.
                txtOutput.Text = temp * (0.1666667)
            ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 8 Then
                txtOutput.Text = temp * (0.1734737)
            ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 9 Then
                txtOutput.Text = temp * (0.01041667)
            ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 10 Then
                txtOutput.Text = temp * (0.008673694)
            ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 11 Then
                txtOutput.Text = temp * (0.005208333)
            ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 12 Then
                txtOutput.Text = temp * (0.3333333)
            ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 13 Then
                ' The last of the 196 branches. Before it is reached, every earlier condition is
                ' evaluated, and each reads both SelectedIndex properties.
                txtOutput.Text = temp * (1)

            End If

        Else
            ' Clearing here means a blank amount never reaches CSng and never raises the error
            ' message.
            txtOutput.Text = ""
        End If

' The single exit. Both normal completion and the error path come through here, and Exit Sub stops
' normal flow from falling into the handler below.
ExitSub:
        ' Any statement placed between the ExitSub label and this line runs after both a
        ' successful conversion and a handled error. Code meant only for success belongs before
        ' the label.
        Exit Sub

' Errors arrive here from anywhere after On Error. That includes turning SelectedItem into text
' for the label when the item has no string conversion, and CSng rejecting text that is not a
' number or one too large for a Single.
ErrHand:
        ' The runtime's error text is shown as it stands, with no mention of which unit or amount
        ' failed.
        MsgBox(Err.Description)
        ' Resume ends the error-handling state before leaving. Without it the pending error would
        ' still be active when the sub exits.
        Resume ExitSub
    End Sub

End Class
