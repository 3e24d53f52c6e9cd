''' <summary>
''' Emails the recipe shown on frmMain as an HTML message and keeps two saved address lists in the
''' RecipeToGoDataSet2 tables RTG_FromEmails and RTG_ToEmails. On load, both tables are filled
''' through their table adapters. Saved From addresses become the Bcc choices and saved To addresses
''' become the Cc choices. Each save or delete button changes one row, writes it to the database at
''' once with the adapter's Update, and then rebuilds the matching Cc or Bcc list from the table.
''' Sending builds the body from the typed message plus frmMain's view fields and hands it to an
''' SmtpClient configured from My.Settings, while every handler except the two close buttons reports
''' errors by jumping to an L1 label that shows Err.Description and resumes at its exit.
''' </summary>
Public Class frmEmailRecipe
    ''' <summary>
    ''' Caption for the form's validation, confirmation and success boxes; the boxes raised from the
    ''' L1 error handlers use the default caption.
    ''' </summary>
    Dim recipetogoMsgBox As String = "Recipe To Go Message Box"
    ''' <summary>
    ''' HTML break added after each line of the typed message, because an HTML body ignores plain
    ''' newline characters.
    ''' </summary>
    Dim strLineBreak As String = "<br/>"
    ''' <summary>
    ''' Validates the From and To fields, builds the body and sends it synchronously, so the form
    ''' waits until the server answers or the timeout runs out.
    ''' </summary>
    Private Sub cmdSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSend.Click
        Dim strInput As String
        Dim strOutput As String
        Dim Index As Integer
        Dim strLines() As String
        ' From here on, any error jumps to L1, which shows it and resumes at L0 so the client and
        ' message are disposed; examples are a malformed address rejected by MailAddress or a
        ' failed Send.
        On Error GoTo L1
        Dim ss As Net.Mail.SmtpClient
        Dim m As New Net.Mail.MailMessage

        'make html message style
        'Replace line breaks with <br/> to put in new lines
        'change message label to html as you embed it with html tags
        strInput = Me.RtxtMessage.Text
        ' A RichTextBox stores its line breaks as line feeds, so splitting on Lf gives one piece
        ' per line: "Hi" Lf "Enjoy" yields two pieces, and strOutput becomes "Hi<br/>Enjoy<br/>".
        strLines = strInput.Split(ControlChars.Lf)
        ' strOutput starts as Nothing, which the & operator treats as an empty string; an empty
        ' message still gives one piece, so the body then opens with a single break.
        For Index = 0 To UBound(strLines)
            strOutput = strOutput & strLines(Index) & strLineBreak
        Next

        ' Required because the body below is markup; without it the tags would arrive as literal
        ' text.
        m.IsBodyHtml = True 'set the message to html in format
        ' Only a blank field is rejected here; a nonblank but malformed address makes the
        ' MailAddress constructor throw, and control goes to L1.
        If cboFrom.Text = "" Then
            MsgBox("You must enter a From email address.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, recipetogoMsgBox)
            Me.cboFrom.Focus()
            Exit Sub
        Else
            m.From = New Net.Mail.MailAddress(Me.cboFrom.Text)
        End If
        If cboTo.Text = "" Then
            MsgBox("You must enter a To email address.", MsgBoxStyle.OkOnly + MsgBoxStyle.Exclamation, recipetogoMsgBox)
            Me.cboTo.Focus()
            Exit Sub
        Else
            ' The whole combo text becomes one MailAddress, so the message has exactly one To
            ' recipient.
            m.To.Add(New Net.Mail.MailAddress(Me.cboTo.Text))
        End If

        ' Cc and Bcc are optional, and each takes one address from its combo text.
        If cboCc.Text <> "" Then
            m.CC.Add(New Net.Mail.MailAddress(Me.cboCc.Text))
        End If
        If Me.cboBcc.Text <> "" Then
            m.Bcc.Add(New Net.Mail.MailAddress(Me.cboBcc.Text))
        End If

        m.[Subject] = Me.txtSubject.Text
        ' The body is the message lines followed by a four-column table read from frmMain's view
        ' controls at send time: the title, then the category, type, serves and time headers with
        ' their values, then the comments, then ingredients in the left two columns beside
        ' directions in the right two. Each of the 22 ingredient slots joins quantity, unit,
        ' ingredient and note with spaces, and the whole block is lowercased. The vbCrLf pairs do
        ' not render in HTML, so the <br/> after slots 1 to 21 makes the line breaks, and an empty
        ' slot still adds a blank line.
        m.Body = strOutput &
                 "<br/><table style='border:2px solid #FF6600' cellspacing=7>" &
                 "<tr><td colspan=4 align=center><h2><u>" & frmMain.lblRECIPE_TITLE_View.Text & "</u></h2></td></tr>" &
                 "<tr><td bgcolor=#FFBB77><b>Recipe Category:</b></td><td bgcolor=#FFBB77><b>Recipe Type:</b></td><td bgcolor=#FFBB77><b>Serves:</b></td><td bgcolor=#FFBB77><b>Prep./Cook Time:</b></td></tr>" &
                 "<tr><td><font size=3>" & frmMain.lblCATEGORY_View.Text & "</font></td><td><font size=3>" & frmMain.lblRECIPE_TYPE_View.Text & "</font></td><td align=center><font size=3>" & frmMain.lblSERVES_View.Text & "</font></td><td align=center><font size=3>" & frmMain.lblPREP_TIME_View.Text & "</font></td></tr>" &
                 "<tr><td bgcolor=#FFBB77><b>Comments:</b></td><td></td><td></td><td></td></tr>" &
                 "<tr><td colspan=4 bgcolor=#EFEFEF><font size=3>" & frmMain.RtxtComments_View.Text & "</font></td></tr>" &
                 "<tr><td bgcolor=#FFBB77><b>Ingredients:</b></td><td></td><td bgcolor=#FFBB77><b>Directions:</b></td><td></td></tr>" &
                 "<tr><td width=200 valign=top colspan=2 bgcolor=#EFEFEF><font size=3>" &
                 LCase(frmMain.txtView_Qty1.Text & " " & frmMain.txtView_UOM1.Text & " " & frmMain.txtView_Ingredient1.Text & " " & frmMain.txtView_Note1.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty2.Text & " " & frmMain.txtView_UOM2.Text & " " & frmMain.txtView_Ingredient2.Text & " " & frmMain.txtView_Note2.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty3.Text & " " & frmMain.txtView_UOM3.Text & " " & frmMain.txtView_Ingredient3.Text & " " & frmMain.txtView_Note3.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty4.Text & " " & frmMain.txtView_UOM4.Text & " " & frmMain.txtView_Ingredient4.Text & " " & frmMain.txtView_Note4.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty5.Text & " " & frmMain.txtView_UOM5.Text & " " & frmMain.txtView_Ingredient5.Text & " " & frmMain.txtView_Note5.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty6.Text & " " & frmMain.txtView_UOM6.Text & " " & frmMain.txtView_Ingredient6.Text & " " & frmMain.txtView_Note6.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty7.Text & " " & frmMain.txtView_UOM7.Text & " " & frmMain.txtView_Ingredient7.Text & " " & frmMain.txtView_Note7.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty8.Text & " " & frmMain.txtView_UOM8.Text & " " & frmMain.txtView_Ingredient8.Text & " " & frmMain.txtView_Note8.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty9.Text & " " & frmMain.txtView_UOM9.Text & " " & frmMain.txtView_Ingredient9.Text & " " & frmMain.txtView_Note9.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty10.Text & " " & frmMain.txtView_UOM10.Text & " " & frmMain.txtView_Ingredient10.Text & " " & frmMain.txtView_Note10.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty11.Text & " " & frmMain.txtView_UOM11.Text & " " & frmMain.txtView_Ingredient11.Text & " " & frmMain.txtView_Note11.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty12.Text & " " & frmMain.txtView_UOM12.Text & " " & frmMain.txtView_Ingredient12.Text & " " & frmMain.txtView_Note12.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty13.Text & " " & frmMain.txtView_UOM13.Text & " " & frmMain.txtView_Ingredient13.Text & " " & frmMain.txtView_Note13.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty14.Text & " " & frmMain.txtView_UOM14.Text & " " & frmMain.txtView_Ingredient14.Text & " " & frmMain.txtView_Note14.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty15.Text & " " & frmMain.txtView_UOM15.Text & " " & frmMain.txtView_Ingredient15.Text & " " & frmMain.txtView_Note15.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty16.Text & " " & frmMain.txtView_UOM16.Text & " " & frmMain.txtView_Ingredient16.Text & " " & frmMain.txtView_Note16.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty17.Text & " " & frmMain.txtView_UOM17.Text & " " & frmMain.txtView_Ingredient17.Text & " " & frmMain.txtView_Note17.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty18.Text & " " & frmMain.txtView_UOM18.Text & " " & frmMain.txtView_Ingredient18.Text & " " & frmMain.txtView_Note18.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty19.Text & " " & frmMain.txtView_UOM19.Text & " " & frmMain.txtView_Ingredient19.Text & " " & frmMain.txtView_Note19.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty20.Text & " " & frmMain.txtView_UOM20.Text & " " & frmMain.txtView_Ingredient20.Text & " " & frmMain.txtView_Note20.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty21.Text & " " & frmMain.txtView_UOM21.Text & " " & frmMain.txtView_Ingredient21.Text & " " & frmMain.txtView_Note21.Text & vbCrLf & vbCrLf & "<br/>" &
                               frmMain.txtView_Qty22.Text & " " & frmMain.txtView_UOM22.Text & " " & frmMain.txtView_Ingredient22.Text & " " & frmMain.txtView_Note22.Text & vbCrLf & vbCrLf) &
                               "</font></td><td width=200 valign=top  colspan=2 bgcolor=#EFEFEF><font size=3>" & frmMain.RtxtDirections_View.Text & "</font></td></tr>" &
                 "</table><br/>" &
                 "<b>Download and get your own free recipe program here:</b><a href=""http://www.cookbook-app.example/index-RTG-AppMain.php"" target=""_top""><br/>Free Recipe To Go Program</a><br/><br/>" &
                 "Paste the link below into your web browser if the above link doesn't work.<br/>""<b>http://www.cookbook-app.example/index-RTG-AppMain.php</b>""" &
                  "<br/>"

        ' The client is created only after validation passes; an error raised before this line
        ' reaches L0 with ss still Nothing, which is why the cleanup checks it.
        ss = New Net.Mail.SmtpClient()
        With ss
            .Host = My.Settings.RecipeSmtpHost
            ' Default credentials are turned off so that the user name and password from
            ' My.Settings are the ones sent to the server.
            .UseDefaultCredentials = False
            .Credentials = New System.Net.NetworkCredential(My.Settings.RecipeSmtpUser, My.Settings.RecipeSmtpPassword)
            .EnableSsl = My.Settings.SmtpEnableSsl
            .Port = My.Settings.SmtpPort 'Default port 25
            ' Timeout is in milliseconds, so 30000 gives the server 30 seconds before Send throws
            ' and control moves to L1.
            .Timeout = 30000
            .Send(m)
        End With
        ' Reached only when Send returns without error; on failure the L1 box appears instead.
        MsgBox("Recipe email sent.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, recipetogoMsgBox)
L0:
        ' Shared cleanup for both the success path and the error path, since the handler's Resume
        ' L0 lands here.
        If ss IsNot Nothing Then ss.Dispose()
        m.Dispose()
        Exit Sub
L1:
        MsgBox(Err.Description)
        Resume L0
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the typed From address as a new row and writes it to the database immediately, then
    ''' rebuilds the Bcc list, which is where saved From addresses are offered.
    ''' </summary>
    Private Sub cmdSave_From_Click(sender As System.Object, e As System.EventArgs) Handles cmdSave_From.Click
        Dim A As Integer
        Dim emailFrom As RecipeToGoDataSet.RTG_FromEmailsRow
        'Add From Email address to current data row
        On Error GoTo L1
        If cboFrom.Text = "" Then
            MsgBox("Please enter an email address in the 'From' field before saving.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, recipetogoMsgBox)
            Me.cboFrom.Focus()

        Else
            ' The delete handler's FindByFromEmails shows that FromEmails is the table's key, so
            ' saving an address that is already stored raises a constraint error when the row is
            ' added, and the L1 box reports it.
            emailFrom = Me.RecipeToGoDataSet2.RTG_FromEmails.NewRTG_FromEmailsRow
            emailFrom.FromEmails = Me.cboFrom.Text
            Me.RecipeToGoDataSet2.RTG_FromEmails.Rows.Add(emailFrom)
            ' Update with a single row sends only that row's insert, and after it succeeds the
            ' adapter accepts the change, so the row stays in the table as unchanged.
            Me.RTG_FromEmailsTableAdapter.Update(emailFrom)
            'Refresh Bcc combobox with the saved From addresses
            Me.cboBcc.Items.Clear()
            ' The list is rebuilt from every row of the table, so the new address appears among
            ' the Bcc choices in table order.
            For A = 0 To Me.RecipeToGoDataSet2.RTG_FromEmails.Count - 1
                Me.cboBcc.Items.Add(Me.RecipeToGoDataSet2.RTG_FromEmails.Rows(A).Item("FromEmails"))
            Next
        End If
L0:
        Exit Sub
L1:
        MsgBox(Err.Description)
        Resume L0
    End Sub

    ''' <summary>
    ''' Both tables are filled before the loops below read them; cboTo is blanked so that no To
    ''' address is preselected.
    ''' </summary>
    Private Sub frmEmailRecipe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim A As Integer
        Dim B As Integer
        On Error GoTo L1
        'Load email into combo boxes from database
        Me.RTG_ToEmailsTableAdapter.Fill(Me.RecipeToGoDataSet2.RTG_ToEmails)
        Me.RTG_FromEmailsTableAdapter.Fill(Me.RecipeToGoDataSet2.RTG_FromEmails)
        Me.cboTo.Text = ""
        ' Saved From addresses go to Bcc and saved To addresses go to Cc, the same pairing that
        ' the save and delete handlers rebuild.
        For A = 0 To Me.RecipeToGoDataSet2.RTG_FromEmails.Count - 1
            Me.cboBcc.Items.Add(Me.RecipeToGoDataSet2.RTG_FromEmails.Rows(A).Item("FromEmails"))
        Next
        For B = 0 To Me.RecipeToGoDataSet2.RTG_ToEmails.Count - 1
            Me.cboCc.Items.Add(Me.RecipeToGoDataSet2.RTG_ToEmails.Rows(B).Item("ToEmails"))
        Next
L0:
        Exit Sub
L1:
        MsgBox(Err.Description)
        Resume L0
    End Sub

    ''' <summary>
    ''' Deletes the saved From row whose key matches cboFrom's exact text, after confirmation, and
    ''' rebuilds the Bcc list whether or not the user confirmed.
    ''' </summary>
    Private Sub cmdDelete_From_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete_From.Click
        Dim delFrom As RecipeToGoDataSet.RTG_FromEmailsRow
        Dim A As Integer
        Dim B As Integer
        On Error GoTo L1
        ' Returns Nothing when the text is blank or was never saved, which leads to the message
        ' below rather than an error.
        delFrom = Me.RecipeToGoDataSet2.RTG_FromEmails.FindByFromEmails(Me.cboFrom.Text)
        If delFrom Is Nothing Then
            MsgBox("There is no saved email address to delete.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, recipetogoMsgBox)
            Me.cboFrom.Focus()
        Else
            ' MsgBox returns a MsgBoxResult that is compared with vbYes; any other answer leaves
            ' the row untouched.
            A = MsgBox("Are you sure you want to delete email address?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, recipetogoMsgBox)
            If A = vbYes Then
                ' Delete only marks the row; Update then removes it from the database, and the
                ' accepted change drops it from the table before the Bcc list is rebuilt.
                delFrom.Delete()
                Me.RTG_FromEmailsTableAdapter.Update(delFrom)
                Me.cboFrom.Text = ""
            End If
            'Refresh Bcc combobox with the saved From addresses
            Me.cboBcc.Items.Clear()
            For B = 0 To Me.RecipeToGoDataSet2.RTG_FromEmails.Count - 1
                Me.cboBcc.Items.Add(Me.RecipeToGoDataSet2.RTG_FromEmails.Rows(B).Item("FromEmails"))
            Next
        End If
L0:
        Exit Sub
L1:
        MsgBox(Err.Description)
        Resume L0
    End Sub

    ''' <summary>
    ''' Same steps as cmdSave_From_Click, applied to the To table and refreshing the Cc list
    ''' instead.
    ''' </summary>
    Private Sub cmdSave_To_Click(sender As System.Object, e As System.EventArgs) Handles cmdSave_To.Click
        Dim A As Integer
        Dim emailTo As RecipeToGoDataSet.RTG_ToEmailsRow
        'Add To Email address to current data row
        On Error GoTo L1
        If cboTo.Text = "" Then
            MsgBox("Please enter an email address in the 'To' field before saving.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, recipetogoMsgBox)
            Me.cboTo.Focus()

        Else
            emailTo = Me.RecipeToGoDataSet2.RTG_ToEmails.NewRTG_ToEmailsRow
            emailTo.ToEmails = Me.cboTo.Text
            Me.RecipeToGoDataSet2.RTG_ToEmails.Rows.Add(emailTo)
            ' Writes just this new row to the database; no other pending change in the table is
            ' sent.
            Me.RTG_ToEmailsTableAdapter.Update(emailTo)
            'Refresh Cc combobox with the saved To addresses
            Me.cboCc.Items.Clear()
            For A = 0 To Me.RecipeToGoDataSet2.RTG_ToEmails.Count - 1
                Me.cboCc.Items.Add(Me.RecipeToGoDataSet2.RTG_ToEmails.Rows(A).Item("ToEmails"))
            Next
        End If
L0:
        Exit Sub
L1:
        MsgBox(Err.Description)
        Resume L0
    End Sub

    ''' <summary>
    ''' Same steps as cmdDelete_From_Click, applied to cboTo and the To table, and rebuilding the Cc
    ''' list.
    ''' </summary>
    Private Sub cmdDelete_To_Click(sender As System.Object, e As System.EventArgs) Handles cmdDelete_To.Click
        Dim delTo As RecipeToGoDataSet.RTG_ToEmailsRow 'Declare row record object
        Dim A As Integer
        Dim B As Integer
        On Error GoTo L1
        ' This is an exact key match on cboTo's text; Nothing leads to the no-address message.
        delTo = Me.RecipeToGoDataSet2.RTG_ToEmails.FindByToEmails(Me.cboTo.Text)
        If delTo Is Nothing Then
            MsgBox("There is no saved email address to delete.", MsgBoxStyle.OkOnly + MsgBoxStyle.Information, recipetogoMsgBox)
            Me.cboTo.Focus()
        Else
            A = MsgBox("Are you sure you want to delete email address?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, recipetogoMsgBox)
            If A = vbYes Then
                delTo.Delete()
                ' Sends the deletion to the database, and cboTo is then cleared so it no longer
                ' shows the removed address.
                Me.RTG_ToEmailsTableAdapter.Update(delTo)
                Me.cboTo.Text = ""
            End If
            'Refresh Cc combobox with the saved To addresses
            Me.cboCc.Items.Clear()
            For B = 0 To Me.RecipeToGoDataSet2.RTG_ToEmails.Count - 1
                Me.cboCc.Items.Add(Me.RecipeToGoDataSet2.RTG_ToEmails.Rows(B).Item("ToEmails"))
            Next
        End If
L0:
        Exit Sub
L1:
        MsgBox(Err.Description)
        Resume L0
    End Sub

    ''' <summary>
    ''' Whenever this binding source's list changes, including the adds and deletes above, its
    ''' position moves to the last item, so after an add the current item is the newest row.
    ''' </summary>
    Private Sub RTGFromEmailsBindingSource_ListChanged(sender As System.Object, e As System.ComponentModel.ListChangedEventArgs) Handles RTGFromEmailsBindingSource.ListChanged
        On Error GoTo L1
        Me.RTGFromEmailsBindingSource.MoveLast()
L0:
        Exit Sub
L1:
        MsgBox(Err.Description)
        Resume L0
    End Sub

    ''' <summary>
    ''' Same behaviour as the From handler, applied to the To binding source.
    ''' </summary>
    Private Sub RTGToEmailsBindingSource_ListChanged(sender As System.Object, e As System.ComponentModel.ListChangedEventArgs) Handles RTGToEmailsBindingSource.ListChanged
        On Error GoTo L1
        Me.RTGToEmailsBindingSource.MoveLast()
L0:
        Exit Sub
L1:
        MsgBox(Err.Description)
        Resume L0
    End Sub

    ''' <summary>
    ''' Identical to cmdCancel_Click; both buttons only close the form.
    ''' </summary>
    Private Sub cmdClose_Click(sender As System.Object, e As System.EventArgs) Handles cmdClose.Click
        Try
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
