''' <summary>
''' Starts the site stand-in and points the browser engine stand-in at it, as the start script
''' does, before any test runs the program.
''' </summary>
Public Class SiteFixture

    Public Sub New()
        Dim free As New TcpListener(IPAddress.Loopback, 0)
        free.Start()
        Dim port As Integer = CType(free.LocalEndpoint, IPEndPoint).Port
        free.Stop()
        Dim listener As HttpListener = Site.Listen(port)
        Dim server As New Thread(Sub() Site.Serve(listener)) With {.IsBackground = True}
        server.Start()
        Environment.SetEnvironmentVariable("MONO_BROWSER_ENGINE", "webkit")
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & port)
    End Sub

End Class

<CollectionDefinition("Program")>
Public Class ProgramCollection
    Implements ICollectionFixture(Of SiteFixture)
End Class

''' <summary>
''' Runs the program as its Main does, through My.MyApplication, and acts on the main form once
''' the start page has loaded.
''' </summary>
<Collection("Program")>
Public Class ProgramTests

    Public Const StartPage As String = "http://www.nickjr.com/games/all-shows/all-themes/all-ages/index.jhtml"

    Friend Shared Sub RunProgram(ByVal act As Action(Of Form1))
        ' Main runs on a thread with no synchronization context, and the first control installs
        ' the one of Windows Forms.
        SynchronizationContext.SetSynchronizationContext(Nothing)
        Dim app As Object = Activator.CreateInstance(GetType(Form1).Assembly.GetType("brilador.My.MyApplication"), True)
        Dim failure As Exception = Nothing
        Dim timer As New Windows.Forms.Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   Dim main As Form1 = Application.OpenForms.OfType(Of Form1).Single()
                                   Try
                                       Pump(Function() main.wWeb.ReadyState = WebBrowserReadyState.Complete)
                                       act(main)
                                   Catch ex As Exception
                                       failure = ex
                                   End Try
                                   For Each left As Form In Application.OpenForms.Cast(Of Form).ToArray()
                                       left.Close()
                                   Next
                               End Sub
        timer.Start()
        ' Run returns when the main form closes: that is the end of the program.
        app.Run(New String() {})
        timer.Dispose()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>Pumps messages until the condition holds, or throws after the seconds given.</summary>
    Friend Shared Sub Pump(ByVal condition As Func(Of Boolean), Optional ByVal seconds As Integer = 10)
        Dim limit As Date = Date.Now.AddSeconds(seconds)
        Do Until condition()
            If Date.Now > limit Then Throw New TimeoutException()
            Application.DoEvents()
            Thread.Sleep(10)
        Loop
    End Sub

    <Fact>
    Public Sub StartShowsForm1WithTheStartPage()
        RunProgram(Sub(main)
                       Assert.True(main.Visible)
                       Assert.Same(main.MenuStrip1, main.MainMenuStrip)
                       Assert.Equal(New String() {"&File", "&Help", "&Themes"}, main.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray())
                       Assert.Equal(12, main.ThemesToolStripMenuItem.DropDownItems.Count)
                       Assert.Equal(11, main.GroupBox2.Controls.Count)
                       Assert.NotNull(main.btnBackyardigans.Image)
                       Assert.NotNull(main.Icon)
                       ' The address box and the title follow the start page once it has loaded.
                       Assert.Equal(StartPage, main.cboURL.Text)
                       Assert.Equal("Games: show all-shows, theme all-themes, age all-ages - www.nickjr.com/games/all-shows/all-themes/all-ages/index.jhtml", main.Text)
                   End Sub)
    End Sub

    <Fact>
    Public Sub AboutOpensModelesslyAndOkClosesIt()
        RunProgram(Sub(main)
                       main.AboutKidsMivoBexNickJrBrowserToolStripMenuItem.PerformClick()
                       Dim about As AboutBox1 = Application.OpenForms.OfType(Of AboutBox1).Single()
                       Assert.True(about.Visible)
                       Assert.Equal("brilador", about.lblProductName.Text)
                       Assert.StartsWith("Version ", about.lblVersion.Text)
                       ' The browser stays usable while the about box is open.
                       Assert.True(main.Enabled)
                       main.cboURL.Text = "typed"
                       Assert.Equal("typed", main.cboURL.Text)
                       about.OKButton.PerformClick()
                       Assert.True(about.IsDisposed)
                       Assert.Empty(Application.OpenForms.OfType(Of AboutBox1))
                   End Sub)
    End Sub

    <Fact>
    Public Sub ExitClosesTheMainFormAndEndsTheProgram()
        Dim closed As Boolean = False
        RunProgram(Sub(main)
                       AddHandler main.FormClosed, Sub() closed = True
                       main.ExitToolStripMenuItem.PerformClick()
                       Assert.True(main.IsDisposed)
                   End Sub)
        Assert.True(closed)
    End Sub

End Class
