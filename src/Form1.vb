''' <summary>
''' Wraps a WebBrowser control (wWeb) in a small browser window whose address combo box (cboURL),
''' progress bar and caption follow the loaded page. Toolbar buttons drive history, stop, refresh
''' and typed navigation, while the show, age and theme buttons and menu items each pass one fixed
''' address to Navigate and then copy wWeb.Url into cboURL. Navigation runs asynchronously inside
''' the control, so the DocumentCompleted handler rewrites cboURL and the caption once a page has
''' loaded, and ProgressChanged feeds the bar while it loads. The fixed game-index addresses share
''' the path pattern games/show/theme/age/index.jhtml, with "all-shows", "all-themes" or "all-ages"
''' filling any segment a button does not choose.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' GoBack returns False and stays on the current page when the history holds no earlier page;
    ''' the address box is then just refilled with the current address.
    ''' </summary>
    Private Sub cmdBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdBack.Click
        Me.wWeb.GoBack()
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    ''' <summary>
    ''' Mirrors cmdBack_Click using the forward history; when nothing lies ahead, the box shows the
    ''' current address again.
    ''' </summary>
    Private Sub cmdForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdForward.Click
        Me.wWeb.GoForward()
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    ''' <summary>
    ''' Halts the pending navigation or download without touching cboURL, the caption or the
    ''' progress bar.
    ''' </summary>
    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        Me.wWeb.Stop()
    End Sub

    ''' <summary>
    ''' Home is the unfiltered game index, with every segment of the games path set to its "all"
    ''' value.
    ''' </summary>
    Private Sub cmdHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdHome.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/all-shows/all-themes/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString

    End Sub

    ''' <summary>
    ''' Passes the typed text unchanged to Navigate; cboURL is not rewritten here because
    ''' DocumentCompleted writes the loaded address back once the page arrives. cboURL_KeyDown
    ''' repeats this call for the Enter key, so any change to how typed addresses are handled
    ''' belongs in both places.
    ''' </summary>
    Private Sub cmdGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdGo.Click
        Me.wWeb.Navigate(Me.cboURL.Text)

    End Sub

    ''' <summary>
    ''' Reloads the current document; the history and the address box stay as they are.
    ''' </summary>
    Private Sub cmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRefresh.Click
        Me.wWeb.Refresh()
    End Sub

    ''' <summary>
    ''' Runs after a document finishes loading, so it is where the address box and window caption
    ''' come to match the page, including pages reached through links inside the document that no
    ''' button handler sees.
    ''' </summary>
    Private Sub wWeb_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles wWeb.DocumentCompleted
        Me.cboURL.Text = Me.wWeb.Url.ToString
        Me.Text = Me.wWeb.DocumentTitle

    End Sub

    ''' <summary>
    ''' The event reports progress as Long values, while the ProgressBar takes Integer ones.
    ''' </summary>
    Private Sub wWeb_ProgressChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.WebBrowserProgressChangedEventArgs) Handles wWeb.ProgressChanged
        ' Maximum is set before Value so the range check below and the bar both use this event's
        ' maximum; Convert.ToInt32 raises OverflowException if MaximumProgress is beyond the
        ' Integer range.
        Me.ProgressBar1.Maximum = Convert.ToInt32(e.MaximumProgress)
        ' ProgressBar.Value throws outside its range, so such reports are skipped. For example,
        ' with MaximumProgress 100, a CurrentProgress of 40 moves the bar to 40, while -1 or 150
        ' leaves the bar where it was.
        If e.CurrentProgress >= 0 AndAlso e.CurrentProgress <= e.MaximumProgress Then
            Me.ProgressBar1.Value = Convert.ToInt32(e.CurrentProgress)
        End If
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub KidsMivoBexWebsiteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KidsMivoBexWebsiteToolStripMenuItem.Click
        Me.wWeb.Navigate("http://www.makersite.example")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    ''' <summary>
    ''' Each show button fills only the show segment of the games path and keeps all-themes and
    ''' all-ages.
    ''' </summary>
    Private Sub btnBackyardigans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackyardigans.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/backyardigans/all-themes/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub btnBluesClues_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBluesClues.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/blues-clues/all-themes/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub btnDora_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDoraTheExplorer.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/dora-the-explorer/all-themes/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub btnGoDiegoGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGoDiegoGo.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/go-diego-go/all-themes/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub btnMaxAndRuby_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMaxAndRuby.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/max-ruby/all-themes/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub btnKailan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKailan.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/ni-hao-kai-lan/all-themes/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub btnWonderPets_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWonderPets.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/wonder-pets/all-themes/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub btnWowWowWubbzy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWowWowWubbzy.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/wow-wow-wubbzy/all-themes/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub btnYoGabbaGabba_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnYoGabbaGabba.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/yo-gabba-gabba/all-themes/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    ''' <summary>
    ''' The age buttons fill only the age segment and leave all-shows and all-themes in place.
    ''' </summary>
    Private Sub btn23yearsold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn23yearsold.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/all-shows/all-themes/2-3-years/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub btn45yearsold_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn45yearsold.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/all-shows/all-themes/4-5-years/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    ''' <summary>
    ''' AboutBox1 here is that form's default instance, shown modelessly, so the browser stays
    ''' usable while it is open and repeated clicks reuse the same window.
    ''' </summary>
    Private Sub AboutKidsMivoBexNickJrBrowserToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutKidsMivoBexNickJrBrowserToolStripMenuItem.Click
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' Enter in the address box navigates exactly as cmdGo_Click does; other keys fall through to
    ''' normal editing of the text.
    ''' </summary>
    Private Sub cboURL_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboURL.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.wWeb.Navigate(Me.cboURL.Text)
        End If
    End Sub

    Private Sub GlossopediaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.wWeb.Navigate("http://www.globio.org/glossopedia/default.aspx?gclid=CPOtmeKQrJUCFSXNIgodEFn7ag")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    ''' <summary>
    ''' The theme menu changes only the middle segment, for example all-shows/art/all-ages.
    ''' </summary>
    Private Sub Art_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Art.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/all-shows/art/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub DressUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DressUp.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/all-shows/online-dress-up-games/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub LettersandSpelling_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LettersandSpelling.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/all-shows/letters-spelling-games/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub MatchingandSorting_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MatchingandSorting.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/all-shows/matching-sorting/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub MusicandMoves_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MusicandMoves.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/all-shows/music-moves/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub NumbersandShapes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumbersandShapes.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/all-shows/numbers-shapes/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub Puzzles_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Puzzles.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/all-shows/puzzle-games/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub Sports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Sports.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/all-shows/sports-games/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub


    Private Sub Stories_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Stories.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/all-shows/online-stories/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub Premium_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Premium.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/all-shows/premium-games/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub ZaboomafooToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.wWeb.Navigate("http://pbskids.org/fromkids/http://pbskids.org/zoboo/")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    ''' <summary>
    ''' Arcade and Adventure follow the same pattern as the other theme handlers: only the theme
    ''' segment is chosen, with all-shows and all-ages around it.
    ''' </summary>
    Private Sub Arcade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Arcade.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/all-shows/arcade-style/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString
    End Sub

    Private Sub Adventure_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Adventure.Click
        Me.wWeb.Navigate("http://www.nickjr.com/games/all-shows/adventure/all-ages/index.jhtml")
        Me.cboURL.Text = Me.wWeb.Url.ToString

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
