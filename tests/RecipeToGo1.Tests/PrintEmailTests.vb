Imports System.IO
Imports netDumbster.smtp

''' <summary>
''' Each test drives the program's own forms through Harness: message boxes are answered and
''' recorded in Harness.Messages, and other dialogs go to Harness.DialogAction.
''' </summary>
<TestFixture>
Public Class PrintEmailTests
    ''' <summary>
    ''' Harness records each box as "caption|text", so Box &amp; text matches both the program's box
    ''' caption and the wording in one comparison.
    ''' </summary>
    Private Const Box As String = "Recipe To Go Message Box|"

    <TearDown>
    Public Sub CloseForms()
        ' DialogAction is cleared first, so an action left by a test that stopped early cannot be
        ' applied to a dialog opened while forms close.
        Harness.DialogAction = Nothing
        ' The open forms are copied with ToList because closing a form removes it from
        ' Application.OpenForms during the loop; frmMain is left to CloseMain, which answers No to
        ' its save question.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f IsNot Global.RecipeToGo1.My.MyProject.Forms.frmMain Then f.Close()
        Next
        Harness.CloseMain()
    End Sub

    ''' <summary>Clicks the cell of the row with the given title (column 1) as a user does.</summary>
    Private Shared Sub ClickCell(ByVal grid As DataGridView, ByVal title As String, ByVal column As Integer)
        ' Column 1 holds the recipe title; First throws when no row has it, which fails the test
        ' at once.
        Dim row As DataGridViewRow = grid.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(1).Value) = title)
        ' The event is raised through the protected OnCellContentClick method, as a mouse click on
        ' the cell does, and Raise then pumps 50 ms so the handler's work shows.
        Harness.Raise(grid, "OnCellContentClick", New DataGridViewCellEventArgs(column, row.Index))
    End Sub

    ''' <summary>Shows the main form with a stored recipe on its View tab.</summary>
    Private Shared Function ViewRecipe(ByVal title As String) As frmMain
        ' StoreRecipe gives each ingredient quantity "1" and unit "cup", so the printed and mailed
        ' recipe shows lines such as "1 cup green peas".
        Harness.StoreRecipe(title, "French", "Soup", False, "green peas", "mint")
        Dim f As frmMain = Harness.ShowMain()
        ClickCell(f.DataGridView_RecipeList, title, 1)
        Return f
    End Function

    ''' <summary>Previews with the next print preview dialog closed once a page rendered; prints with
    ''' the print dialog accepted; returns the text of the PDF that the printer stand-in wrote.</summary>
    Private Shared Function PreviewAndPrint(ByVal doc As Drawing.Printing.PrintDocument, ByVal preview As Action, ByVal print As Action, ByVal expected As String,
                                            Optional ByVal sheets As Integer = 1) As String
        ' pages counts PrintPage events over both preview and print, so after printing it holds
        ' the sum of the two.
        Dim pages As Integer
        AddHandler doc.PrintPage, Sub() pages += 1
        Dim closePreview As Action(Of Form) = Nothing
        ' Harness clears DialogAction before calling it, so when the preview is found before any
        ' page has rendered, closePreview sets itself again and the dialog is closed on a later
        ' timer tick.
        closePreview = Sub(d) If pages = 0 Then Harness.DialogAction = closePreview Else d.Close()
        Harness.DialogAction = closePreview
        preview()
        ' For example, with sheets = 2 the preview renders 2 pages, and printing adds 2 more, so
        ' the next check expects 4.
        Assert.AreEqual(sheets, pages, "pages previewed")
        ' The time is taken one second early, so a PDF whose write time falls in the same second
        ' as the print still counts as new.
        Dim since As Date = Now.AddSeconds(-1)
        Harness.DialogAction = Sub(d) d.AcceptButton.PerformClick()
        print()
        Assert.AreEqual(2 * sheets, pages, "pages printed")
        ' The PDFs are looked for in a PDF folder under the user's profile.
        Dim dir As String = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "PDF")
        ' The loop waits up to 300 rounds of 200 ms (about a minute, plus pdftotext time) for the
        ' file to appear.
        For i As Integer = 1 To 300
            For Each pdf As String In If(Directory.Exists(dir), Directory.GetFiles(dir, "*.pdf"), {})
                If File.GetLastWriteTime(pdf) >= since Then
                    ' -layout keeps the spacing of the page, and "-" sends the text to standard
                    ' output; it is read to the end before WaitForExit, so a full pipe cannot
                    ' block the process.
                    Dim p As Process = Process.Start(New ProcessStartInfo("pdftotext", "-layout """ & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                    Dim text As String = p.StandardOutput.ReadToEnd()
                    p.WaitForExit()
                    ' Only a PDF that holds the expected text is taken, so another new PDF in the
                    ' folder is skipped.
                    If text.Contains(expected) Then Return text
                End If
            Next
            Harness.Pump(200)
        Next
        ' Nothing is thrown here; the caller's Contains checks fail and show this text.
        Return "no PDF with " & expected
    End Function

    ''' <summary>The message received with the given subject.</summary>
    Private Shared Function Received(ByVal subject As String) As MimeKit.MimeMessage
        ' The in-process SMTP server is polled up to 50 times with 100 ms pumps, about 5 seconds
        ' in all.
        For i As Integer = 1 To 50
            Dim m As SmtpMessage = Harness.Smtp.ReceivedEmail.FirstOrDefault(Function(x) x.Subject = subject)
            ' The raw message data is parsed with MimeKit, which gives the address lists and
            ' HtmlBody that the tests check.
            If m IsNot Nothing Then Return MimeKit.MimeMessage.Load(New MemoryStream(Text.Encoding.UTF8.GetBytes(m.Data)))
            Harness.Pump(100)
        Next
        Return Nothing
    End Function

    ''' <summary>Sends again with TLS asked for: a server that offers none gets no message (and no password).</summary>
    Private Shared Sub RefusedWithoutTls(ByVal subject As TextBox, ByVal send As Button, ByVal sent As String)
        Harness.Messages.Clear()
        ' The setting is turned back off right after the click, so later sends in the fixture go
        ' without TLS.
        Global.RecipeToGo1.My.MySettings.Default("SmtpEnableSsl") = True
        subject.Text &= " again"
        send.PerformClick()
        Global.RecipeToGo1.My.MySettings.Default("SmtpEnableSsl") = False
        ' Exactly one box must appear and it must not be the success text; the wording of the
        ' refusal is not checked.
        Assert.That(Harness.Messages, Has.No.Member(Box & sent).And.Count.EqualTo(1))
        ' subject.Text now ends in " again", so this lookup cannot find the message that was
        ' accepted earlier.
        Assert.IsNull(Received(subject.Text))
    End Sub

    <Test>
    Public Sub PrintPreviewAndPrintTheViewedRecipe()
        ' The GUID suffix keeps the title unique, because all the fixture's tests share one
        ' database.
        Dim title As String = "Pea Soup " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim f As frmMain = ViewRecipe(title)
        ' Mono's ToolStripButton.PerformClick does not raise ItemClicked on its ToolStrip as a mouse click does.
        Dim text As String = PreviewAndPrint(f.PrintDocument1,
            Sub() Harness.Raise(f.ToolStrip1, "OnItemClicked", New ToolStripItemClickedEventArgs(f.PrintPreview_Toolbar_Button)),
            Sub() f.Print_FileMenu.PerformClick(), title)
        ' An empty Messages shows that neither preview nor print opened a message box.
        Assert.IsEmpty(Harness.Messages)
        StringAssert.Contains("1 cup green peas", text)
        StringAssert.Contains("1 cup mint", text)
    End Sub

    <Test>
    Public Sub EmailTheViewedRecipe()
        Dim title As String = "Pea Soup " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim f As frmMain = ViewRecipe(title)
        ' The assertion below expects the email form's subject to be filled in with the viewed
        ' recipe's title.
        f.Email_FileMenu.PerformClick()
        Dim mail As frmEmailRecipe = Global.RecipeToGo1.My.MyProject.Forms.frmEmailRecipe
        Assert.AreEqual(title, mail.txtSubject.Text)
        mail.cboFrom.Text = "cook@example.org"
        mail.cboTo.Text = "friend@example.org"
        mail.cboCc.Text = "aunt@example.org"
        ' The line break typed here must come out as <br/> in the HTML body, as checked below.
        mail.RtxtMessage.Text = "Try this" & vbLf & "tonight"
        mail.cmdSend.PerformClick()
        ' ShowMain cleared Messages, so the success box must be the only box shown during the
        ' whole send.
        Assert.AreEqual({Box & "Recipe email sent."}, Harness.Messages)
        Dim m As MimeKit.MimeMessage = Received(title)
        Assert.AreEqual({"cook@example.org"}, m.From.Mailboxes.Select(Function(a) a.Address))
        Assert.AreEqual({"friend@example.org"}, m.To.Mailboxes.Select(Function(a) a.Address))
        Assert.AreEqual({"aunt@example.org"}, m.Cc.Mailboxes.Select(Function(a) a.Address))
        StringAssert.StartsWith("Try this<br/>tonight<br/>", m.HtmlBody)
        StringAssert.Contains("<u>" & title & "</u>", m.HtmlBody)
        StringAssert.Contains("1 cup green peas", m.HtmlBody)
        RefusedWithoutTls(mail.txtSubject, mail.cmdSend, "Recipe email sent.")
    End Sub

    <Test>
    Public Sub PrintAndEmailNeedAViewedRecipeAndBothAddresses()
        Dim f As frmMain = Harness.ShowMain()
        ' On a freshly shown main form no recipe is viewed, so each of these three menu items only
        ' shows its refusal box.
        f.PrintPreview_FileMenu.PerformClick()
        f.Print_FileMenu.PerformClick()
        f.Email_FileMenu.PerformClick()
        ' frmMain's boxes have no caption of their own (its recipetogoMsgBox is never set).
        Assert.AreEqual({"There is no selected recipe to print preview.", "There is no selected recipe to print.",
                         "There is no selected recipe to email."}, Harness.Messages.Select(Function(b) b.Split("|"c)(1)))
        Dim r As frmEmailRecipe = Global.RecipeToGo1.My.MyProject.Forms.frmEmailRecipe
        Dim g As RTG_frmEmailGroceryList = Global.RecipeToGo1.My.MyProject.Forms.RTG_frmEmailGroceryList
        ' Both email forms get the same checks; each array holds the From box, the To box and the
        ' Send button.
        For Each c As Control() In {New Control() {r.cboFrom, r.cboTo, r.cmdSend}, New Control() {g.cboFrom, g.cboTo, g.cmdSend}}
            Harness.Messages.Clear()
            c(0).FindForm().Show()
            ' An empty From is refused first; then a From is filled in and an empty To is refused,
            ' giving two boxes in that order.
            c(0).Text = ""
            CType(c(2), Button).PerformClick()
            c(0).Text = "cook@example.org"
            c(1).Text = ""
            CType(c(2), Button).PerformClick()
            Assert.AreEqual({Box & "You must enter a From email address.", Box & "You must enter a To email address."}, Harness.Messages)
        Next
    End Sub

    <Test>
    Public Sub SaveAndDeleteFromAndToAddresses()
        ' Random addresses cannot already be saved, so both the save and the delete checks start
        ' from a known state.
        Dim from As String = Guid.NewGuid().ToString("N") & "@example.org"
        Dim [to] As String = Guid.NewGuid().ToString("N") & "@example.org"
        Harness.ShowMain()
        Dim mail As frmEmailRecipe = Global.RecipeToGo1.My.MyProject.Forms.frmEmailRecipe
        mail.Show()
        Harness.Pump()
        mail.cboFrom.Text = from
        mail.cmdSave_From.PerformClick()
        mail.cboTo.Text = [to]
        mail.cmdSave_To.PerformClick()
        Assert.IsEmpty(Harness.Messages)
        ' Saved From addresses appear in cboBcc's list and saved To addresses in cboCc's list.
        Assert.That(mail.cboBcc.Items, Has.Member(from))
        Assert.That(mail.cboCc.Items, Has.Member([to]))
        Dim froms As New RecipeToGoDataSet.RTG_FromEmailsDataTable, tos As New RecipeToGoDataSet.RTG_ToEmailsDataTable
        ' Filling new tables through the form's adapters reads the database again, showing the
        ' save reached it and not just the combo boxes.
        mail.RTG_FromEmailsTableAdapter.Fill(froms)
        mail.RTG_ToEmailsTableAdapter.Fill(tos)
        Assert.IsNotNull(froms.FindByFromEmails(from))
        Assert.IsNotNull(tos.FindByToEmails([to]))

        ' A saved address is offered again by a newly opened form; Delete asks first and removes it.
        mail.Close()
        ' Once the closed form is disposed, My.Forms returns a new instance, which has to load the
        ' saved addresses itself.
        Harness.Pump()
        mail = Global.RecipeToGo1.My.MyProject.Forms.frmEmailRecipe
        mail.Show()
        Harness.Pump()
        Assert.That(mail.cboBcc.Items, Has.Member(from))
        mail.cboFrom.Text = from
        ' Yes is queued before each delete, and the harness dequeues it to answer that delete's
        ' confirmation box.
        Harness.Answers.Enqueue(MsgBoxResult.Yes)
        mail.cmdDelete_From.PerformClick()
        mail.cboTo.Text = [to]
        Harness.Answers.Enqueue(MsgBoxResult.Yes)
        mail.cmdDelete_To.PerformClick()
        Assert.That(mail.cboBcc.Items, Has.No.Member(from))
        Assert.That(mail.cboCc.Items, Has.No.Member([to]))
        mail.RTG_FromEmailsTableAdapter.Fill(froms)
        mail.RTG_ToEmailsTableAdapter.Fill(tos)
        Assert.IsNull(froms.FindByFromEmails(from))
        Assert.IsNull(tos.FindByToEmails([to]))

        ' Nothing typed, or an address never saved, is refused.
        mail.cboFrom.Text = ""
        mail.cmdSave_From.PerformClick()
        mail.cboTo.Text = from
        ' This address was never saved as a To address, so Delete refuses it without asking for
        ' confirmation, as the expected list shows.
        mail.cmdDelete_To.PerformClick()
        ' The expected order is the two confirmations, then the refused save, then the refused
        ' delete.
        Assert.AreEqual({Box & "Are you sure you want to delete email address?", Box & "Are you sure you want to delete email address?",
                         Box & "Please enter an email address in the 'From' field before saving.", Box & "There is no saved email address to delete."}, Harness.Messages)
    End Sub

    <Test>
    Public Sub GroceryListOfTwoRecipesIsPrintedAndEmailed()
        Dim soup As String = "Bean Soup " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Dim salad As String = "Egg Salad " & Guid.NewGuid().ToString("N").Substring(0, 8)
        ' The title holds %, [ ] and *, which have special meaning in row filter patterns; the
        ' search must still find exactly this one recipe.
        Dim other As String = "Rice 100% [Brown]* " & Guid.NewGuid().ToString("N").Substring(0, 8)
        Harness.StoreRecipe(soup, "Mexican", "Soup", False, "black beans", "onion")
        Harness.StoreRecipe(salad, "French", "Salad", False, "eggs")
        Harness.StoreRecipe(other, "Oriental", "Side Dish", False, "rice")
        Dim f As frmMain = Harness.ShowMain()
        f.GroceryList_FileMenu.PerformClick()
        Harness.Pump()
        Dim g As GroceryList = Global.RecipeToGo1.My.MyProject.Forms.GroceryList
        g.txtSeekRecipe_TabRecipeList.Text = other
        Assert.AreEqual(1, g.TblRTGRECIPEMAINBindingSource.Count)
        g.txtSeekRecipe_TabRecipeList.Text = ""
        ' Clicking column 5 adds a recipe to the list; soup is clicked twice but is listed once.
        For Each title As String In {soup, other, salad, soup}
            ClickCell(g.DataGridView_RecipeList, title, 5)
        Next
        Assert.AreEqual({soup, other, salad}, g.lstBoxRecipeList.Items)
        g.lstBoxRecipeList.SelectedItem = other
        ' Double-clicking the selected item removes it from the list.
        Harness.Raise(g.lstBoxRecipeList, "OnDoubleClick", EventArgs.Empty)
        Assert.AreEqual({soup, salad}, g.lstBoxRecipeList.Items)
        g.cmdReturnGroceryList.PerformClick()
        ' Each line is "ingredient   qty   uom" and ends with vbNewLine, with the recipes kept in
        ' list order: soup first, then salad.
        Assert.AreEqual("black beans   1   cup" & vbNewLine & "onion   1   cup" & vbNewLine & "eggs   1   cup" & vbNewLine, g.RtxtGroceryList.Text)

        Dim text As String = PreviewAndPrint(g.PrintDocument1, Sub() g.cmdPrintPreview.PerformClick(), Sub() g.cmdPrint.PerformClick(), "black beans")
        StringAssert.Contains("Grocery List", text)
        StringAssert.Contains("onion", text)
        StringAssert.Contains("eggs", text)

        g.cmdEmailGroceryList.PerformClick()
        Dim mail As RTG_frmEmailGroceryList = Global.RecipeToGo1.My.MyProject.Forms.RTG_frmEmailGroceryList
        Dim subject As String = "Grocery List"
        Assert.AreEqual(subject, mail.txtSubject.Text)
        ' The GUID makes the subject unique, so Received cannot pick up a message sent by another
        ' test.
        subject &= " " & Guid.NewGuid().ToString("N")
        mail.txtSubject.Text = subject
        mail.cboFrom.Text = "cook@example.org"
        mail.cboTo.Text = "shopper@example.org"
        mail.cmdSend.PerformClick()
        Assert.AreEqual({Box & "Grocery list email sent."}, Harness.Messages)
        Dim m As MimeKit.MimeMessage = Received(subject)
        Assert.AreEqual({"shopper@example.org"}, m.To.Mailboxes.Select(Function(a) a.Address))
        ' In the HTML body, each list line ends with a CR followed by <br/>.
        StringAssert.Contains("black beans   1   cup" & vbCr & "<br/>onion   1   cup" & vbCr & "<br/>eggs   1   cup" & vbCr & "<br/>", m.HtmlBody)
        RefusedWithoutTls(mail.txtSubject, mail.cmdSend, "Grocery list email sent.")

        ' A list longer than a page goes on over a second page.
        g.RtxtGroceryList.Text = String.Join(vbNewLine, Enumerable.Range(1, 80).Select(Function(i) "salt " & i & "   1   cup"))
        ' Eighty lines do not fit on one page, so preview and print must each render 2 pages and
        ' the text must reach "salt 80".
        text = PreviewAndPrint(g.PrintDocument1, Sub() g.cmdPrintPreview.PerformClick(), Sub() g.cmdPrint.PerformClick(), "salt 80", 2)
        ' The trailing space tells "salt 1" apart from "salt 10" to "salt 19", showing the first
        ' page was printed too.
        StringAssert.Contains("salt 1 ", text)
    End Sub

    <Test>
    Public Sub EmptyGroceryListIsNotPrintedOrEmailed()
        ' A freshly opened GroceryList has an empty list, so all three buttons must refuse.
        Harness.ShowMain().GroceryList_FileMenu.PerformClick()
        Dim g As GroceryList = Global.RecipeToGo1.My.MyProject.Forms.GroceryList
        g.cmdPrintPreview.PerformClick()
        g.cmdPrint.PerformClick()
        g.cmdEmailGroceryList.PerformClick()
        Assert.AreEqual({Box & "There is no grocery list items to print preview.", Box & "There is no grocery list items to print.",
                         Box & "There is no grocery list items to email."}, Harness.Messages)
    End Sub
End Class
