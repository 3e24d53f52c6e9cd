Imports System.IO

<TestFixture>
Public Class ProgramTests
    ''' <summary>
    ''' Starts a process with its output redirected, in the given folder or else in the test's
    ''' working folder.
    ''' </summary>
    Private Shared Function Run(ByVal file As String, ByVal args As String, Optional ByVal dir As String = Nothing) As Process
        Return Process.Start(New ProcessStartInfo(file, args) With {.UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = If(dir, Environment.CurrentDirectory)})
    End Function

    <Test>
    Public Sub StartOpensTheMainWindowAndFileExitQuits()
        ' The program as a user starts it: its own exe and config, pointed at the test database.
        Dim dir As String = Path.Combine(Environment.CurrentDirectory, "program")
        Directory.CreateDirectory(dir)
        Dim bin As String = Path.GetDirectoryName(GetType(frmMain).Assembly.Location)
        ' Every file next to the program assembly is copied to a folder of its own, so rewriting
        ' the config leaves the build output as it was.
        For Each file As String In Directory.GetFiles(bin)
            System.IO.File.Copy(file, Path.Combine(dir, Path.GetFileName(file)), True)
        Next
        Dim config As String = Path.Combine(dir, "RecipeToGo1.exe.config")
        ' The config's connection address is pointed at the harness database port; the replace
        ' changes nothing unless that exact text is in the config.
        System.IO.File.WriteAllText(config, System.IO.File.ReadAllText(config).Replace("127.0.0.1,14330", "127.0.0.1," & Harness.DbPort))
        Dim program As Process = Run("mono", "RecipeToGo1.exe", dir)
        Try
            ' xdotool waits for a window with exactly this title; after 60 seconds timeout ends
            ' it, and window is then Nothing.
            Dim search As Process = Run("timeout", "60 xdotool search --sync --name ""^Recipe To Go - 1.0$""")
            Dim window As String = search.StandardOutput.ReadLine()
            search.WaitForExit()
            Assert.IsNotNull(window, "the main window did not open")
            Harness.Pump(2000)
            ' alt+f opens the File menu, and x then chooses Exit.
            Run("xdotool", "key --window " & window & " alt+f").WaitForExit()
            Harness.Pump(500)
            Run("xdotool", "key --window " & window & " x").WaitForExit()
            Assert.IsTrue(program.WaitForExit(20000), "File > Exit did not quit")
            Assert.AreEqual(0, program.ExitCode)
            Assert.IsTrue(System.IO.File.Exists(Path.Combine(dir, "latestRecipes.txt")))
        Finally
            ' The program is killed if it is still running, so a failed check does not leave it
            ' open.
            If Not program.HasExited Then program.Kill()
        End Try
    End Sub
End Class
