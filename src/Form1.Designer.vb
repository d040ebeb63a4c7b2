<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutKidsMivoBexNickJrBrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.KidsMivoBexWebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ThemesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Adventure = New System.Windows.Forms.ToolStripMenuItem
        Me.Arcade = New System.Windows.Forms.ToolStripMenuItem
        Me.Art = New System.Windows.Forms.ToolStripMenuItem
        Me.DressUp = New System.Windows.Forms.ToolStripMenuItem
        Me.LettersandSpelling = New System.Windows.Forms.ToolStripMenuItem
        Me.MatchingandSorting = New System.Windows.Forms.ToolStripMenuItem
        Me.MusicandMoves = New System.Windows.Forms.ToolStripMenuItem
        Me.NumbersandShapes = New System.Windows.Forms.ToolStripMenuItem
        Me.Puzzles = New System.Windows.Forms.ToolStripMenuItem
        Me.Sports = New System.Windows.Forms.ToolStripMenuItem
        Me.Stories = New System.Windows.Forms.ToolStripMenuItem
        Me.Premium = New System.Windows.Forms.ToolStripMenuItem
        Me.wWeb = New System.Windows.Forms.WebBrowser
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.cmdRefresh = New System.Windows.Forms.Button
        Me.cmdHome = New System.Windows.Forms.Button
        Me.cmdStop = New System.Windows.Forms.Button
        Me.cmdForward = New System.Windows.Forms.Button
        Me.cmdBack = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btn45yearsold = New System.Windows.Forms.Button
        Me.btn23yearsold = New System.Windows.Forms.Button
        Me.btnYoGabbaGabba = New System.Windows.Forms.Button
        Me.btnWowWowWubbzy = New System.Windows.Forms.Button
        Me.btnWonderPets = New System.Windows.Forms.Button
        Me.btnKailan = New System.Windows.Forms.Button
        Me.btnMaxAndRuby = New System.Windows.Forms.Button
        Me.btnGoDiegoGo = New System.Windows.Forms.Button
        Me.btnDoraTheExplorer = New System.Windows.Forms.Button
        Me.btnBluesClues = New System.Windows.Forms.Button
        Me.btnBackyardigans = New System.Windows.Forms.Button
        Me.lbCaption = New System.Windows.Forms.Label
        Me.cboURL = New System.Windows.Forms.ComboBox
        Me.cmdGo = New System.Windows.Forms.Button
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.HelpToolStripMenuItem, Me.ThemesToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(967, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(38, 20)
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(96, 22)
        Me.ExitToolStripMenuItem.Text = "&Exit"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutKidsMivoBexNickJrBrowserToolStripMenuItem, Me.KidsMivoBexWebsiteToolStripMenuItem})
        Me.HelpToolStripMenuItem.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(42, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'AboutKidsMivoBexNickJrBrowserToolStripMenuItem
        '
        Me.AboutKidsMivoBexNickJrBrowserToolStripMenuItem.Name = "AboutKidsMivoBexNickJrBrowserToolStripMenuItem"
        Me.AboutKidsMivoBexNickJrBrowserToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.AboutKidsMivoBexNickJrBrowserToolStripMenuItem.Text = "About Kids MivoBex Nick Jr Browser"
        '
        'KidsMivoBexWebsiteToolStripMenuItem
        '
        Me.KidsMivoBexWebsiteToolStripMenuItem.Name = "KidsMivoBexWebsiteToolStripMenuItem"
        Me.KidsMivoBexWebsiteToolStripMenuItem.Size = New System.Drawing.Size(266, 22)
        Me.KidsMivoBexWebsiteToolStripMenuItem.Text = "&Kids MivoBex Website"
        '
        'ThemesToolStripMenuItem
        '
        Me.ThemesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Adventure, Me.Arcade, Me.Art, Me.DressUp, Me.LettersandSpelling, Me.MatchingandSorting, Me.MusicandMoves, Me.NumbersandShapes, Me.Puzzles, Me.Sports, Me.Stories, Me.Premium})
        Me.ThemesToolStripMenuItem.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThemesToolStripMenuItem.Name = "ThemesToolStripMenuItem"
        Me.ThemesToolStripMenuItem.Size = New System.Drawing.Size(57, 20)
        Me.ThemesToolStripMenuItem.Text = "&Themes"
        '
        'Adventure
        '
        Me.Adventure.Name = "Adventure"
        Me.Adventure.Size = New System.Drawing.Size(185, 22)
        Me.Adventure.Text = "Adventure"
        '
        'Arcade
        '
        Me.Arcade.Name = "Arcade"
        Me.Arcade.Size = New System.Drawing.Size(185, 22)
        Me.Arcade.Text = "Arcade"
        '
        'Art
        '
        Me.Art.Name = "Art"
        Me.Art.Size = New System.Drawing.Size(185, 22)
        Me.Art.Text = "Art"
        '
        'DressUp
        '
        Me.DressUp.Name = "DressUp"
        Me.DressUp.Size = New System.Drawing.Size(185, 22)
        Me.DressUp.Text = "Dress Up"
        '
        'LettersandSpelling
        '
        Me.LettersandSpelling.Name = "LettersandSpelling"
        Me.LettersandSpelling.Size = New System.Drawing.Size(185, 22)
        Me.LettersandSpelling.Text = "Letters and Spelling"
        '
        'MatchingandSorting
        '
        Me.MatchingandSorting.Name = "MatchingandSorting"
        Me.MatchingandSorting.Size = New System.Drawing.Size(185, 22)
        Me.MatchingandSorting.Text = "Matching and Sorting"
        '
        'MusicandMoves
        '
        Me.MusicandMoves.Name = "MusicandMoves"
        Me.MusicandMoves.Size = New System.Drawing.Size(185, 22)
        Me.MusicandMoves.Text = "Music and Moves"
        '
        'NumbersandShapes
        '
        Me.NumbersandShapes.Name = "NumbersandShapes"
        Me.NumbersandShapes.Size = New System.Drawing.Size(185, 22)
        Me.NumbersandShapes.Text = "Numbers and Shapes"
        '
        'Puzzles
        '
        Me.Puzzles.Name = "Puzzles"
        Me.Puzzles.Size = New System.Drawing.Size(185, 22)
        Me.Puzzles.Text = "Puzzles"
        '
        'Sports
        '
        Me.Sports.Name = "Sports"
        Me.Sports.Size = New System.Drawing.Size(185, 22)
        Me.Sports.Text = "Sports"
        '
        'Stories
        '
        Me.Stories.Name = "Stories"
        Me.Stories.Size = New System.Drawing.Size(185, 22)
        Me.Stories.Text = "Stories"
        '
        'Premium
        '
        Me.Premium.Name = "Premium"
        Me.Premium.Size = New System.Drawing.Size(185, 22)
        Me.Premium.Text = "Premium"
        '
        'wWeb
        '
        Me.wWeb.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.wWeb.Location = New System.Drawing.Point(107, 79)
        Me.wWeb.MinimumSize = New System.Drawing.Size(20, 20)
        Me.wWeb.Name = "wWeb"
        Me.wWeb.Size = New System.Drawing.Size(860, 591)
        Me.wWeb.TabIndex = 1
        Me.wWeb.Url = New System.Uri("http://www.nickjr.com/games/all-shows/all-themes/all-ages/index.jhtml", System.UriKind.Absolute)
        '
        'GroupBox1
        '
        Me.GroupBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ProgressBar1)
        Me.GroupBox1.Controls.Add(Me.cmdRefresh)
        Me.GroupBox1.Controls.Add(Me.cmdHome)
        Me.GroupBox1.Controls.Add(Me.cmdStop)
        Me.GroupBox1.Controls.Add(Me.cmdForward)
        Me.GroupBox1.Controls.Add(Me.cmdBack)
        Me.GroupBox1.Location = New System.Drawing.Point(0, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(967, 46)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(444, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 15)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Loading "
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.ForeColor = System.Drawing.Color.SteelBlue
        Me.ProgressBar1.Location = New System.Drawing.Point(500, 14)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(455, 23)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 7
        '
        'cmdRefresh
        '
        Me.cmdRefresh.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdRefresh.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRefresh.ForeColor = System.Drawing.Color.White
        Me.cmdRefresh.Location = New System.Drawing.Point(336, 14)
        Me.cmdRefresh.Name = "cmdRefresh"
        Me.cmdRefresh.Size = New System.Drawing.Size(75, 23)
        Me.cmdRefresh.TabIndex = 9
        Me.cmdRefresh.Text = "&Refresh"
        Me.cmdRefresh.UseVisualStyleBackColor = False
        '
        'cmdHome
        '
        Me.cmdHome.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdHome.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdHome.ForeColor = System.Drawing.Color.White
        Me.cmdHome.Location = New System.Drawing.Point(255, 14)
        Me.cmdHome.Name = "cmdHome"
        Me.cmdHome.Size = New System.Drawing.Size(75, 23)
        Me.cmdHome.TabIndex = 8
        Me.cmdHome.Text = "&Home"
        Me.cmdHome.UseVisualStyleBackColor = False
        '
        'cmdStop
        '
        Me.cmdStop.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdStop.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdStop.ForeColor = System.Drawing.Color.White
        Me.cmdStop.Location = New System.Drawing.Point(174, 14)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(75, 23)
        Me.cmdStop.TabIndex = 7
        Me.cmdStop.Text = "Sto&p"
        Me.cmdStop.UseVisualStyleBackColor = False
        '
        'cmdForward
        '
        Me.cmdForward.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdForward.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdForward.ForeColor = System.Drawing.Color.White
        Me.cmdForward.Location = New System.Drawing.Point(93, 14)
        Me.cmdForward.Name = "cmdForward"
        Me.cmdForward.Size = New System.Drawing.Size(75, 23)
        Me.cmdForward.TabIndex = 6
        Me.cmdForward.Text = "For&ward"
        Me.cmdForward.UseVisualStyleBackColor = False
        '
        'cmdBack
        '
        Me.cmdBack.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdBack.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdBack.ForeColor = System.Drawing.Color.White
        Me.cmdBack.Location = New System.Drawing.Point(12, 14)
        Me.cmdBack.Name = "cmdBack"
        Me.cmdBack.Size = New System.Drawing.Size(75, 23)
        Me.cmdBack.TabIndex = 5
        Me.cmdBack.Text = "&Back"
        Me.cmdBack.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btn45yearsold)
        Me.GroupBox2.Controls.Add(Me.btn23yearsold)
        Me.GroupBox2.Controls.Add(Me.btnYoGabbaGabba)
        Me.GroupBox2.Controls.Add(Me.btnWowWowWubbzy)
        Me.GroupBox2.Controls.Add(Me.btnWonderPets)
        Me.GroupBox2.Controls.Add(Me.btnKailan)
        Me.GroupBox2.Controls.Add(Me.btnMaxAndRuby)
        Me.GroupBox2.Controls.Add(Me.btnGoDiegoGo)
        Me.GroupBox2.Controls.Add(Me.btnDoraTheExplorer)
        Me.GroupBox2.Controls.Add(Me.btnBluesClues)
        Me.GroupBox2.Controls.Add(Me.btnBackyardigans)
        Me.GroupBox2.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(0, 79)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(101, 591)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Fun -n- Games"
        '
        'btn45yearsold
        '
        Me.btn45yearsold.BackColor = System.Drawing.Color.SteelBlue
        Me.btn45yearsold.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn45yearsold.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn45yearsold.Location = New System.Drawing.Point(12, 519)
        Me.btn45yearsold.Name = "btn45yearsold"
        Me.btn45yearsold.Size = New System.Drawing.Size(75, 44)
        Me.btn45yearsold.TabIndex = 10
        Me.btn45yearsold.Text = "4-5 Years Old"
        Me.btn45yearsold.UseVisualStyleBackColor = False
        '
        'btn23yearsold
        '
        Me.btn23yearsold.BackColor = System.Drawing.Color.SteelBlue
        Me.btn23yearsold.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn23yearsold.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.btn23yearsold.Location = New System.Drawing.Point(12, 469)
        Me.btn23yearsold.Name = "btn23yearsold"
        Me.btn23yearsold.Size = New System.Drawing.Size(75, 44)
        Me.btn23yearsold.TabIndex = 9
        Me.btn23yearsold.Text = "2-3 Years  Old"
        Me.btn23yearsold.UseVisualStyleBackColor = False
        '
        'btnYoGabbaGabba
        '
        Me.btnYoGabbaGabba.Image = CType(resources.GetObject("btnYoGabbaGabba.Image"), System.Drawing.Image)
        Me.btnYoGabbaGabba.Location = New System.Drawing.Point(12, 419)
        Me.btnYoGabbaGabba.Name = "btnYoGabbaGabba"
        Me.btnYoGabbaGabba.Size = New System.Drawing.Size(75, 44)
        Me.btnYoGabbaGabba.TabIndex = 8
        Me.btnYoGabbaGabba.UseVisualStyleBackColor = True
        '
        'btnWowWowWubbzy
        '
        Me.btnWowWowWubbzy.Image = CType(resources.GetObject("btnWowWowWubbzy.Image"), System.Drawing.Image)
        Me.btnWowWowWubbzy.Location = New System.Drawing.Point(12, 369)
        Me.btnWowWowWubbzy.Name = "btnWowWowWubbzy"
        Me.btnWowWowWubbzy.Size = New System.Drawing.Size(75, 44)
        Me.btnWowWowWubbzy.TabIndex = 7
        Me.btnWowWowWubbzy.UseVisualStyleBackColor = True
        '
        'btnWonderPets
        '
        Me.btnWonderPets.Image = CType(resources.GetObject("btnWonderPets.Image"), System.Drawing.Image)
        Me.btnWonderPets.Location = New System.Drawing.Point(12, 319)
        Me.btnWonderPets.Name = "btnWonderPets"
        Me.btnWonderPets.Size = New System.Drawing.Size(75, 44)
        Me.btnWonderPets.TabIndex = 6
        Me.btnWonderPets.UseVisualStyleBackColor = True
        '
        'btnKailan
        '
        Me.btnKailan.Image = CType(resources.GetObject("btnKailan.Image"), System.Drawing.Image)
        Me.btnKailan.Location = New System.Drawing.Point(12, 269)
        Me.btnKailan.Name = "btnKailan"
        Me.btnKailan.Size = New System.Drawing.Size(75, 44)
        Me.btnKailan.TabIndex = 5
        Me.btnKailan.UseVisualStyleBackColor = True
        '
        'btnMaxAndRuby
        '
        Me.btnMaxAndRuby.Image = CType(resources.GetObject("btnMaxAndRuby.Image"), System.Drawing.Image)
        Me.btnMaxAndRuby.Location = New System.Drawing.Point(12, 219)
        Me.btnMaxAndRuby.Name = "btnMaxAndRuby"
        Me.btnMaxAndRuby.Size = New System.Drawing.Size(75, 44)
        Me.btnMaxAndRuby.TabIndex = 4
        Me.btnMaxAndRuby.UseVisualStyleBackColor = True
        '
        'btnGoDiegoGo
        '
        Me.btnGoDiegoGo.Image = CType(resources.GetObject("btnGoDiegoGo.Image"), System.Drawing.Image)
        Me.btnGoDiegoGo.Location = New System.Drawing.Point(12, 169)
        Me.btnGoDiegoGo.Name = "btnGoDiegoGo"
        Me.btnGoDiegoGo.Size = New System.Drawing.Size(75, 44)
        Me.btnGoDiegoGo.TabIndex = 3
        Me.btnGoDiegoGo.UseVisualStyleBackColor = True
        '
        'btnDoraTheExplorer
        '
        Me.btnDoraTheExplorer.Image = CType(resources.GetObject("btnDoraTheExplorer.Image"), System.Drawing.Image)
        Me.btnDoraTheExplorer.Location = New System.Drawing.Point(12, 119)
        Me.btnDoraTheExplorer.Name = "btnDoraTheExplorer"
        Me.btnDoraTheExplorer.Size = New System.Drawing.Size(75, 44)
        Me.btnDoraTheExplorer.TabIndex = 2
        Me.btnDoraTheExplorer.UseVisualStyleBackColor = True
        '
        'btnBluesClues
        '
        Me.btnBluesClues.Image = CType(resources.GetObject("btnBluesClues.Image"), System.Drawing.Image)
        Me.btnBluesClues.Location = New System.Drawing.Point(12, 69)
        Me.btnBluesClues.Name = "btnBluesClues"
        Me.btnBluesClues.Size = New System.Drawing.Size(75, 44)
        Me.btnBluesClues.TabIndex = 1
        Me.btnBluesClues.UseVisualStyleBackColor = True
        '
        'btnBackyardigans
        '
        Me.btnBackyardigans.Image = CType(resources.GetObject("btnBackyardigans.Image"), System.Drawing.Image)
        Me.btnBackyardigans.Location = New System.Drawing.Point(12, 19)
        Me.btnBackyardigans.Name = "btnBackyardigans"
        Me.btnBackyardigans.Size = New System.Drawing.Size(75, 44)
        Me.btnBackyardigans.TabIndex = 0
        Me.btnBackyardigans.UseVisualStyleBackColor = True
        '
        'lbCaption
        '
        Me.lbCaption.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lbCaption.AutoSize = True
        Me.lbCaption.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbCaption.Location = New System.Drawing.Point(444, 10)
        Me.lbCaption.Name = "lbCaption"
        Me.lbCaption.Size = New System.Drawing.Size(48, 15)
        Me.lbCaption.TabIndex = 4
        Me.lbCaption.Text = "Address"
        '
        'cboURL
        '
        Me.cboURL.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cboURL.FormattingEnabled = True
        Me.cboURL.Location = New System.Drawing.Point(500, 7)
        Me.cboURL.Name = "cboURL"
        Me.cboURL.Size = New System.Drawing.Size(374, 21)
        Me.cboURL.TabIndex = 5
        '
        'cmdGo
        '
        Me.cmdGo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmdGo.BackColor = System.Drawing.Color.SteelBlue
        Me.cmdGo.Font = New System.Drawing.Font("Comic Sans MS", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdGo.ForeColor = System.Drawing.Color.White
        Me.cmdGo.Location = New System.Drawing.Point(880, 7)
        Me.cmdGo.Name = "cmdGo"
        Me.cmdGo.Size = New System.Drawing.Size(75, 21)
        Me.cmdGo.TabIndex = 6
        Me.cmdGo.Text = "Go!"
        Me.cmdGo.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(967, 673)
        Me.Controls.Add(Me.cmdGo)
        Me.Controls.Add(Me.cboURL)
        Me.Controls.Add(Me.lbCaption)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.wWeb)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Kids MivoBex Nick Jr. Browser"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutKidsMivoBexNickJrBrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KidsMivoBexWebsiteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents wWeb As System.Windows.Forms.WebBrowser
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents cmdForward As System.Windows.Forms.Button
    Friend WithEvents cmdBack As System.Windows.Forms.Button
    Friend WithEvents lbCaption As System.Windows.Forms.Label
    Friend WithEvents cmdHome As System.Windows.Forms.Button
    Friend WithEvents cboURL As System.Windows.Forms.ComboBox
    Friend WithEvents cmdGo As System.Windows.Forms.Button
    Friend WithEvents cmdRefresh As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btn45yearsold As System.Windows.Forms.Button
    Friend WithEvents btn23yearsold As System.Windows.Forms.Button
    Friend WithEvents btnYoGabbaGabba As System.Windows.Forms.Button
    Friend WithEvents btnWowWowWubbzy As System.Windows.Forms.Button
    Friend WithEvents btnWonderPets As System.Windows.Forms.Button
    Friend WithEvents btnKailan As System.Windows.Forms.Button
    Friend WithEvents btnMaxAndRuby As System.Windows.Forms.Button
    Friend WithEvents btnGoDiegoGo As System.Windows.Forms.Button
    Friend WithEvents btnDoraTheExplorer As System.Windows.Forms.Button
    Friend WithEvents btnBluesClues As System.Windows.Forms.Button
    Friend WithEvents btnBackyardigans As System.Windows.Forms.Button
    Friend WithEvents ThemesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Adventure As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Arcade As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Art As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DressUp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LettersandSpelling As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MatchingandSorting As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MusicandMoves As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NumbersandShapes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Puzzles As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Sports As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Stories As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Premium As System.Windows.Forms.ToolStripMenuItem

End Class
