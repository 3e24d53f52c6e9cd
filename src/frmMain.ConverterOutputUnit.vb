' Converts a number typed into txtInput from the unit selected in lstInput to the unit selected in
' lstOutput, and writes the result to txtOutput each time the lstOutput selection changes. The
' handler reads both list indices and takes its factor from a fixed 14-by-14 table. The table is
' written as fourteen If/ElseIf blocks, one for each input index from 0 to 13, and each block
' tests output indices 0 to 13. Every factor converts straight from one unit to the other, with no
' common base unit in between. Both lists must hold their units in the order the table expects,
' and a runtime error ends in a message box.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every change to lstOutput's selection. lstInput's SelectedIndex is only read here,
    ''' so changing the input unit alone does not make this handler recompute. The result is the
    ''' parsed input times the one factor chosen by the pair of indices (lstInput.SelectedIndex,
    ''' lstOutput.SelectedIndex).
    ''' </summary>
    Private Sub lstOutput_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstOutput.SelectedIndexChanged

        ' Sends any runtime error raised below to ErrorHandler, which shows the error and leaves
        ' through OutOfHere. One such error is CSng failing on text that is not a number, or on a
        ' number too large for a Single.
        On Error GoTo ErrorHandler

        ' The label follows the output selection before the empty-input check and before parsing.
        ' It therefore changes even when the handler then clears the output or goes to the error
        ' message. SelectedItem is an Object and is turned into the label's text implicitly.
        lblOutputMeasurement.Text = lstOutput.SelectedItem

        ' Only an exactly empty string takes this path. Text containing letters goes on to CSng
        ' below and ends in ErrorHandler. Without this check, an empty box would reach CSng and
        ' raise a conversion error every time the output unit changed.
        If txtInput.Text = "" Then

            ' Clearing the output stops an old result, computed from an earlier input, from
            ' staying next to the newly chosen unit in the label.
            txtOutput.Text = ""

            ' Leaves before any conversion, so none of the fourteen blocks below runs when the
            ' input is empty.
            Exit Sub

        End If

        ' Parsed once and reused by every branch. The value is a Single, so it holds only about
        ' seven significant digits. An entry larger than a Single can hold makes CSng raise an
        ' overflow error, which ErrorHandler reports.
        Dim dblInput As Single = CSng(txtInput.Text)

        'cup
        If lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 0 Then 'same
            ' This block is for lstInput index 0, whose rows are labeled cup. Each If block tests
            ' one input index, and its ElseIf chain tests output indices 0 through 13 in order, so
            ' each list index must mean the unit named in that row's trailing comment. On the
            ' diagonal the factor is 1 and the input comes back unchanged; for example, 2.5 stays
            ' 2.5.
            txtOutput.Text = dblInput * 1  'cup- cup
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 1 Then
            ' The literal is a Double, so the Single input is widened and the product is a Double
            ' before it becomes the box's text. An input of 1 shows 63.99957.
            txtOutput.Text = dblInput * 63.99957  'cup - fl oz
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = dblInput * 3648.103  'cup- in³
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = dblInput * 0.0625   'cup-  lb
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = dblInput * 0.05204211  'cup-  kg
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 5 Then
            ' For an input of 4, the box shows about 0.9463528, which is 4 * 0.2365882 in Double
            ' arithmetic.
            txtOutput.Text = dblInput * 0.2365882 'cup - L
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = dblInput * 236.5882 'cup - mL
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = dblInput * 8   'cup - oz
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = dblInput * 8.326738    'cup - dag
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = dblInput * 0.5   'cup - pt
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = dblInput * 0.4163373   'cup - Imp pt
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = dblInput * 0.25  'cup - qt
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 12 Then
            ' An input of 3 gives 3 * 16 = 48. The Integer literal keeps the product a Single, so
            ' it is turned into text as a Single.
            txtOutput.Text = dblInput * 16  'cup - tbsp
        ElseIf lstInput.SelectedIndex = 0 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = dblInput * 48  'cup - tsp
        End If

        'fluid
        If lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 0 Then
            ' This block is for input index 1, with rows labeled fl oz. The blocks are separate If
            ' statements, not one chain, so all fourteen are tested on every run even after a
            ' match. Only one can match, because each block requires a different input index.
            txtOutput.Text = dblInput * 0.01562511 ' fl oz - cup
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 1 Then
            ' Each condition joins its two tests with And, which in VB always evaluates both
            ' comparisons, unlike AndAlso.
            txtOutput.Text = dblInput * 1   'fl oz - fl oz
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = dblInput * 57.002  'fl oz - in³
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = dblInput * 0.0009765691 'fl oz - lb
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = dblInput * 0.0008131635  'fl oz - kg
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = dblInput * 0.003696716 'fl oz - L
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = dblInput * 3.696716  'fl oz - mL
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = dblInput * 0.1250008  'fl oz - oz
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = dblInput * 0.1301062   'fl oz - dag
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = dblInput * 0.007812553 'fl oz - pt
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = dblInput * 0.006505314 'fl oz - Imp pt
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = dblInput * 0.003906276 'fl oz - qt
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = dblInput * 0.2500018   'fl oz - tbsp
        ElseIf lstInput.SelectedIndex = 1 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = dblInput * 0.750005    'fl oz - tsp
        End If

        'in³
        If lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 0 Then
            ' This block is for input index 2, with rows labeled in³. Its factors are small
            ' because each one turns a single in³ into the output unit. An input of 1000 with
            ' output index 6 gives about 64.8524.
            txtOutput.Text = dblInput * 0.0002741151 'in³ - cup
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = dblInput * 0.01754325   'in³ - fl oz
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 2 Then
            ' Each row and each column is stored on its own. To change one unit's factors, edit
            ' its own row and also the matching entry in every other row that converts into it.
            txtOutput.Text = dblInput * 1            'in³ - in³
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = dblInput * 0.00001713219 'in³ - lb
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = dblInput * 0.00001426553  'in³ - kg
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = dblInput * 0.0000648524   'in³ - L
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = dblInput * 0.0648524    'in³ - mL
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = dblInput * 0.00219292  'in³ - oz
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = dblInput * 0.002282486   'in³ - dag
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = dblInput * 0.0001370575  'in³ - pt
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = dblInput * 0.0001141243  'in³ - Imp pt
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = dblInput * 0.00006852877  'in³ - qt
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = dblInput * 0.004385842   'in³ - tbsp
        ElseIf lstInput.SelectedIndex = 2 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = dblInput * 0.01315752  'in³ - tsp
        End If

        'lb
        If lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 0 Then
            ' This block is for input index 3, with rows labeled lb. Every factor is used exactly
            ' as written, and nothing checks that a row and its reverse multiply to 1. Here 16
            ' pairs with 0.0625 in the cup block, and 16 * 0.0625 = 1.
            txtOutput.Text = dblInput * 16 'lb - cup
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = dblInput * 1023.993  'lb - fl oz
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = dblInput * 58369.65  'lb - in³
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = dblInput * 1         'lb - lb
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 4 Then
            ' For an input of 10, the product is about 8.326738. The Double literal makes this a
            ' Double result.
            txtOutput.Text = dblInput * 0.8326738  'lb - kg
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = dblInput * 3.785412  'lb - L
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = dblInput * 3785.412  'lb - mL
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 7 Then
            ' An input of 0.5 gives 0.5 * 128 = 64. The arithmetic stays in Single because 128 is
            ' an Integer.
            txtOutput.Text = dblInput * 128     'lb - oz
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = dblInput * 133.2278  'lb - dag
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = dblInput * 8  'lb - pt
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = dblInput * 6.661393  'lb - Imp pt
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = dblInput * 4      'lb - qt
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = dblInput * 256   'lb - tbsp
        ElseIf lstInput.SelectedIndex = 3 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = dblInput * 768  'lb - tsp
        End If

        'kg
        If lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 0 Then
            ' This block is for input index 4, with rows labeled kg.
            txtOutput.Text = dblInput * 19.21521 'kg - cup
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = dblInput * 1229.765  'kg - fl oz
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = dblInput * 70099.06  'kg - in³
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = dblInput * 1.20095        'kg - lb
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = dblInput * 1   'kg - kg
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 5 Then
            ' For an input of 2, the box shows about 9.092184, which is 2 * 4.546092.
            txtOutput.Text = dblInput * 4.546092   'kg - L
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = dblInput * 4546.092  'kg - mL
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = dblInput * 153.7217   'kg - oz
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 8 Then
            ' With an Integer factor, a very large Single input raises no error. The Single
            ' product overflows to infinity, and that infinite value is written to the box. CSng
            ' itself only raises an error on text beyond the Single range.
            txtOutput.Text = dblInput * 160  'kg - dag
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = dblInput * 9.607604  'kg - pt
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = dblInput * 8  'kg - Imp pt
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = dblInput * 4.803802 'kg - qt
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = dblInput * 307.4433   'kg - tbsp
        ElseIf lstInput.SelectedIndex = 4 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = dblInput * 922.3299 'kg - tsp
        End If

        'L
        If lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 0 Then
            ' This block is for input index 5, with rows labeled L.
            txtOutput.Text = dblInput * 4.226753 'L - cup
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = dblInput * 270.5104  'L - fl oz
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = dblInput * 15419.63  'L - in³
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = dblInput * 0.2641721        'L - lb
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = dblInput * 0.2199692    'L - kg
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = dblInput * 1        'L - L
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 6 Then
            ' An input of 2 gives 2000. Converting back uses the factor 0.001 from the mL block.
            txtOutput.Text = dblInput * 1000     'L - mL
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = dblInput * 33.81402 'L - oz
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 8 Then
            ' For an input of 1, the box shows 35.19506. The factor is ten times the matching
            ' 0.03519506 in the mL block.
            txtOutput.Text = dblInput * 35.19506  'L - dag
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = dblInput * 2.113376    'L - pt
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = dblInput * 1.759754     'L - Imp pt
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = dblInput * 1.056688      'L - qt
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = dblInput * 67.62805        'L - tbsp
        ElseIf lstInput.SelectedIndex = 5 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = dblInput * 202.8841    'L - tsp
        End If

        'mL
        If lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 0 Then
            ' This block is for input index 6, with rows labeled mL. Each factor here is the L
            ' block's factor for the same output index divided by 1000; for example, 4.226753 /
            ' 1000 = 0.004226753.
            txtOutput.Text = dblInput * 0.004226753 'mL - cup
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = dblInput * 0.2705104   'mL - fl oz
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = dblInput * 15.41963    'mL - in³
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = dblInput * 0.0002641721 'mL - lb
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = dblInput * 0.0002199692  'mL - kg
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 5 Then
            ' For an input of 0.1, the Single value 0.1 is widened to a Double slightly above 0.1
            ' before multiplying. The text can therefore show extra trailing digits instead of
            ' exactly 0.0001.
            txtOutput.Text = dblInput * 0.001     'mL - L
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = dblInput * 1         'mL - mL
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = dblInput * 0.03381402 'mL - oz
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = dblInput * 0.03519506   'mL - dag
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = dblInput * 0.002113376   'mL - pt
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = dblInput * 0.001759754     'mL - Imp pt
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = dblInput * 0.001056688     'mL - qt
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = dblInput * 0.06762805        'mL - tbsp
        ElseIf lstInput.SelectedIndex = 6 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = dblInput * 0.2028841        'mL - tsp
        End If

        'oz
        If lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 0 Then
            ' This block is for input index 7, with rows labeled oz. The factors 0.125, 0.0625 and
            ' 0.03125 are exact in binary. An exact input such as 8 therefore gives 1, 0.5 and
            ' 0.25 with no rounding noise.
            txtOutput.Text = dblInput * 0.125 'oz - cup
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = dblInput * 7.999946     'oz - fl oz
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = dblInput * 456.0129     'oz - in³
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = dblInput * 0.0078125    'oz - lb
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = dblInput * 0.006505264  'oz - kg
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = dblInput * 0.02957353   'oz - L
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = dblInput * 29.57353     'oz - mL
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = dblInput * 1            'oz - oz
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 8 Then
            ' For an input of 10, the product is about 10.40842.
            txtOutput.Text = dblInput * 1.040842     'oz - dag
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = dblInput * 0.0625       'oz - pt
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = dblInput * 0.05204216   'oz - Imp pt
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = dblInput * 0.03125      'oz - qt
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 12 Then
            ' An input of 3 gives 6.
            txtOutput.Text = dblInput * 2            'oz - tbsp
        ElseIf lstInput.SelectedIndex = 7 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = dblInput * 6            'oz - tsp
        End If

        'dag
        If lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 0 Then
            ' This block is for input index 8, with rows labeled dag.
            txtOutput.Text = dblInput * 0.120095 'dag - cup
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = dblInput * 7.686027     'dag - fl oz
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = dblInput * 438.1189     'dag - in³
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = dblInput * 0.0075059    'dag - lb
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = dblInput * 0.00625  'dag - kg
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = dblInput * 0.02841307   'dag - L
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = dblInput * 28.41307     'dag - mL
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = dblInput * 0.9607604    'dag - oz
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 8 Then
            ' On the diagonal, the same unit on both sides gives the input back, turned into text
            ' as a Single.
            txtOutput.Text = dblInput * 1            'dag - dag
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = dblInput * 0.06004752   'dag - pt
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 10 Then
            ' For an input of 20, the product is about 1.0000004.
            txtOutput.Text = dblInput * 0.05000002   'dag - Imp pt
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = dblInput * 0.03002376   'dag - qt
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = dblInput * 1.921521     'dag - tbsp
        ElseIf lstInput.SelectedIndex = 8 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = dblInput * 5.764562     'dag - tsp
        End If

        'pt
        If lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 0 Then
            ' This block is for input index 9, with rows labeled pt. The entries 2, 16, 0.5, 32
            ' and 96 are Integers or exact literals, so small whole inputs convert exactly; for
            ' example, 3 with output index 13 gives 288.
            txtOutput.Text = dblInput * 2 'pt - cup
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = dblInput * 127.9991    'pt - fl oz
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = dblInput * 7296.206    'pt - in³
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = dblInput * 0.125   'pt - lb
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = dblInput * 0.1040842   'pt - kg
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = dblInput * 0.4731765   'pt - L
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = dblInput * 473.1765   'pt - mL
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = dblInput * 16   'pt - oz
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = dblInput * 16.65348   'pt - dag
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = dblInput * 1          'pt - pt
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = dblInput * 0.8326742   'pt - Imp pt
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = dblInput * 0.5     'pt - qt
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = dblInput * 32   'pt - tbsp
        ElseIf lstInput.SelectedIndex = 9 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = dblInput * 96    'pt - tsp
        End If

        'Impt
        If lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 0 Then
            ' This block is for input index 10. Its trailing comments say Impt, while the other
            ' blocks' comments say Imp pt for the same list index 10.
            txtOutput.Text = dblInput * 2.401899 'Impt - cup
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = dblInput * 153.7205 'Impt - fl oz
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = dblInput * 8762.374    'Impt - in³
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = dblInput * 0.1501187    'Impt - lb
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = dblInput * 0.1249999   'Impt - kg
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 5 Then
            ' For an input of 2, the box shows about 1.136522.
            txtOutput.Text = dblInput * 0.568261    'Impt - L
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = dblInput * 568.261   'Impt - mL
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = dblInput * 19.21519 'Impt - oz
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = dblInput * 19.99999    'Impt - dag
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = dblInput * 1.200949 'Impt - pt
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 10 Then
            ' On the diagonal, an input of 7 returns 7.
            txtOutput.Text = dblInput * 1        'Impt - Impt
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = dblInput * 0.6004747  'Impt - qt
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = dblInput * 38.43039  'Impt - tbsp
        ElseIf lstInput.SelectedIndex = 10 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = dblInput * 115.2911 'Impt - tsp
        End If

        'qt
        If lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 0 Then
            ' This block is for input index 11, with rows labeled qt.
            txtOutput.Text = dblInput * 4 'qt - cup
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = dblInput * 255.9983   'qt - fl oz
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = dblInput * 14592.41   'qt - in³
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = dblInput * 0.25       'qt - lb
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = dblInput * 0.2081685 'qt - kg
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 5 Then
            ' For an input of 2, the product is about 1.8927058.
            txtOutput.Text = dblInput * 0.9463529   'qt - L
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = dblInput * 946.3529   'qt - mL
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = dblInput * 32   'qt - oz
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = dblInput * 33.30695   'qt - dag
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = dblInput * 2       'qt - pt
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = dblInput * 1.665348       'qt - Imp pt
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = dblInput * 1    'qt - qt
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 12 Then
            ' An input of 1.5 gives 96. Single arithmetic is used because 64 is an Integer.
            txtOutput.Text = dblInput * 64   'qt - tbsp
        ElseIf lstInput.SelectedIndex = 11 And lstOutput.SelectedIndex = 13 Then
            txtOutput.Text = dblInput * 192  'qt - tsp
        End If

        'tbsp
        If lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 0 Then
            ' This block is for input index 12, with rows labeled tbsp. The factors 0.0625,
            ' 0.00390625, 0.03125 and 0.015625 are powers of two, so small whole inputs convert
            ' exactly.
            txtOutput.Text = dblInput * 0.0625 'tbsp - cup
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = dblInput * 3.999972    'tbsp - fl oz
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = dblInput * 228.0064    'tbsp - in³
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = dblInput * 0.00390625   'tbsp - lb
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = dblInput * 0.003252632 'tbsp - kg
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 5 Then
            txtOutput.Text = dblInput * 0.01478676   'tbsp - L
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 6 Then
            ' For an input of 2, the box shows about 29.57352.
            txtOutput.Text = dblInput * 14.78676    'tbsp - mL
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = dblInput * 0.5   'tbsp - oz
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = dblInput * 0.5204211  'tbsp - dag
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = dblInput * 0.03125    'tbsp - pt
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = dblInput * 0.02602107  'tbsp - Imp pt
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = dblInput * 0.015625   'tbsp - qt
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 12 Then
            txtOutput.Text = dblInput * 1          'tbsp - tbsp
        ElseIf lstInput.SelectedIndex = 12 And lstOutput.SelectedIndex = 13 Then
            ' An input of 4 gives 12. The tsp block uses 0.3333333 for the reverse, so 12
            ' converted back to index 12 gives about 3.9999996, not 4.
            txtOutput.Text = dblInput * 3          'tbsp - tsp
        End If

        'tsp
        If lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 0 Then
            ' This block is for input index 13, the last index the table handles.
            txtOutput.Text = dblInput * 0.02083333  'tsp - cup
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 1 Then
            txtOutput.Text = dblInput * 1.333324    'tsp - fl oz
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 2 Then
            txtOutput.Text = dblInput * 76.00215    'tsp - in³
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 3 Then
            txtOutput.Text = dblInput * 0.001302083  'tsp - lb
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 4 Then
            txtOutput.Text = dblInput * 0.001084211 'tsp - kg
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 5 Then
            ' For an input of 1000, the product is about 4.928922.
            txtOutput.Text = dblInput * 0.004928922  'tsp - L
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 6 Then
            txtOutput.Text = dblInput * 4.928922    'tsp - mL
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 7 Then
            txtOutput.Text = dblInput * 0.1666667   'tsp - oz
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 8 Then
            txtOutput.Text = dblInput * 0.1734737   'tsp - dag
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 9 Then
            txtOutput.Text = dblInput * 0.01041667   'tsp - pt
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 10 Then
            txtOutput.Text = dblInput * 0.008673694  'tsp - Imp pt
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 11 Then
            txtOutput.Text = dblInput * 0.005208333  'tsp - qt
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 12 Then
            ' This factor is a rounded decimal, so reverse conversions of tbsp and tsp do not
            ' round-trip exactly.
            txtOutput.Text = dblInput * 0.3333333    'tsp - tbsp
        ElseIf lstInput.SelectedIndex = 13 And lstOutput.SelectedIndex = 13 Then
            ' No block handles an index of -1, meaning nothing is selected, or any index above 13.
            ' In those cases txtOutput keeps whatever it last showed, although the label has
            ' already changed.
            txtOutput.Text = dblInput * 1            'tsp - tsp
        End If

' Normal completion also falls through to this label, so it is the handler's only way out.
OutOfHere:
        ' Stops normal flow from running into ErrorHandler below.
        Exit Sub

' Reached only through On Error GoTo, because Exit Sub above ends normal flow.
ErrorHandler:
        ' Shows the message text of the error that was raised. When CSng is what failed, txtOutput
        ' keeps its previous text, because no branch has run yet.
        MsgBox(Err.Description)
        ' Clears the error and continues at OutOfHere, so the handler returns normally instead of
        ' passing the error on to its caller.
        Resume OutOfHere

    End Sub

End Class
