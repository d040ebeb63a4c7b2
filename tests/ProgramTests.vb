''' <summary>
''' Runs the program as its Main does, through My.MyApplication, and acts on the main form once
''' its message loop is running.
''' </summary>
Public Class ProgramTests

    Friend Shared Sub RunProgram(ByVal act As Action(Of Form1))
        Dim app As Object = Activator.CreateInstance(GetType(Form1).Assembly.GetType("brilador.My.MyApplication"), True)
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick, Sub()
                                   timer.Stop()
                                   Dim main As Form1 = Application.OpenForms.OfType(Of Form1).Single()
                                   Try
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

    <Fact>
    Public Sub StartShowsForm1AsTheMainForm()
        RunProgram(Sub(main)
                       Assert.Equal("Kids MivoBex Nick Jr. Browser", main.Text)
                       Assert.True(main.Visible)
                       Assert.Same(main.MenuStrip1, main.MainMenuStrip)
                       Assert.Equal(New String() {"&File", "&Help", "&Themes"}, main.MenuStrip1.Items.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray())
                       Assert.Equal(12, main.MoreEncyclopediasToolStripMenuItem.DropDownItems.Count)
                       Assert.Equal(11, main.GroupBox2.Controls.Count)
                       Assert.NotNull(main.btnBackyardigans.Image)
                       Assert.NotNull(main.Icon)
                   End Sub)
    End Sub

    <Fact>
    Public Sub AboutOpensModelesslyAndOkClosesIt()
        RunProgram(Sub(main)
                       main.AboutKidsMivoBexWikiversityBrowserToolStripMenuItem.PerformClick()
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
