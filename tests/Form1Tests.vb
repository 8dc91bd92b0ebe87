''' <summary>
''' NUnit tests that drive Form1 on one STA thread by finding its controls by name and clicking
''' them. SetUp gives each test a fresh shown window and starts a timer that dismisses any other
''' form, so a message box raised by a click is recorded in Caption instead of blocking. TearDown
''' stops that timer before closing the window and deletes the path list file. Two tests start
''' separate mono processes instead of using the window.
''' </summary>
<TestFixture, Apartment(Threading.ApartmentState.STA)>
Public Class Form1Tests

    Private ReadOnly Folder As String = Path.GetDirectoryName(GetType(Form1).Assembly.Location)
    ''' <summary>
    ''' The load button reads this file, so tests write it beside the assembly before clicking.
    ''' </summary>
    Private ReadOnly ListFile As String = Path.Combine(Folder, "ApplicationPaths.txt")
    Private Const NotFoundCaption As String = "Error - Application Not Found Or Not Selected"
    Private Window As Form1
    ''' <summary>
    ''' Its Tick is still raised while a modal message box runs its own message loop on this thread.
    ''' </summary>
    Private WithEvents Watcher As New System.Windows.Forms.Timer With {.Interval = 100}
    Private Caption As String

    <SetUp>
    Public Sub ShowWindow()
        Window = New Form1()
        Window.Show()
        ' Reset so that a caption from an earlier test cannot satisfy an assertion.
        Caption = Nothing
        Watcher.Start()
    End Sub

    <TearDown>
    Public Sub CloseWindow()
        Watcher.Stop()
        Window.Close()
        ' File.Delete does not throw when the file is absent.
        File.Delete(ListFile)
    End Sub

    Private ReadOnly Property List As ComboBox
        Get
            Return CType(Window.Controls("CboApplicationPathsList"), ComboBox)
        End Get
    End Property

    Private Sub Click(buttonName As String)
        ' Runs the handler synchronously; a message box it opens returns only once Watcher closes
        ' it.
        CType(Window.Controls(buttonName), Button).PerformClick()
    End Sub

    Private Sub LoadList(ParamArray lines As String())
        File.WriteAllLines(ListFile, lines)
        Click("BtnLoadApplicationPathsList")
    End Sub

    ''' <summary>Closes each message box that opens over the window, keeping its caption.</summary>
    Private Sub Watcher_Tick(sender As Object, e As EventArgs) Handles Watcher.Tick
        Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f IsNot Window)
        ' In a single-line If, both statements after Then run only when a box was found.
        If box IsNot Nothing Then Caption = box.Text : box.Close()
    End Sub

    <Test>
    Public Sub ProgramStartsAndKeepsRunning()
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(Folder, "LansaTix.exe") & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        Using program = Process.Start(info)
            ' Both pipes are drained asynchronously so a full buffer cannot stall the child.
            Dim output = program.StandardOutput.ReadToEndAsync()
            Dim errors = program.StandardError.ReadToEndAsync()
            ' WaitForExit returns False when the program is still alive after 4 seconds, which
            ' counts as a pass.
            Dim running = Not program.WaitForExit(4000)
            If running Then program.Kill()
            Assert.That(running, "LansaTix.exe ended by itself")
            Assert.That(output.Result & errors.Result, Does.Not.Contain("Exception"))
        End Using
    End Sub

    <Test>
    Public Sub LoadListsEveryLineSorted()
        LoadList("/usr/bin/xeyes", "", "/usr/bin/xcalc", "/opt/tool")
        ' The blank line is kept and sorts first.
        Assert.That(List.Items.Cast(Of String)(), [Is].EqualTo({"", "/opt/tool", "/usr/bin/xcalc", "/usr/bin/xeyes"}))

        File.Delete(ListFile)
        Click("BtnLoadApplicationPathsList")
        Assert.That(Caption, [Is].EqualTo("The Teacher's Toolkit - I/O Error Prevented Path-File Execution"))
    End Sub

    <Test>
    Public Sub ChoosingAProgramShowsItsNameAndIcon()
        Dim program = Path.Combine(Folder, "LansaTix.exe")
        LoadList(program, "/no/such/program")
        Dim formIcon = Window.Icon

        List.SelectedItem = program
        Assert.That(Window.Controls("LblEXEName").Text, [Is].EqualTo("LANSATIX"))
        Assert.That(CType(Window.Controls("PicEXEIcon"), PictureBox).Image, [Is].Not.Null)
        Assert.That(Window.Icon, [Is].Not.SameAs(formIcon))
        ' ToolTip1 is non-public, so it is read through reflection.
        Dim tips = CType(GetType(Form1).GetProperty("ToolTip1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(Window), ToolTip)
        Assert.That(tips.GetToolTip(List), [Is].EqualTo("LANSATIX"))

        List.SelectedItem = "/no/such/program"
        Assert.That(Caption, [Is].EqualTo(NotFoundCaption))
    End Sub

    <Test>
    Public Sub GoStartsTheChosenProgram()
        Dim mark = Path.Combine(Folder, "started.mark")
        Dim script = Path.Combine(Folder, "leave-mark.sh")
        File.Delete(mark)
        ' Lines end in LF so sh reads the shebang and command cleanly.
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "touch '" & mark & "'" & vbLf)
        Process.Start("chmod", "+x """ & script & """").WaitForExit()
        LoadList(script)

        ' With nothing selected, Go reports the not-found error.
        Click("BtnGo")
        Assert.That(Caption, [Is].EqualTo(NotFoundCaption))

        List.SelectedItem = script
        Click("BtnGo")
        ' The script runs apart from the test, so the mark file is polled every 100 ms for up to 5
        ' seconds.
        Assert.That(New Constraints.ActualValueDelegate(Of Boolean)(Function() File.Exists(mark)), [Is].True.After(5000, 100))
    End Sub

    <Test>
    Public Sub ExitEndsTheProgram()
        ' Runs this test assembly itself, whose Main clicks Exit.
        Dim info As New ProcessStartInfo("mono", """" & GetType(Form1Tests).Assembly.Location & """") With {.UseShellExecute = False}
        Using child = Process.Start(info)
            Assert.That(child.WaitForExit(20000), "the child process did not end")
            Assert.That(child.ExitCode, [Is].EqualTo(0))
        End Using
    End Sub

End Class
