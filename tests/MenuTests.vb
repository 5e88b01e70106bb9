' The menu as the program starts it: MyApplication creates its main form.
Friend Class TestMenu
    Inherits CD_Menu.My.MyApplication

    ''' <summary>
    ''' Run calls this with the main form when the form's Shown event fires. It must be set before
    ''' then, because the handler calls it without checking, and invoking an unset delegate throws
    ''' NullReferenceException.
    ''' </summary>
    Public WhenShown As Action(Of CD_Menu.Form1)

    Public Function MainMenu() As CD_Menu.Form1
        ' Calling OnCreateMainForm directly builds the form without running the message loop or
        ' showing it, so Shown never fires and WhenShown may stay unset.
        OnCreateMainForm()
        Return MainForm
    End Function

    Protected Overrides Sub OnCreateMainForm()
        MyBase.OnCreateMainForm()
        Dim menu As CD_Menu.Form1 = MainForm
        ' WhenShown is read only when Shown fires, so it can be assigned after the form exists as
        ' long as that happens before the form is shown.
        AddHandler menu.Shown, Sub() WhenShown(menu)
    End Sub
End Class

Public Class MenuTests
    Private Shared ReadOnly MenuFolder As String = AppDomain.CurrentDomain.BaseDirectory
    ' Another working directory, on the PATH, that holds recording stand-ins for the reader and the browser.
    Private Shared ReadOnly Elsewhere As String = Path.Combine(Path.GetTempPath(), "cdmenu-elsewhere")

    Shared Sub New()
        Directory.CreateDirectory(Elsewhere)
        ' Each script writes its own path ($0) and then one argument per line to a .tmp file, then
        ' renames that file to .log, so a log never appears half written. Setup.exe goes beside
        ' the menu, while the reader and browser go in Elsewhere.
        For Each program In {Path.Combine(Elsewhere, "AcroRd32.exe"), Path.Combine(Elsewhere, "IExplore.exe"), Path.Combine(MenuFolder, "Setup.exe")}
            File.WriteAllText(program, "#!/bin/sh" & vbLf & "printf '%s\n' ""$0"" ""$@"" > ""$0.tmp"" && mv ""$0.tmp"" ""$0.log""" & vbLf)
            Process.Start("chmod", "+x """ & program & """").WaitForExit()
        Next
        ' The menu's folder differs from the current directory, so a test can tell whether files
        ' are looked up beside the menu or in the working directory.
        Environment.CurrentDirectory = Elsewhere
        Environment.SetEnvironmentVariable("PATH", Elsewhere & Path.PathSeparator & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    ' Raises a control's event as a user's click does.
    Private Shared Sub Raise(ByVal control As Control, ByVal raiser As String, ByVal e As EventArgs)
        ' The protected On… method is found by name on the control's runtime type, so raiser must
        ' name a non-public instance method that takes one EventArgs.
        control.GetType().GetMethod(raiser, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    ' Clicks the control and returns the arguments that the program it starts received.
    Private Shared Function Started(ByVal program As String, ByVal control As Control, ByVal raiser As String, ByVal e As EventArgs) As String()
        Dim log = program & ".log"
        ' Deleting first keeps an earlier click's log from passing for this one.
        File.Delete(log)
        Raise(control, raiser, e)
        Dim deadline = DateTime.Now.AddSeconds(20)
        Do Until File.Exists(log) OrElse DateTime.Now > deadline
            Threading.Thread.Sleep(50)
        Loop
        ' If no log appears within 20 seconds, ReadAllLines throws FileNotFoundException and the
        ' test fails.
        Dim received = File.ReadAllLines(log)
        Assert.Equal(program, received(0))
        Return received.Skip(1).ToArray()
    End Function

    <Fact>
    Public Sub StartShowsTheMenuFromItsResources()
        Dim form = New TestMenu().MainMenu()
        Assert.Equal(" Galmebex Wireless", form.Text)
        Assert.NotNull(form.BackgroundImage)
        Assert.NotNull(form.Icon)
        Assert.Equal({"Quick install Guide", "Install Driver for Cardbus Wireless Adapter", "User Manual for Wireless Adapter", "Exit"},
                     {form.lblGuide.Text, form.lblDriver.Text, form.lblManual.Text, form.lblExit.Text})
    End Sub

    <Theory>
    <InlineData("lblGuide", "Wireless network adapter Quick Installation Guide.pdf")>
    <InlineData("lblManual", "Wireless network adapter -UM.pdf")>
    Public Sub DocumentOpensBesideTheMenu(ByVal label As String, ByVal document As String)
        Dim form = New TestMenu().MainMenu()
        Assert.Equal({Path.Combine(MenuFolder, document)},
                     Started(Path.Combine(Elsewhere, "AcroRd32.exe"), form.Controls(label), "OnClick", EventArgs.Empty))
    End Sub

    <Fact>
    Public Sub DriverRunsSetupBesideTheMenu()
        Dim form = New TestMenu().MainMenu()
        ' An empty result means Setup.exe was started with no arguments.
        Assert.Empty(Started(Path.Combine(MenuFolder, "Setup.exe"), form.lblDriver, "OnClick", EventArgs.Empty))
    End Sub

    <Fact>
    Public Sub LinkOpensTheMakersSite()
        Dim form = New TestMenu().MainMenu()
        Assert.Equal({"http://www.galmebex.example/"},
                     Started(Path.Combine(Elsewhere, "IExplore.exe"), form.lnkClick, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(form.lnkClick.Links(0))))
    End Sub

    <Fact>
    Public Sub ExitClosesTheMenuAndEndsTheProgram()
        Dim closed As CD_Menu.Form1 = Nothing
        Dim app As New TestMenu()
        app.WhenShown = Sub(form)
                            closed = form
                            Raise(form.lblExit, "OnClick", EventArgs.Empty)
                        End Sub
        ' The program runs on its own background thread, so a message loop that never ends cannot
        ' keep the test host alive. Join then fails the test after 20 seconds.
        Dim program As New Threading.Thread(Sub() app.Run(New String() {}))
        program.IsBackground = True
        program.Start()
        Assert.True(program.Join(20000), "the program did not end")
        Assert.True(closed.IsDisposed)
    End Sub
End Class
