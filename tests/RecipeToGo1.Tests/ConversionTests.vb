''' <summary>
''' Drives the converter through its input list, output list and amount box, checking that the
''' output follows whichever of the three changes last, gives the same number for the same settings,
''' and empties for non-numeric input.
''' </summary>
<TestFixture>
Public Class ConversionTests
    <TearDown>
    Public Sub CloseForm()
        Harness.CloseMain()
    End Sub

    <Test>
    Public Sub TwoCupsConvertToMillilitres()
        Dim f As frmMain = Harness.ShowMain()
        f.lstInput.SelectedIndex = 0
        f.lstOutput.SelectedIndex = 6
        f.txtInput.Text = "2"
        ' Indexes 0 and 6 are cups and millilitres, as the test name says: 2 gives about 473.18,
        ' within 0.01.
        Assert.AreEqual(473.18, CDbl(f.txtOutput.Text), 0.01)
        f.txtInput.Text = "abc"
        Assert.AreEqual("", f.txtOutput.Text)
    End Sub

    <Test>
    Public Sub UkOunceToGallonIsTheSameWhicheverControlChangesLast()
        Dim f As frmMain = Harness.ShowMain()
        f.lstInput.SelectedIndex = 8
        f.txtInput.Text = "1"
        f.lstOutput.SelectedIndex = 3
        Dim byOutput As Double = CDbl(f.txtOutput.Text)
        f.txtInput.Text = "2"
        f.txtInput.Text = "1"
        Dim byText As Double = CDbl(f.txtOutput.Text)
        ' Leaving index 8 and coming back forces the input list to recompute the value.
        f.lstInput.SelectedIndex = 7
        f.lstInput.SelectedIndex = 8
        Dim byInput As Double = CDbl(f.txtOutput.Text)
        Assert.AreEqual(byText, byOutput, 0.000001)
        Assert.AreEqual(byText, byInput, 0.000001)
    End Sub
End Class
