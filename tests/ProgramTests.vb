' The program's jobs, through the My.Forms default instances and My.Settings as the program joins them.
Public Class ProgramTests
    ''' <summary>
    ''' Pane 1's page after its G button is clicked in the closing test, and the value each saved
    ''' url setting must hold after Control4 closes.
    ''' </summary>
    Const StartPage As String = "https://www.google.co.jp/"
    ''' <summary>
    ''' Four distinct pages, so every pane's address can be told apart and compared in order.
    ''' </summary>
    ReadOnly Urls() As String = {"http://example.com/one", "http://example.com/two", "http://example.com/three", "http://example.com/four"}

    ''' <summary>
    ''' The shared constructor runs before any test creates a form, so the variable is already set
    ''' when the first pane is made.
    ''' </summary>
    Shared Sub New()
        ' Mono's WebBrowser reads this when each pane is made: the stand-in engine in stubs/mono-webkit.
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
    End Sub

    ''' <summary>
    ''' The program's own default form instances, shared by every test, so each test reopens Form1
    ''' through Open instead of reusing one.
    ''' </summary>
    Private Shared ReadOnly Property Forms As Global.WebBrowser4.My.MyProject.MyForms
        Get
            Return Global.WebBrowser4.My.MyProject.Forms
        End Get
    End Property

    Private Shared ReadOnly Property Settings As Global.WebBrowser4.My.MySettings
        Get
            Return Global.WebBrowser4.My.MySettings.Default
        End Get
    End Property

    ' Opens a new main window, as the program does at its start, on the pages the settings hold.
    Private Shared Function Open(ParamArray urls() As String) As Global.WebBrowser4.Form1
        ' Written before Form1 is recreated so the new window loads these four pages.
        Settings.url1 = urls(0)
        Settings.url2 = urls(1)
        Settings.url3 = urls(2)
        Settings.url4 = urls(3)
        ' Assigning Nothing to a My.Forms default instance disposes it; the next read of
        ' Forms.Form1 then builds a fresh window.
        Forms.Form1 = Nothing
        Forms.Form1.Show()
        Return Forms.Form1
    End Function

    Private Shared Function Panes(form As Global.WebBrowser4.Form1) As String()
        ' Same order as Urls, so a whole array can be compared in one assert.
        Return {form.WebBrowser1.Url.ToString, form.WebBrowser2.Url.ToString, form.WebBrowser3.Url.ToString, form.WebBrowser4.Url.ToString}
    End Function

    <Fact>
    Public Sub OpeningSizesTheFourPanesFromTheScreenAndShowsControl4()
        Dim form = Open(Urls)
        Dim screen = System.Windows.Forms.Screen.PrimaryScreen.Bounds
        ' "/" yields a Double and the Integer assignment rounds half to even: a 1920x1080 screen
        ' gives 957 by 526, a 1919-pixel width gives 956.
        Dim width As Integer = (screen.Width - 6) / 2
        Dim height As Integer = (screen.Height - 28) / 2
        Assert.Equal(New Drawing.Rectangle(0, 0, width, height), form.WebBrowser1.Bounds)
        Assert.Equal(New Drawing.Rectangle(width + 1, 0, width, height), form.WebBrowser2.Bounds)
        Assert.Equal(New Drawing.Rectangle(0, height + 1, width, height), form.WebBrowser3.Bounds)
        Assert.Equal(New Drawing.Rectangle(width + 1, height + 1, width, height), form.WebBrowser4.Bounds)
        Assert.True(Forms.Form2.Visible)
    End Sub

    <Fact>
    Public Sub OpeningReopensTheLastPages()
        Assert.Equal(Urls, Panes(Open(Urls)))
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowSavesThePages()
        Dim form = Open(Urls)
        ' Saving first and reloading after the close means the assert sees only what closing
        ' itself wrote.
        Settings.Save()
        ' Moving pane 1 alone to StartPage shows the saved pages come from the panes at close
        ' time.
        Forms.Form2.W1G.PerformClick()
        form.Close()
        Settings.Reload()
        Assert.Equal({StartPage, Urls(1), Urls(2), Urls(3)}, {Settings.url1, Settings.url2, Settings.url3, Settings.url4})
    End Sub

    <Fact>
    Public Sub ClosingControl4SavesThePagesAndEndsTheProgram()
        ' A fresh HOME gives the child process its own user.config, so Single on the load finds
        ' exactly one file.
        Dim home = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        ' Control4 windows that already exist are excluded, so the search picks only the child's
        ' window.
        Dim ownWindows = Control4Windows()
        Dim start As New ProcessStartInfo("mono", "WebBrowser4.exe") With {.UseShellExecute = False, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory}
        start.EnvironmentVariables("HOME") = home
        Using program = Process.Start(start)
            Dim window As String = Nothing
            ' Polls every 500 ms for up to 30 seconds while the child starts.
            For tries = 1 To 60
                Threading.Thread.Sleep(500)
                window = Control4Windows().Except(ownWindows).FirstOrDefault()
                If window IsNot Nothing Then Exit For
            Next
            Process.Start("wmctrl", "-i -c " & window).WaitForExit()
            ' Closing Control4 must end the whole program within 30 seconds.
            Assert.True(program.WaitForExit(30000))
        End Using
        Dim saved = XDocument.Load(IO.Directory.GetFiles(home, "user.config", IO.SearchOption.AllDirectories).Single()).Descendants("setting")
        For Each name In {"url1", "url2", "url3", "url4"}
            Assert.Equal(StartPage, saved.Single(Function(s) s.@name = name).<value>.Value)
        Next
    End Sub

    ' The X windows titled Control4, as the window manager lists them.
    Private Shared Function Control4Windows() As String()
        Dim search As New ProcessStartInfo("xdotool", "search --name ^Control4$") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using xdotool = Process.Start(search)
            ' xdotool prints one window id per line; dropping empty entries removes the trailing
            ' newline's blank.
            Return xdotool.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        End Using
    End Function

    <Fact>
    Public Sub BackMovesItsOwnPaneBackWhileThereIsHistory()
        Dim form = Open(Urls)
        Forms.Form2.W3戻る.PerformClick()
        Assert.Equal({Urls(0), Urls(1), StartPage, Urls(3)}, Panes(form))
        ' With no earlier page left, the second click must change nothing.
        Forms.Form2.W3戻る.PerformClick()
        Assert.Equal({Urls(0), Urls(1), StartPage, Urls(3)}, Panes(form))
    End Sub

    <Fact>
    Public Sub ForwardMovesItsOwnPaneForwardWhileThereIsHistory()
        Dim form = Open(Urls)
        Forms.Form2.W2戻る.PerformClick()
        Forms.Form2.W2進む.PerformClick()
        ' The second forward finds nothing ahead, so pane 2 stays on Urls(1).
        Forms.Form2.W2進む.PerformClick()
        Assert.Equal(Urls, Panes(form))
    End Sub

    <Fact>
    Public Sub GMovesItsOwnPaneToTheStartPage()
        Dim form = Open(Urls)
        Forms.Form2.W4G.PerformClick()
        Assert.Equal({Urls(0), Urls(1), Urls(2), StartPage}, Panes(form))
    End Sub

    <Fact>
    Public Sub ALinkThatOpensANewWindowOpensInItsOwnPane()
        Dim form = Open(Urls)
        ' The engine sits behind WebBrowserBase's non-public WebHost property; holding it as
        ' Object lets OpenNewWindow be called late-bound.
        Dim engine As Object = GetType(WebBrowserBase).GetProperty("WebHost", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(form.WebBrowser2)
        Assert.True(engine.OpenNewWindow("http://example.com/link"))
        Assert.Equal({Urls(0), "http://example.com/link", Urls(2), Urls(3)}, Panes(form))
        ' A Nothing address is still accepted and leaves every pane as it was.
        Assert.True(engine.OpenNewWindow(Nothing))
        Assert.Equal({Urls(0), "http://example.com/link", Urls(2), Urls(3)}, Panes(form))
    End Sub
End Class
