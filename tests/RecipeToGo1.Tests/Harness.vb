' The tests' harness: starts the SQL Server stand-in (stubs/) on a fresh database, points the
' program's settings at it and at an SMTP server in the test process, runs each test from a fresh
' working folder, and answers the message boxes and dialogs that the program's handlers open.
Imports System.IO
Imports System.Net.Sockets
Imports netDumbster.smtp

<SetUpFixture>
Public Class Harness
    Public Shared DbPort As Integer
    Public Shared ReadOnly Messages As New List(Of String)
    Public Shared ReadOnly Answers As New Queue(Of MsgBoxResult)
    ''' <summary>What to do with the next dialog that is not a message box (file, print, preview).</summary>
    Public Shared DialogAction As Action(Of Form)
    Public Shared Smtp As SimpleSmtpServer
    Public Shared Root As String
    ''' <summary>The folder the tests' picture files go in; file dialogs open on another, empty one.</summary>
    Public Shared Pictures As String
    Private Shared noImages As String
    Private Shared server As Process
    Private Shared WithEvents boxTimer As New Timer With {.Interval = 50}

    <OneTimeSetUp>
    Public Sub StartAll()
        Root = Path.GetFullPath(Path.Combine(TestContext.CurrentContext.TestDirectory, "..", "..", "..", "..", ".."))
        Dim work As String = Path.Combine(Path.GetTempPath(), "rtg-tests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(work)
        Environment.CurrentDirectory = work
        Pictures = Directory.CreateDirectory(Path.Combine(work, "pictures")).FullName
        noImages = Directory.CreateDirectory(Path.Combine(work, "no-images")).FullName
        Dim probe As New TcpListener(Net.IPAddress.Loopback, 0)
        probe.Start()
        DbPort = CType(probe.LocalEndpoint, Net.IPEndPoint).Port
        probe.Stop()
        Dim info As New ProcessStartInfo("dotnet", String.Format("""{0}"" {1} ""{2}"" ""{3}""",
            Path.Combine(Root, "stubs", "bin", "Release", "net10.0", "SqlServerStub.dll"), DbPort, Path.Combine(work, "RecipeToGo.db"),
            Path.Combine(Root, "src", "RecipeToGo.sql"))) With {.UseShellExecute = False}
        server = Process.Start(info)
        For i As Integer = 1 To 100
            Try
                Using c As New TcpClient("127.0.0.1", DbPort)
                End Using
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        Smtp = SimpleSmtpServer.Start()
        Dim settings As Global.RecipeToGo1.My.MySettings = Global.RecipeToGo1.My.MySettings.Default
        settings("RecipeToGoConnectionString") = "Data Source=127.0.0.1," & DbPort & ";Initial Catalog=RecipeToGo;User ID=rtg;Password=rtg"
        settings("RecipeSmtpHost") = "127.0.0.1"
        settings("GroceryListSmtpHost") = "127.0.0.1"
        settings("SmtpPort") = Smtp.Configuration.Port
        settings("SmtpEnableSsl") = False
        boxTimer.Start()
    End Sub

    <OneTimeTearDown>
    Public Sub StopAll()
        boxTimer.Stop()
        Smtp.Stop()
        server.Kill()
    End Sub

    ''' <summary>Answers the open message box with the next queued answer (OK when none is queued) and
    ''' records "caption|text"; hands any other dialog to DialogAction.</summary>
    Private Shared Sub boxTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles boxTimer.Tick
        For Each f As Form In Application.OpenForms
            If f.GetType().Name = "MessageBoxForm" AndAlso f.Visible Then
                Dim text As Object = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                Messages.Add(f.Text & "|" & CStr(text))
                f.DialogResult = If(Answers.Count > 0, CType(Answers.Dequeue(), DialogResult), DialogResult.OK)
                Return
            ElseIf f.Modal AndAlso f.Visible AndAlso DialogAction IsNot Nothing Then
                Dim act As Action(Of Form) = DialogAction
                DialogAction = Nothing
                act(f)
                Return
            End If
        Next
    End Sub

    ''' <summary>Raises a control's event through its protected OnXxx method, as a user action does.</summary>
    Public Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(target, {e})
        Pump(50)
    End Sub

    ''' <summary>Answers the next file dialog with this file: its file-name box, then its accept button.
    ''' The dialog opens on a folder with no images: Mono's dialog makes thumbnails of the images in the
    ''' folder it lists, and an Open clicked while it does so deadlocks it.</summary>
    Public Shared Sub AnswerFileDialog(ByVal dialog As FileDialog, ByVal file As String)
        dialog.InitialDirectory = noImages
        DialogAction = Sub(d)
                           d.Controls.OfType(Of ComboBox)().First(Function(c) c.Text = dialog.FileName).Text = file
                           d.BeginInvoke(New MethodInvoker(AddressOf CType(d.AcceptButton, Button).PerformClick))
                       End Sub
    End Sub

    Public Shared Function Unique(ByVal name As String) As String
        Return name & " " & Guid.NewGuid().ToString("N")
    End Function

    ''' <summary>Runs the message loop for a while.</summary>
    Public Shared Sub Pump(Optional ByVal ms As Integer = 200)
        Dim until As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop While Now < until
    End Sub

    ''' <summary>The program's main form as the program shows it (My.Forms.frmMain), loaded.</summary>
    Public Shared Function ShowMain() As frmMain
        Messages.Clear()
        Dim f As frmMain = Global.RecipeToGo1.My.MyProject.Forms.frmMain
        f.Show()
        Pump()
        Return f
    End Function

    ''' <summary>Closes the main form, answering No to a save question, so the next test starts anew.</summary>
    Public Shared Sub CloseMain()
        Answers.Clear()
        Answers.Enqueue(MsgBoxResult.No)
        Global.RecipeToGo1.My.MyProject.Forms.frmMain.Close()
        Pump(100)
        Answers.Clear()
    End Sub

    ''' <summary>Runs one statement on the test database.</summary>
    Public Shared Sub Execute(ByVal sql As String)
        Using c As New SqlClient.SqlConnection(Global.RecipeToGo1.My.MySettings.Default.RecipeToGoConnectionString), cmd As New SqlClient.SqlCommand(sql, c)
            c.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>Stores a recipe through the program's own TableAdapter and returns its RECIPE_ID.</summary>
    Public Shared Function StoreRecipe(ByVal title As String, ByVal category As String, ByVal type As String,
                                       ByVal favourite As Boolean, ByVal ParamArray ingredients() As String) As Integer
        Dim table As New RecipeToGoDataSet.tblRTG_RECIPE_MAINDataTable
        Dim row As RecipeToGoDataSet.tblRTG_RECIPE_MAINRow = table.NewtblRTG_RECIPE_MAINRow()
        row.RECIPE_TITLE = title
        row.CATEGORY = category
        row.RECIPE_TYPE = type
        row.SERVES = 2
        row.FAVOURITE = favourite
        For i As Integer = 0 To ingredients.Length - 1
            row("INGREDIENT_" & (i + 1)) = ingredients(i)
            row("QTY_" & (i + 1)) = "1"
            row("UOM" & (i + 1)) = "cup"
        Next
        table.AddtblRTG_RECIPE_MAINRow(row)
        Using adapter As New RecipeToGoDataSetTableAdapters.tblRTG_RECIPE_MAINTableAdapter
            adapter.Update(row)
        End Using
        Return row.RECIPE_ID
    End Function
End Class
