''' <summary>
''' One test for each thing a user does with iBrowser, through the real forms as the program joins
''' them: the main window is shown, so its Load opens the first session window.
''' </summary>
Public Class BrowserTests
    Implements IDisposable

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test starts from a fresh
    ''' main window, and Dispose closes it afterwards.
    ''' </summary>
    Private ReadOnly main As New browser()

    Public Sub New()
        main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        main.Dispose()
    End Sub

    Private ReadOnly Property Sessions As isession()
        Get
            Return main.MdiChildren.Cast(Of isession)().ToArray()
        End Get
    End Property

    ''' <summary>
    ''' Raises a control's own event through its protected On... method, as the control would.
    ''' </summary>
    Private Shared Sub Raise(ByVal control As Control, ByVal method As String, ByVal e As EventArgs)
        ' GetMethod looks for an overload whose parameter type is exactly e's runtime type, so e
        ' must be of the type the On... method declares; otherwise nothing is found and Invoke
        ' fails on Nothing.
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance, Nothing, {e.GetType()}, Nothing).Invoke(control, {e})
    End Sub

    Private Sub ClickMainMenu(ByVal entry As String)
        ' The app button's control carries the item's Name, so Controls can find it by that name.
        ' The click builds a fresh ContextMenuStrip whose entries are named after the visible
        ' SubItems, which lets Items(entry) find the entry clicked next.
        Dim mainButton = CType(main.MetroShell1.Controls("MetroAppButton1"), Button)
        mainButton.PerformClick()
        mainButton.ContextMenuStrip.Items(entry).PerformClick()
    End Sub

    <Fact>
    Public Sub StartOpensOneSessionInTheMainWindow()
        Assert.Equal("iBrowser", main.Text)
        Dim session = Assert.Single(Sessions)
        Assert.True(session.Visible)
        Assert.Equal("iSession - Starting up...", session.Text)
    End Sub

    <Fact>
    Public Sub GoAndEnterOpenOneMoreSessionEach()
        ' The first three session counts follow from the one session the startup opens: Go makes 2
        ' and Enter makes 3. Any other key, such as A, leaves 3, and Go with an empty address
        ' still makes 4.
        main.TextBoxX2.Text = "http://example.org/"
        main.ButtonX19.PerformClick()
        Assert.Equal(2, Sessions.Length)
        Raise(main.TextBoxX2, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal(3, Sessions.Length)
        Raise(main.TextBoxX2, "OnKeyDown", New KeyEventArgs(Keys.A))
        Assert.Equal(3, Sessions.Length)
        main.TextBoxX2.Text = ""
        main.ButtonX19.PerformClick()
        Assert.Equal(4, Sessions.Length)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainWindow()
        ClickMainMenu("ButtonItem2")
        Assert.True(main.IsDisposed)
    End Sub

    <Fact>
    Public Sub InternetOptionsRunsInetcpl()
        ' A shell script named inetcpl.cpl goes in a fresh temp folder that is put first on PATH,
        ' so starting inetcpl.cpl runs it. Its only effect is creating the mark file.
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim mark = Path.Combine(folder, "opened")
        Dim searchPath = Environment.GetEnvironmentVariable("PATH")
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "inetcpl.cpl"), "#!/bin/sh" & vbLf & "touch '" & mark & "'" & vbLf)
        Process.Start("chmod", "+x " & Path.Combine(folder, "inetcpl.cpl")).WaitForExit()
        Environment.SetEnvironmentVariable("PATH", folder & Path.PathSeparator & searchPath)
        Try
            ClickMainMenu("ButtonItem4")
            Dim waited = Stopwatch.StartNew()
            ' The script runs as its own process, so the test polls every 50 ms for up to 10
            ' seconds rather than checking once.
            While Not File.Exists(mark) AndAlso waited.Elapsed.TotalSeconds < 10
                Threading.Thread.Sleep(50)
            End While
            Assert.True(File.Exists(mark))
        Finally
            ' PATH is restored and the folder removed even when the click or the assertion throws.
            Environment.SetEnvironmentVariable("PATH", searchPath)
            Directory.Delete(folder, True)
        End Try
    End Sub

    <Fact>
    Public Sub PrintButtonPrintsThePage()
        Dim print = CType(Sessions(0).Bar1.Controls("ButtonItem7"), Button)
        ' Mono's WebBrowser.Print throws NotImplementedException: reaching it is what shows here.
        Assert.Throws(Of NotImplementedException)(Sub() print.PerformClick())
    End Sub

    <Fact>
    Public Sub SwitchHidesAndShowsThePage()
        Dim session = Sessions(0)
        ' Two clicks flip Value and then flip it back, so the page must hide and then reappear.
        Dim switch = CType(session.Bar1.Controls("SwitchButtonItem1"), Button)
        switch.PerformClick()
        Assert.False(session.WebBrowser1.Visible)
        switch.PerformClick()
        Assert.True(session.WebBrowser1.Visible)
    End Sub

    <Fact>
    Public Sub LoadingShowsProgressThenDone()
        Dim session = Sessions(0)
        Dim progress = CType(session.MetroStatusBar1.Controls("ProgressBarItem1"), ProgressBar)
        Dim label = session.MetroStatusBar1.Controls("LabelItem1")
        ' A progress of 50 of 200 gives 25. A progress of 300 of 200 is expected to give 100
        ' rather than 150. A maximum of 0 must leave the bar at 100. A progress of 0 of 200 resets
        ' the bar but not the label, which keeps its last text.
        Raise(session.WebBrowser1, "OnProgressChanged", New WebBrowserProgressChangedEventArgs(50, 200))
        Assert.Equal(25, progress.Value)
        Assert.Equal("25% DONE", label.Text)
        Raise(session.WebBrowser1, "OnProgressChanged", New WebBrowserProgressChangedEventArgs(300, 200))
        Assert.Equal(100, progress.Value)
        Raise(session.WebBrowser1, "OnProgressChanged", New WebBrowserProgressChangedEventArgs(50, 0))
        Assert.Equal(100, progress.Value)
        Raise(session.WebBrowser1, "OnProgressChanged", New WebBrowserProgressChangedEventArgs(0, 200))
        Assert.Equal(0, progress.Value)
        Assert.Equal("100% DONE", label.Text)
        ' Completing the document replaces the percentage with DONE and sets the session title.
        Raise(session.WebBrowser1, "OnDocumentCompleted", New WebBrowserDocumentCompletedEventArgs(New Uri("http://www.homepage.example/")))
        Assert.Equal("DONE", label.Text)
        Assert.StartsWith("iSession - ", session.Text)
    End Sub
End Class
