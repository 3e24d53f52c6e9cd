' Emails the grocery list as an HTML message and keeps two saved-address tables, one for From
' addresses and one for To addresses, through a typed dataset and its table adapters. On load,
' both tables are filled, and their addresses populate the Bcc and Cc drop-downs. The save and
' delete buttons each write a single row through an adapter and then rebuild the matching
' drop-down. The send button turns the message text and the GroceryList form's text into HTML
' lines, checks the addresses and sends through an SMTP client configured from application
' settings. Each handler sends its errors to an ErrorTrap label that shows Err.Description and
' resumes at ExitHere.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Net.Mail


Public Class RTG_frmEmailGroceryList
    ''' <summary>
    ''' Caption used for every message box on this form.
    ''' </summary>
    Dim recipetogoMsgBox As String = "Recipe To Go Message Box"
    ''' <summary>
    ''' Appended after each text line because the body is sent as HTML, where plain newlines would
    ''' collapse into spaces.
    ''' </summary>
    Dim strLineBreak As String = "<br/>"

    ''' <summary>
    ''' Errors go to ErrorTrap, which resumes at ExitHere so the message and client are still
    ''' disposed; MailAddress raises on a malformed address and Send raises on SMTP failure.
    ''' </summary>
    Private Sub cmdSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSend.Click
        On Error GoTo ErrorTrap

        Dim SmtpMail As SmtpClient
        Dim myMailMessage As New MailMessage
        Dim strMessage As String
        Dim x As Integer, y As Integer
        Dim strMessageArray() As String
        Dim strGroceryArray() As String
        Dim strWithBreak1 As String
        Dim strWithBreak2 As String

        strMessage = RtxtMessage.Text
        ' Rich text boxes separate lines with a line feed alone, so splitting on vbLf gives one
        ' entry per line.
        strMessageArray = strMessage.Split(vbLf)

        Dim strGroceryItems As String = GroceryList.RtxtGroceryList.Text
        strGroceryArray = strGroceryItems.Split(vbLf)

        ' For example, "Hi" & vbLf & "See list" becomes "Hi<br/>See list<br/>"; a trailing newline
        ' adds an empty entry and therefore one extra break.
        For x = 0 To UBound(strMessageArray)
            strWithBreak1 = strWithBreak1 & strMessageArray(x) & strLineBreak
        Next

        For y = 0 To UBound(strGroceryArray)
            strWithBreak2 = strWithBreak2 & strGroceryArray(y) & strLineBreak
        Next

        ' Without this flag the br tags and the table would arrive as literal text.
        myMailMessage.IsBodyHtml = True

        ' Validation runs after the body strings are built; the GoTo skips sending but still
        ' reaches the disposal at ExitHere.
        If cboFrom.Text = "" Then
            MsgBox("You must enter a From email address.", vbExclamation, recipetogoMsgBox)
            cboFrom.Focus()
            GoTo ExitHere
        Else
            myMailMessage.From = New MailAddress(cboFrom.Text)
        End If

        If cboTo.Text = "" Then
            MsgBox("You must enter a To email address.", vbExclamation, recipetogoMsgBox)
            cboTo.Focus()
            GoTo ExitHere
        Else
            myMailMessage.To.Add(New MailAddress(cboTo.Text))
        End If

        ' Cc and Bcc are optional and take at most one address each.
        If cboCc.Text <> "" Then
            myMailMessage.CC.Add(New MailAddress(cboCc.Text))
        End If
        If cboBcc.Text <> "" Then
            myMailMessage.Bcc.Add(New MailAddress(cboBcc.Text))
        End If

        myMailMessage.Subject = txtSubject.Text

        ' The message lines come first, then the grocery lines inside a bordered one-cell table
        ' with a grey background, then a footer and a download link given both as an anchor and as
        ' plain text.
        myMailMessage.Body = strWithBreak1 & "<br/>" & "<table style='border:1px solid #000000' cellspacing=7><tr><td><h3><u>Grocery List</u></h2></td></tr><tr><td bgcolor=#EFEFEF><font size=3>" & strWithBreak2 & "</font></td></tr>" & _
        "<tr><td align=""right""><font size=2>RTG ©</font></td></tr></table><br/><b>Download and get your own free recipe program here:</b><a href=""http://www.cookbookapp.example/index-RTG-AppMain.php"" target=""_top""><br/>Free Recipe To Go Program</a><br/><br/>" & _
        "Paste the link below into your web browser if the above link doesn't work.<br/>" & _
        """<b>http://www.cookbookapp.example/index-RTG-AppMain.php</b>""" & "<br/>"


        ' Default credentials are turned off so that the user and password from settings are the
        ' ones sent to the host.
        SmtpMail = New SmtpClient
        With SmtpMail
            .Host = My.Settings.GroceryListSmtpHost
            .UseDefaultCredentials = False
            .Credentials = New System.Net.NetworkCredential(My.Settings.GroceryListSmtpUser, My.Settings.GroceryListSmtpPassword)
            .EnableSsl = My.Settings.SmtpEnableSsl
            .Port = My.Settings.SmtpPort
            ' The value is in milliseconds, so a send that runs past 30 seconds fails into
            ' ErrorTrap.
            .Timeout = 30000
            .Send(myMailMessage)
        End With
        MsgBox("Grocery list email sent.", vbInformation, recipetogoMsgBox)
ExitHere:
        ' SmtpMail is still Nothing when validation or an earlier error stops the method before
        ' the client is created.
        If Not SmtpMail Is Nothing Then SmtpMail.Dispose()
        myMailMessage.Dispose()
        Exit Sub

ErrorTrap:
        MsgBox(Err.Description)
        Resume ExitHere
    End Sub

    Private Sub cmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        Try
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub

        End Try
    End Sub

    ''' <summary>
    ''' Saves the From text as a new row and shows the refreshed list of saved From addresses in the
    ''' Bcc drop-down.
    ''' </summary>
    Private Sub cmdSave_From_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave_From.Click
        On Error GoTo ErrorTrap

        Dim newRow As RecipeToGoDataSet.RTG_FromEmailsRow
        Dim iteme As Integer
        If cboFrom.Text = "" Then
            MsgBox("Please enter an email address in the 'From' field before saving.", vbInformation, recipetogoMsgBox)
            cboFrom.Focus()
            Exit Sub
        End If

        ' The table is searched elsewhere with FindByFromEmails, so FromEmails is its key, and
        ' saving an address already stored raises a constraint error that ErrorTrap reports.
        newRow = RecipeToGoDataSet.RTG_FromEmails.NewRTG_FromEmailsRow
        newRow.FromEmails = cboFrom.Text
        RecipeToGoDataSet.RTG_FromEmails.Rows.Add(newRow)
        ' Passing one row sends only this insert to the database.
        RTG_FromEmailsTableAdapter.Update(newRow)

        ' The list is cleared before re-adding so entries are not duplicated.
        cboBcc.Items.Clear()
        For iteme = 0 To (RecipeToGoDataSet.RTG_FromEmails.Count - 1)
            cboBcc.Items.Add(RecipeToGoDataSet.RTG_FromEmails.Rows(iteme)("FromEmails"))
        Next iteme

ExitHere:
        Exit Sub

ErrorTrap:
        MsgBox(Err.Description)
        Resume ExitHere


    End Sub

    ''' <summary>
    ''' Both Fill calls must run before the loops, because the drop-downs are built from the filled
    ''' tables.
    ''' </summary>
    Private Sub frmEmailRecipe_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error GoTo ErrorTrap

        Dim itemd As Integer
        Dim itemc As Integer

        Me.RTG_ToEmailsTableAdapter.Fill(Me.RecipeToGoDataSet.RTG_ToEmails)
        Me.RTG_FromEmailsTableAdapter.Fill(Me.RecipeToGoDataSet.RTG_FromEmails)
        cboTo.Text = ""

        For itemd = 0 To (RecipeToGoDataSet.RTG_FromEmails.Count - 1)
            cboBcc.Items.Add(RecipeToGoDataSet.RTG_FromEmails.Rows(itemd)("FromEmails"))
        Next itemd

        For itemc = 0 To (RecipeToGoDataSet.RTG_ToEmails.Count - 1)
            cboCc.Items.Add(RecipeToGoDataSet.RTG_ToEmails.Rows(itemc)("ToEmails"))
        Next itemc

ExitHere:
        Exit Sub

ErrorTrap:
        MsgBox(Err.Description)
        Resume ExitHere


    End Sub

    Private Sub cmdDelete_From_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete_From.Click
        On Error GoTo ErrorTrap

        Dim DropFromEmail As RecipeToGoDataSet.RTG_FromEmailsRow
        Dim Findanswer As Integer
        Dim itemq As Integer

        ' The lookup matches the typed text exactly against the key and returns Nothing when the
        ' address was never saved.
        DropFromEmail = RecipeToGoDataSet.RTG_FromEmails.FindByFromEmails(cboFrom.Text)
        If DropFromEmail Is Nothing Then
            MsgBox("There is no saved email address to delete.", vbInformation, recipetogoMsgBox)
            cboFrom.Focus()
            Exit Sub
        End If

        Findanswer = MsgBox("Are you sure you want to delete email address?", _
                vbYesNo + vbExclamation, _
                recipetogoMsgBox)


        If Findanswer = vbYes Then
            ' Delete only marks the row; Update then sends the database delete, after which the
            ' row leaves the table and the rebuilt list.
            DropFromEmail.Delete()
            RTG_FromEmailsTableAdapter.Update(DropFromEmail)
            cboFrom.Text = ""
        End If

        ' This runs whether or not the user confirmed, so the Bcc list is refreshed either way.
        cboBcc.Items.Clear()

        For itemq = 0 To (RecipeToGoDataSet.RTG_FromEmails.Count - 1)
            cboBcc.Items.Add(RecipeToGoDataSet.RTG_FromEmails.Rows(itemq)("FromEmails"))
        Next itemq

ExitHere:
        Exit Sub

ErrorTrap:
        MsgBox(Err.Description)
        Resume ExitHere

    End Sub

    ''' <summary>
    ''' Works like cmdSave_From_Click, but for To addresses, which feed the Cc drop-down.
    ''' </summary>
    Private Sub cmdSave_To_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave_To.Click
        On Error GoTo ErrorTrap

        Dim ToEmail As RecipeToGoDataSet.RTG_ToEmailsRow
        Dim iteme As Integer

        If cboTo.Text = "" Then
            MsgBox("Please enter an email address in the 'To' field before saving.", vbInformation, recipetogoMsgBox)
            cboTo.Focus()
            Exit Sub
        End If

        ToEmail = RecipeToGoDataSet.RTG_ToEmails.NewRTG_ToEmailsRow
        ToEmail.ToEmails = cboTo.Text
        RecipeToGoDataSet.RTG_ToEmails.Rows.Add(ToEmail)
        RTG_ToEmailsTableAdapter.Update(ToEmail)

        cboCc.Items.Clear()
        For iteme = 0 To (RecipeToGoDataSet.RTG_ToEmails.Count - 1)
            cboCc.Items.Add(RecipeToGoDataSet.RTG_ToEmails.Rows(iteme)("ToEmails"))
        Next iteme

ExitHere:
        Exit Sub

ErrorTrap:
        MsgBox(Err.Description)
        Resume ExitHere


    End Sub

    ''' <summary>
    ''' Works like cmdDelete_From_Click, but on the To table and the Cc drop-down.
    ''' </summary>
    Private Sub cmdDelete_To_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDelete_To.Click
        On Error GoTo ErrorTrap

        Dim DropToEmail As RecipeToGoDataSet.RTG_ToEmailsRow
        Dim Findanswer As Integer
        Dim itemh As Integer

        DropToEmail = RecipeToGoDataSet.RTG_ToEmails.FindByToEmails(cboTo.Text)
        If DropToEmail Is Nothing Then
            MsgBox("There is no saved email address to delete.", vbInformation, recipetogoMsgBox)
            cboTo.Focus()
            Exit Sub
        End If

        Findanswer = MsgBox("Are you sure you want to delete email address?", _
                vbYesNo + vbExclamation, _
                recipetogoMsgBox)

        If Findanswer = vbYes Then
            DropToEmail.Delete()
            RTG_ToEmailsTableAdapter.Update(DropToEmail)
            cboTo.Text = ""
        End If


        cboCc.Items.Clear()

        For itemh = 0 To (RecipeToGoDataSet.RTG_ToEmails.Count - 1)
            cboCc.Items.Add(RecipeToGoDataSet.RTG_ToEmails.Rows(itemh)("ToEmails"))
        Next itemh
ExitHere:
        Exit Sub

ErrorTrap:
        MsgBox(Err.Description)
        Resume ExitHere

    End Sub

    ''' <summary>
    ''' Whenever the bound From list changes, its position moves to the last row, so the most
    ''' recently added address becomes current.
    ''' </summary>
    Private Sub RTGFromEmailsBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles RTGFromEmailsBindingSource2.ListChanged
        On Error GoTo ErrorTrap

        RTGFromEmailsBindingSource2.MoveLast()
ExitHere:
        Exit Sub

ErrorTrap:
        MsgBox(Err.Description)
        Resume ExitHere

    End Sub

    ''' <summary>
    ''' Does the same for the To list: its position moves to the last row after each change.
    ''' </summary>
    Private Sub RTGToEmailsBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles RTGToEmailsBindingSource2.ListChanged
        On Error GoTo ErrorTrap

        RTGToEmailsBindingSource2.MoveLast()
ExitHere:
        Exit Sub

ErrorTrap:
        MsgBox(Err.Description)
        Resume ExitHere

    End Sub

    ''' <summary>
    ''' Behaves the same as cmdCancel_Click; both close the form and show any exception raised while
    ''' closing.
    ''' </summary>
    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        Try
            Me.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub

        End Try
    End Sub
End Class
