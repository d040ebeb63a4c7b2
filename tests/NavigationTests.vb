''' <summary>
''' Every navigation job of Form1, through wWeb with the engine stand-in and the site stand-in.
''' </summary>
<Collection("Program")>
Public Class NavigationTests

    ''' <summary>
    ''' The path splits on slashes into six parts, with games second and index.jhtml last, so the
    ''' served title names the show, theme and age; several tests expect navigations to land here.
    ''' </summary>
    Private Const ShowPage As String = "http://www.nickjr.com/games/backyardigans/all-themes/all-ages/index.jhtml"

    ''' <summary>Does act, then pumps messages until wWeb's DocumentCompleted; returns its address.</summary>
    Private Shared Function LoadPage(ByVal main As Form1, ByVal act As Action, Optional ByVal seconds As Integer = 10) As String
        ' loaded stays Nothing until DocumentCompleted fires, and the wait below watches it; if no
        ' page completes within seconds, Pump throws TimeoutException and the assertions after it
        ' never run.
        Dim loaded As Uri = Nothing
        Dim completed As WebBrowserDocumentCompletedEventHandler = Sub(sender, e) loaded = e.Url
        ' The handler is attached before act runs, so any completion that act starts is caught.
        AddHandler main.wWeb.DocumentCompleted, completed
        Try
            act()
            ProgramTests.Pump(Function() loaded IsNot Nothing, seconds)
        Finally
            ' Detached in Finally, even after a timeout, so handlers do not pile up on wWeb across
            ' calls.
            RemoveHandler main.wWeb.DocumentCompleted, completed
        End Try
        ' When the wait ends, the address box must already show the completed address.
        Assert.Equal(loaded.ToString, main.cboURL.Text)
        Return loaded.ToString
    End Function

    ''' <summary>
    ''' Counts wWeb's Navigating events from this call on; the returned function reads the running
    ''' count, so a test can check that an action started no navigation.
    ''' </summary>
    Private Shared Function Navigations(ByVal main As Form1) As Func(Of Integer)
        Dim count As Integer = 0
        AddHandler main.wWeb.Navigating, Sub() count += 1
        Return Function() count
    End Function

    ''' <summary>
    ''' Each row gives a Form1 member to click, the address it must load, and the caption that must
    ''' follow; the last address's path is just a slash, which splits into two parts, so its title
    ''' is host and path only.
    ''' </summary>
    <Theory>
    <InlineData("btnBackyardigans", ShowPage, "Games: show backyardigans, theme all-themes, age all-ages - www.nickjr.com/games/backyardigans/all-themes/all-ages/index.jhtml")>
    <InlineData("btn23yearsold", "http://www.nickjr.com/games/all-shows/all-themes/2-3-years/index.jhtml", "Games: show all-shows, theme all-themes, age 2-3-years - www.nickjr.com/games/all-shows/all-themes/2-3-years/index.jhtml")>
    <InlineData("Art", "http://www.nickjr.com/games/all-shows/art/all-ages/index.jhtml", "Games: show all-shows, theme art, age all-ages - www.nickjr.com/games/all-shows/art/all-ages/index.jhtml")>
    <InlineData("KidsMivoBexWebsiteToolStripMenuItem", "http://www.makersite.example/", "www.makersite.example/")>
    Public Sub ButtonsAndMenusLoadTheirPage(ByVal item As String, ByVal address As String, ByVal title As String)
        ProgramTests.RunProgram(Sub(main)
                                    ' Form1's WithEvents controls are Visual Basic properties,
                                    ' found here by name with NonPublic; PerformClick is
                                    ' late-bound on the Object, so buttons and menu items go
                                    ' through the same call.
                                    Assert.Equal(address, LoadPage(main, Sub() GetType(Form1).GetProperty(item, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(main).PerformClick()))
                                    Assert.Equal(title, main.Text)
                                End Sub)
    End Sub

    <Fact>
    Public Sub GoAndEnterLoadTheTypedAddress()
        ProgramTests.RunProgram(Sub(main)
                                    ' No scheme is typed, so the address is loaded as http and the
                                    ' completed address differs from the text, while the caption
                                    ' shows host and path.
                                    main.cboURL.Text = "www.typed.example/go"
                                    Assert.Equal("http://www.typed.example/go", LoadPage(main, Sub() main.cmdGo.PerformClick()))
                                    Assert.Equal("www.typed.example/go", main.Text)
                                    ' OnKeyDown is protected on Control, so reflection raises
                                    ' cboURL's KeyDown as a key press would.
                                    Dim keyDown As MethodInfo = GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance)
                                    main.cboURL.Text = "http://www.typed.example/enter"
                                    ' Counting starts after the Go load has finished, so only
                                    ' navigations from the key presses below count.
                                    Dim count As Func(Of Integer) = Navigations(main)
                                    keyDown.Invoke(main.cboURL, New Object() {New KeyEventArgs(Keys.A)})
                                    ' A key other than Enter must start no navigation.
                                    Assert.Equal(0, count())
                                    Assert.Equal("http://www.typed.example/enter", LoadPage(main, Sub() keyDown.Invoke(main.cboURL, New Object() {New KeyEventArgs(Keys.Enter)})))
                                End Sub)
    End Sub

    <Fact>
    Public Sub BackAndForwardMoveThroughTheHistory()
        ProgramTests.RunProgram(Sub(main)
                                    ' With no history, Back stays on the start page.
                                    Dim count As Func(Of Integer) = Navigations(main)
                                    main.cmdBack.PerformClick()
                                    ' A count of zero means Back raised no Navigating.
                                    Assert.Equal(0, count())
                                    Assert.Equal(ProgramTests.StartPage, main.cboURL.Text)
                                    ' The history is now the start page then ShowPage, with
                                    ' ShowPage current; Back moves to the first entry and Forward
                                    ' returns to the second.
                                    LoadPage(main, Sub() main.btnBackyardigans.PerformClick())
                                    Assert.Equal(ProgramTests.StartPage, LoadPage(main, Sub() main.cmdBack.PerformClick()))
                                    Assert.Equal(ShowPage, LoadPage(main, Sub() main.cmdForward.PerformClick()))
                                End Sub)
    End Sub

    <Fact>
    Public Sub StopEndsAPageStillLoading()
        ProgramTests.RunProgram(Sub(main)
                                    ' Stop cancels the download right after the click, so its
                                    ' completion is ignored and DocumentCompleted never comes; the
                                    ' two-second wait therefore ends in TimeoutException.
                                    Assert.Throws(Of TimeoutException)(Function() LoadPage(main, Sub()
                                                                                                     main.btnBackyardigans.PerformClick()
                                                                                                     main.cmdStop.PerformClick()
                                                                                                 End Sub, 2))
                                    ' The cancelled load never committed, so the browser's address
                                    ' is still the start page.
                                    Assert.Equal(ProgramTests.StartPage, main.wWeb.Url.ToString)
                                End Sub)
    End Sub

    <Fact>
    Public Sub HomeLoadsTheStartPage()
        ProgramTests.RunProgram(Sub(main)
                                    ' Leaving the start page first means the later completion at
                                    ' the start page can only come from Home.
                                    LoadPage(main, Sub() main.btnBackyardigans.PerformClick())
                                    Assert.Equal(ProgramTests.StartPage, LoadPage(main, Sub() main.cmdHome.PerformClick()))
                                End Sub)
    End Sub

    <Fact>
    Public Sub RefreshLoadsTheCurrentPageAgain()
        ProgramTests.RunProgram(Sub(main)
                                    LoadPage(main, Sub() main.btnBackyardigans.PerformClick())
                                    ' Refresh loads the current history entry again, so it
                                    ' completes at the same address without adding to the history.
                                    Assert.Equal(ShowPage, LoadPage(main, Sub() main.cmdRefresh.PerformClick()))
                                End Sub)
    End Sub

    <Fact>
    Public Sub ProgressBarFollowsTheLoadAndDropsOutOfRangeReports()
        ProgramTests.RunProgram(Sub(main)
                                    ' The start page has arrived whole.
                                    Assert.True(main.ProgressBar1.Maximum > 0)
                                    Assert.Equal(main.ProgressBar1.Maximum, main.ProgressBar1.Value)
                                    ' OnProgressChanged is protected on WebBrowser, so reflection
                                    ' raises ProgressChanged with chosen numbers instead of a real
                                    ' download.
                                    Dim report As MethodInfo = GetType(WebBrowser).GetMethod("OnProgressChanged", BindingFlags.NonPublic Or BindingFlags.Instance)
                                    ' 2500 of 10000: the bar takes 10000 as its Maximum and 2500
                                    ' as its Value.
                                    report.Invoke(main.wWeb, New Object() {New WebBrowserProgressChangedEventArgs(2500, 10000)})
                                    Assert.Equal(10000, main.ProgressBar1.Maximum)
                                    Assert.Equal(2500, main.ProgressBar1.Value)
                                    ' 20000 is above the Maximum of 10000, so the report is
                                    ' dropped and Value stays 2500.
                                    report.Invoke(main.wWeb, New Object() {New WebBrowserProgressChangedEventArgs(20000, 10000)})
                                    Assert.Equal(2500, main.ProgressBar1.Value)
                                    ' A count of -1 is dropped too.
                                    report.Invoke(main.wWeb, New Object() {New WebBrowserProgressChangedEventArgs(-1, 10000)})
                                    Assert.Equal(2500, main.ProgressBar1.Value)
                                End Sub)
    End Sub

End Class
