Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripSplitButton()
        Me.SeiteninformationenAnzeigenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.FacebookStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.HauptseiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BenachrichtigungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MeineFreundeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NachrichtenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GruppenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterStrip = New System.Windows.Forms.ToolStripMenuItem()
        Me.HauptseiteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerbindeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EntdeckeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GAGToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrendingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VoteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IMDbToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoviesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TVToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VideosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CommunityToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WikipediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HauptseiteToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThemenportaleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlleArtikelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZufälligeSeiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YouTubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KeineSmartTagsVerfügbarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripComboBox1 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripComboBox2 = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FavoritenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZuFavoritenHinzufügenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SchnellzugriffeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.FavoritenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmartMenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.USERToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SperrenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.DownloadsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrismToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HilfeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddOnCenterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MehrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÜberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DebugToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedPacmanToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MazeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PongoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LiquidToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SmartSearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.IncognitoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem()
        Me.StoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddOnsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.TabLöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabHinzufügenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSplitButton2 = New System.Windows.Forms.ToolStripSplitButton()
        Me.SecureLock = New System.Windows.Forms.ToolStripSplitButton()
        Me.SichereVerbindungHergestelltToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.Label1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.TabHinzufügenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabLöschenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.passpanel = New System.Windows.Forms.Panel()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Panel16 = New System.Windows.Forms.Panel()
        Me.Panel20 = New System.Windows.Forms.Panel()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Panel18 = New System.Windows.Forms.Panel()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Panel8 = New System.Windows.Forms.Panel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ZurückToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VorwärtsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AktualisierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartsekToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebKitBrowser1 = New WebKit.WebKitBrowser()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Panel25 = New System.Windows.Forms.Panel()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Panel22 = New System.Windows.Forms.Panel()
        Me.Panel23 = New System.Windows.Forms.Panel()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Panel24 = New System.Windows.Forms.Panel()
        Me.NotiPlace1 = New System.Windows.Forms.PictureBox()
        Me.NotiPlace6 = New System.Windows.Forms.PictureBox()
        Me.NotiPlace2 = New System.Windows.Forms.PictureBox()
        Me.NotiPlace5 = New System.Windows.Forms.PictureBox()
        Me.NotiPlace3 = New System.Windows.Forms.PictureBox()
        Me.NotiPlace4 = New System.Windows.Forms.PictureBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Rollout = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.searchpan = New System.Windows.Forms.Panel()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundFinisher = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundFinisher2 = New System.ComponentModel.BackgroundWorker()
        Me.BackgroundFinisher3 = New System.ComponentModel.BackgroundWorker()
        Me.MainStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.NeuerTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabEntfernenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.TabsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TabWiederherstellenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartseiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsiteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeiteSpeichernToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeiteEinrichtenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SeiteneigenschaftenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DruckenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.QuellcodeAnzeigenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WebsiteUntersuchenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TeilenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EMailToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.LiquidIMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SiteAlsUnsicherMeldenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VerlaufToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VollbildmodusToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RaeportBogsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.BeendenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.border = New System.Windows.Forms.Panel()
        Me.ladebalken = New System.Windows.Forms.Panel()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ElnevioÖffnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BeendenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HiddenShortcutBar = New System.Windows.Forms.MenuStrip()
        Me.HiddenShortcutBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FocusBarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowHistoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowDownloadsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddBookmarkToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SavePageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HomepageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SearchOnPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InspectPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintPageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestoreTabToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.passpanel.SuspendLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel16.SuspendLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel18.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel8.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.Panel25.SuspendLayout()
        Me.Panel22.SuspendLayout()
        Me.Panel24.SuspendLayout()
        CType(Me.NotiPlace1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotiPlace6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotiPlace2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotiPlace5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotiPlace3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NotiPlace4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.searchpan.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainStrip.SuspendLayout()
        Me.border.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.HiddenShortcutBar.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.BackColor = System.Drawing.Color.White
        Me.ToolStrip1.BackgroundImage = CType(resources.GetObject("ToolStrip1.BackgroundImage"), System.Drawing.Image)
        Me.ToolStrip1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ToolStrip1.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip1.ImageScalingSize = New System.Drawing.Size(17, 17)
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton4, Me.ToolStripButton7, Me.ToolStripComboBox1, Me.ToolStripButton3, Me.ToolStripComboBox2, Me.ToolStripButton6, Me.ToolStripButton5, Me.ToolStripButton8})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(960, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton1.Image = CType(resources.GetObject("ToolStripButton1.Image"), System.Drawing.Image)
        Me.ToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton1.Name = "ToolStripButton1"
        Me.ToolStripButton1.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton1.Text = "Zurück"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton2.Image = CType(resources.GetObject("ToolStripButton2.Image"), System.Drawing.Image)
        Me.ToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton2.Name = "ToolStripButton2"
        Me.ToolStripButton2.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton2.Text = "Vor"
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton4.Image = CType(resources.GetObject("ToolStripButton4.Image"), System.Drawing.Image)
        Me.ToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton4.Name = "ToolStripButton4"
        Me.ToolStripButton4.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton4.Text = "Aktualisieren"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton7.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SeiteninformationenAnzeigenToolStripMenuItem, Me.ToolStripSeparator1, Me.FacebookStrip, Me.ToolStripMenuItem32, Me.ToolStripMenuItem24, Me.TwitterStrip, Me.GAGToolStripMenuItem, Me.IMDbToolStripMenuItem, Me.WikipediaToolStripMenuItem, Me.YouTubeToolStripMenuItem, Me.KeineSmartTagsVerfügbarToolStripMenuItem})
        Me.ToolStripButton7.Image = My.Resources.Resources.emptypage
        Me.ToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton7.Name = "ToolStripButton7"
        Me.ToolStripButton7.Size = New System.Drawing.Size(33, 22)
        Me.ToolStripButton7.Text = "Seiteninformationen"
        '
        'SeiteninformationenAnzeigenToolStripMenuItem
        '
        Me.SeiteninformationenAnzeigenToolStripMenuItem.Image = CType(resources.GetObject("SeiteninformationenAnzeigenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SeiteninformationenAnzeigenToolStripMenuItem.Name = "SeiteninformationenAnzeigenToolStripMenuItem"
        Me.SeiteninformationenAnzeigenToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.SeiteninformationenAnzeigenToolStripMenuItem.Text = "Seiteninformationen anzeigen"
        Me.SeiteninformationenAnzeigenToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(230, 6)
        Me.ToolStripSeparator1.Visible = False
        '
        'FacebookStrip
        '
        Me.FacebookStrip.BackColor = System.Drawing.Color.White
        Me.FacebookStrip.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HauptseiteToolStripMenuItem, Me.BenachrichtigungenToolStripMenuItem, Me.MeineFreundeToolStripMenuItem, Me.NachrichtenToolStripMenuItem, Me.GruppenToolStripMenuItem})
        Me.FacebookStrip.Name = "FacebookStrip"
        Me.FacebookStrip.Size = New System.Drawing.Size(233, 24)
        Me.FacebookStrip.Text = "Facebook"
        Me.FacebookStrip.Visible = False
        '
        'HauptseiteToolStripMenuItem
        '
        Me.HauptseiteToolStripMenuItem.Name = "HauptseiteToolStripMenuItem"
        Me.HauptseiteToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.HauptseiteToolStripMenuItem.Text = "Hauptseite"
        '
        'BenachrichtigungenToolStripMenuItem
        '
        Me.BenachrichtigungenToolStripMenuItem.Name = "BenachrichtigungenToolStripMenuItem"
        Me.BenachrichtigungenToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.BenachrichtigungenToolStripMenuItem.Text = "Benachrichtigungen"
        '
        'MeineFreundeToolStripMenuItem
        '
        Me.MeineFreundeToolStripMenuItem.Name = "MeineFreundeToolStripMenuItem"
        Me.MeineFreundeToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.MeineFreundeToolStripMenuItem.Text = "Meine Freunde"
        '
        'NachrichtenToolStripMenuItem
        '
        Me.NachrichtenToolStripMenuItem.Name = "NachrichtenToolStripMenuItem"
        Me.NachrichtenToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.NachrichtenToolStripMenuItem.Text = "Nachrichten"
        '
        'GruppenToolStripMenuItem
        '
        Me.GruppenToolStripMenuItem.Name = "GruppenToolStripMenuItem"
        Me.GruppenToolStripMenuItem.Size = New System.Drawing.Size(181, 22)
        Me.GruppenToolStripMenuItem.Text = "Gruppen"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.BackColor = System.Drawing.Color.White
        Me.ToolStripMenuItem32.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem33, Me.ToolStripMenuItem34, Me.ToolStripMenuItem35})
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(233, 24)
        Me.ToolStripMenuItem32.Text = "Twitter"
        Me.ToolStripMenuItem32.Visible = False
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(131, 22)
        Me.ToolStripMenuItem33.Text = "Hauptseite"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(131, 22)
        Me.ToolStripMenuItem34.Text = "Verbinde"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(131, 22)
        Me.ToolStripMenuItem35.Text = "Entdecke"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.BackColor = System.Drawing.Color.White
        Me.ToolStripMenuItem24.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem27, Me.ToolStripMenuItem28, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.ToolStripMenuItem31})
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(233, 24)
        Me.ToolStripMenuItem24.Text = "Facebook"
        Me.ToolStripMenuItem24.Visible = False
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem27.Text = "Hauptseite"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem28.Text = "Benachrichtigungen"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem29.Text = "Meine Freunde"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem30.Text = "Nachrichten"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(181, 22)
        Me.ToolStripMenuItem31.Text = "Gruppen"
        '
        'TwitterStrip
        '
        Me.TwitterStrip.BackColor = System.Drawing.Color.White
        Me.TwitterStrip.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HauptseiteToolStripMenuItem1, Me.VerbindeToolStripMenuItem, Me.EntdeckeToolStripMenuItem})
        Me.TwitterStrip.Name = "TwitterStrip"
        Me.TwitterStrip.Size = New System.Drawing.Size(233, 24)
        Me.TwitterStrip.Text = "Twitter"
        Me.TwitterStrip.Visible = False
        '
        'HauptseiteToolStripMenuItem1
        '
        Me.HauptseiteToolStripMenuItem1.Name = "HauptseiteToolStripMenuItem1"
        Me.HauptseiteToolStripMenuItem1.Size = New System.Drawing.Size(131, 22)
        Me.HauptseiteToolStripMenuItem1.Text = "Hauptseite"
        '
        'VerbindeToolStripMenuItem
        '
        Me.VerbindeToolStripMenuItem.Name = "VerbindeToolStripMenuItem"
        Me.VerbindeToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.VerbindeToolStripMenuItem.Text = "Verbinde"
        '
        'EntdeckeToolStripMenuItem
        '
        Me.EntdeckeToolStripMenuItem.Name = "EntdeckeToolStripMenuItem"
        Me.EntdeckeToolStripMenuItem.Size = New System.Drawing.Size(131, 22)
        Me.EntdeckeToolStripMenuItem.Text = "Entdecke"
        '
        'GAGToolStripMenuItem
        '
        Me.GAGToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.GAGToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HotToolStripMenuItem, Me.TrendingToolStripMenuItem, Me.VoteToolStripMenuItem})
        Me.GAGToolStripMenuItem.Name = "GAGToolStripMenuItem"
        Me.GAGToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.GAGToolStripMenuItem.Text = "9GAG"
        Me.GAGToolStripMenuItem.Visible = False
        '
        'HotToolStripMenuItem
        '
        Me.HotToolStripMenuItem.Name = "HotToolStripMenuItem"
        Me.HotToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.HotToolStripMenuItem.Text = "Hot"
        '
        'TrendingToolStripMenuItem
        '
        Me.TrendingToolStripMenuItem.Name = "TrendingToolStripMenuItem"
        Me.TrendingToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.TrendingToolStripMenuItem.Text = "Trending"
        '
        'VoteToolStripMenuItem
        '
        Me.VoteToolStripMenuItem.Name = "VoteToolStripMenuItem"
        Me.VoteToolStripMenuItem.Size = New System.Drawing.Size(122, 22)
        Me.VoteToolStripMenuItem.Text = "Vote"
        '
        'IMDbToolStripMenuItem
        '
        Me.IMDbToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.IMDbToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MoviesToolStripMenuItem, Me.TVToolStripMenuItem, Me.NewsToolStripMenuItem, Me.VideosToolStripMenuItem, Me.CommunityToolStripMenuItem})
        Me.IMDbToolStripMenuItem.Name = "IMDbToolStripMenuItem"
        Me.IMDbToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.IMDbToolStripMenuItem.Text = "IMDb"
        Me.IMDbToolStripMenuItem.Visible = False
        '
        'MoviesToolStripMenuItem
        '
        Me.MoviesToolStripMenuItem.Name = "MoviesToolStripMenuItem"
        Me.MoviesToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.MoviesToolStripMenuItem.Text = "Movies"
        '
        'TVToolStripMenuItem
        '
        Me.TVToolStripMenuItem.Name = "TVToolStripMenuItem"
        Me.TVToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.TVToolStripMenuItem.Text = "TV"
        '
        'NewsToolStripMenuItem
        '
        Me.NewsToolStripMenuItem.Name = "NewsToolStripMenuItem"
        Me.NewsToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.NewsToolStripMenuItem.Text = "News"
        '
        'VideosToolStripMenuItem
        '
        Me.VideosToolStripMenuItem.Name = "VideosToolStripMenuItem"
        Me.VideosToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.VideosToolStripMenuItem.Text = "Videos"
        '
        'CommunityToolStripMenuItem
        '
        Me.CommunityToolStripMenuItem.Name = "CommunityToolStripMenuItem"
        Me.CommunityToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.CommunityToolStripMenuItem.Text = "Community"
        '
        'WikipediaToolStripMenuItem
        '
        Me.WikipediaToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.WikipediaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HauptseiteToolStripMenuItem2, Me.ThemenportaleToolStripMenuItem, Me.AlleArtikelToolStripMenuItem, Me.ZufälligeSeiteToolStripMenuItem})
        Me.WikipediaToolStripMenuItem.Name = "WikipediaToolStripMenuItem"
        Me.WikipediaToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.WikipediaToolStripMenuItem.Text = "Wikipedia"
        Me.WikipediaToolStripMenuItem.Visible = False
        '
        'HauptseiteToolStripMenuItem2
        '
        Me.HauptseiteToolStripMenuItem2.Name = "HauptseiteToolStripMenuItem2"
        Me.HauptseiteToolStripMenuItem2.Size = New System.Drawing.Size(155, 22)
        Me.HauptseiteToolStripMenuItem2.Text = "Hauptseite"
        '
        'ThemenportaleToolStripMenuItem
        '
        Me.ThemenportaleToolStripMenuItem.Name = "ThemenportaleToolStripMenuItem"
        Me.ThemenportaleToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ThemenportaleToolStripMenuItem.Text = "Themenportale"
        '
        'AlleArtikelToolStripMenuItem
        '
        Me.AlleArtikelToolStripMenuItem.Name = "AlleArtikelToolStripMenuItem"
        Me.AlleArtikelToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.AlleArtikelToolStripMenuItem.Text = "Alle Artikel"
        '
        'ZufälligeSeiteToolStripMenuItem
        '
        Me.ZufälligeSeiteToolStripMenuItem.Name = "ZufälligeSeiteToolStripMenuItem"
        Me.ZufälligeSeiteToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.ZufälligeSeiteToolStripMenuItem.Text = "Zufällige Seite"
        '
        'YouTubeToolStripMenuItem
        '
        Me.YouTubeToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.YouTubeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem23})
        Me.YouTubeToolStripMenuItem.Name = "YouTubeToolStripMenuItem"
        Me.YouTubeToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.YouTubeToolStripMenuItem.Text = "YouTube"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(107, 22)
        Me.ToolStripMenuItem23.Text = "Home"
        '
        'KeineSmartTagsVerfügbarToolStripMenuItem
        '
        Me.KeineSmartTagsVerfügbarToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.KeineSmartTagsVerfügbarToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.KeineSmartTagsVerfügbarToolStripMenuItem.ForeColor = System.Drawing.Color.Silver
        Me.KeineSmartTagsVerfügbarToolStripMenuItem.Name = "KeineSmartTagsVerfügbarToolStripMenuItem"
        Me.KeineSmartTagsVerfügbarToolStripMenuItem.Size = New System.Drawing.Size(233, 24)
        Me.KeineSmartTagsVerfügbarToolStripMenuItem.Text = "- keine SmartTags verfügbar -"
        Me.KeineSmartTagsVerfügbarToolStripMenuItem.Visible = False
        '
        'ToolStripComboBox1
        '
        Me.ToolStripComboBox1.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.ToolStripComboBox1.AutoSize = False
        Me.ToolStripComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ToolStripComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Standard
        Me.ToolStripComboBox1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ToolStripComboBox1.Name = "ToolStripComboBox1"
        Me.ToolStripComboBox1.Size = New System.Drawing.Size(650, 23)
        Me.ToolStripComboBox1.Text = "URL eingeben"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton3.Image = CType(resources.GetObject("ToolStripButton3.Image"), System.Drawing.Image)
        Me.ToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton3.Name = "ToolStripButton3"
        Me.ToolStripButton3.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton3.Text = "Los!"
        '
        'ToolStripComboBox2
        '
        Me.ToolStripComboBox2.DropDownHeight = 1
        Me.ToolStripComboBox2.DropDownWidth = 1
        Me.ToolStripComboBox2.IntegralHeight = False
        Me.ToolStripComboBox2.Name = "ToolStripComboBox2"
        Me.ToolStripComboBox2.Size = New System.Drawing.Size(150, 25)
        Me.ToolStripComboBox2.Text = "Suchen"
        Me.ToolStripComboBox2.Visible = False
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton6.Image = CType(resources.GetObject("ToolStripButton6.Image"), System.Drawing.Image)
        Me.ToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton6.Name = "ToolStripButton6"
        Me.ToolStripButton6.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton6.Text = "Suchen"
        Me.ToolStripButton6.Visible = False
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripButton5.Image = CType(resources.GetObject("ToolStripButton5.Image"), System.Drawing.Image)
        Me.ToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton5.Name = "ToolStripButton5"
        Me.ToolStripButton5.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton5.Text = "Mehr..."
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripButton8.ForeColor = System.Drawing.Color.White
        Me.ToolStripButton8.Image = My.Resources.Resources.nonot
        Me.ToolStripButton8.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripButton8.Name = "ToolStripButton8"
        Me.ToolStripButton8.Size = New System.Drawing.Size(23, 22)
        Me.ToolStripButton8.Text = "0"
        Me.ToolStripButton8.TextImageRelation = System.Windows.Forms.TextImageRelation.Overlay
        Me.ToolStripButton8.ToolTipText = "Benachrichtigungen"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(960, 24)
        Me.MenuStrip1.TabIndex = 2
        Me.MenuStrip1.Text = "MenuStrip1"
        Me.MenuStrip1.Visible = False
        '
        'FavoritenToolStripMenuItem
        '
        Me.FavoritenToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.FavoritenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZuFavoritenHinzufügenToolStripMenuItem, Me.SchnellzugriffeToolStripMenuItem, Me.ToolStripSeparator4, Me.FavoritenToolStripMenuItem1})
        Me.FavoritenToolStripMenuItem.Image = CType(resources.GetObject("FavoritenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.FavoritenToolStripMenuItem.Name = "FavoritenToolStripMenuItem"
        Me.FavoritenToolStripMenuItem.Size = New System.Drawing.Size(196, 24)
        Me.FavoritenToolStripMenuItem.Text = "Favoriten"
        '
        'ZuFavoritenHinzufügenToolStripMenuItem
        '
        Me.ZuFavoritenHinzufügenToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.ZuFavoritenHinzufügenToolStripMenuItem.Image = CType(resources.GetObject("ZuFavoritenHinzufügenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZuFavoritenHinzufügenToolStripMenuItem.Name = "ZuFavoritenHinzufügenToolStripMenuItem"
        Me.ZuFavoritenHinzufügenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.ZuFavoritenHinzufügenToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.ZuFavoritenHinzufügenToolStripMenuItem.Text = "Zu Favoriten hinzufügen"
        '
        'SchnellzugriffeToolStripMenuItem
        '
        Me.SchnellzugriffeToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.SchnellzugriffeToolStripMenuItem.Image = CType(resources.GetObject("SchnellzugriffeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SchnellzugriffeToolStripMenuItem.Name = "SchnellzugriffeToolStripMenuItem"
        Me.SchnellzugriffeToolStripMenuItem.Size = New System.Drawing.Size(247, 22)
        Me.SchnellzugriffeToolStripMenuItem.Text = "Schnellzugriffe"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.BackColor = System.Drawing.Color.White
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(244, 6)
        '
        'FavoritenToolStripMenuItem1
        '
        Me.FavoritenToolStripMenuItem1.BackColor = System.Drawing.Color.White
        Me.FavoritenToolStripMenuItem1.Image = CType(resources.GetObject("FavoritenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.FavoritenToolStripMenuItem1.Name = "FavoritenToolStripMenuItem1"
        Me.FavoritenToolStripMenuItem1.Size = New System.Drawing.Size(247, 22)
        Me.FavoritenToolStripMenuItem1.Text = "Favoriten..."
        '
        'SmartMenuToolStripMenuItem
        '
        Me.SmartMenuToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.SmartMenuToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.USERToolStripMenuItem, Me.ToolStripSeparator6, Me.DownloadsToolStripMenuItem, Me.PrismToolStripMenuItem, Me.HilfeToolStripMenuItem, Me.AddOnCenterToolStripMenuItem, Me.UpdateToolStripMenuItem, Me.MehrToolStripMenuItem, Me.ÜberToolStripMenuItem, Me.DebugToolStripMenuItem})
        Me.SmartMenuToolStripMenuItem.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SmartMenuToolStripMenuItem.Image = CType(resources.GetObject("SmartMenuToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SmartMenuToolStripMenuItem.Name = "SmartMenuToolStripMenuItem"
        Me.SmartMenuToolStripMenuItem.Size = New System.Drawing.Size(196, 24)
        Me.SmartMenuToolStripMenuItem.Text = "Tools"
        '
        'USERToolStripMenuItem
        '
        Me.USERToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.USERToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SperrenToolStripMenuItem})
        Me.USERToolStripMenuItem.Name = "USERToolStripMenuItem"
        Me.USERToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.USERToolStripMenuItem.Text = "USER"
        '
        'SperrenToolStripMenuItem
        '
        Me.SperrenToolStripMenuItem.Image = CType(resources.GetObject("SperrenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SperrenToolStripMenuItem.Name = "SperrenToolStripMenuItem"
        Me.SperrenToolStripMenuItem.Size = New System.Drawing.Size(114, 22)
        Me.SperrenToolStripMenuItem.Text = "Sperren"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.BackColor = System.Drawing.Color.White
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(158, 6)
        '
        'DownloadsToolStripMenuItem
        '
        Me.DownloadsToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.DownloadsToolStripMenuItem.Image = CType(resources.GetObject("DownloadsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DownloadsToolStripMenuItem.Name = "DownloadsToolStripMenuItem"
        Me.DownloadsToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.DownloadsToolStripMenuItem.Text = "Downloads"
        '
        'PrismToolStripMenuItem
        '
        Me.PrismToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.PrismToolStripMenuItem.Image = CType(resources.GetObject("PrismToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PrismToolStripMenuItem.Name = "PrismToolStripMenuItem"
        Me.PrismToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.PrismToolStripMenuItem.Text = "Prism"
        Me.PrismToolStripMenuItem.Visible = False
        '
        'HilfeToolStripMenuItem
        '
        Me.HilfeToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.HilfeToolStripMenuItem.Image = CType(resources.GetObject("HilfeToolStripMenuItem.Image"), System.Drawing.Image)
        Me.HilfeToolStripMenuItem.Name = "HilfeToolStripMenuItem"
        Me.HilfeToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HilfeToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.HilfeToolStripMenuItem.Text = "Hilfe"
        Me.HilfeToolStripMenuItem.Visible = False
        '
        'AddOnCenterToolStripMenuItem
        '
        Me.AddOnCenterToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.AddOnCenterToolStripMenuItem.Image = CType(resources.GetObject("AddOnCenterToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AddOnCenterToolStripMenuItem.Name = "AddOnCenterToolStripMenuItem"
        Me.AddOnCenterToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.AddOnCenterToolStripMenuItem.Text = "AddOn Center"
        Me.AddOnCenterToolStripMenuItem.Visible = False
        '
        'UpdateToolStripMenuItem
        '
        Me.UpdateToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.UpdateToolStripMenuItem.Image = CType(resources.GetObject("UpdateToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UpdateToolStripMenuItem.Name = "UpdateToolStripMenuItem"
        Me.UpdateToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.U), System.Windows.Forms.Keys)
        Me.UpdateToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.UpdateToolStripMenuItem.Text = "Updates"
        Me.UpdateToolStripMenuItem.Visible = False
        '
        'MehrToolStripMenuItem
        '
        Me.MehrToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.MehrToolStripMenuItem.Image = CType(resources.GetObject("MehrToolStripMenuItem.Image"), System.Drawing.Image)
        Me.MehrToolStripMenuItem.Name = "MehrToolStripMenuItem"
        Me.MehrToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.MehrToolStripMenuItem.Text = "Einstellungen"
        '
        'ÜberToolStripMenuItem
        '
        Me.ÜberToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.ÜberToolStripMenuItem.Image = CType(resources.GetObject("ÜberToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ÜberToolStripMenuItem.Name = "ÜberToolStripMenuItem"
        Me.ÜberToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ÜberToolStripMenuItem.Text = "Über"
        '
        'DebugToolStripMenuItem
        '
        Me.DebugToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.DebugToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FeedPacmanToolStripMenuItem, Me.MazeToolStripMenuItem, Me.PongoToolStripMenuItem, Me.TwitterToolStripMenuItem, Me.LiquidToolStripMenuItem, Me.SmartSearchToolStripMenuItem, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.IncognitoToolStripMenuItem, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26})
        Me.DebugToolStripMenuItem.Image = CType(resources.GetObject("DebugToolStripMenuItem.Image"), System.Drawing.Image)
        Me.DebugToolStripMenuItem.Name = "DebugToolStripMenuItem"
        Me.DebugToolStripMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.DebugToolStripMenuItem.Text = "Debug"
        Me.DebugToolStripMenuItem.Visible = False
        '
        'FeedPacmanToolStripMenuItem
        '
        Me.FeedPacmanToolStripMenuItem.Name = "FeedPacmanToolStripMenuItem"
        Me.FeedPacmanToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.FeedPacmanToolStripMenuItem.Text = "Feed Pacman"
        '
        'MazeToolStripMenuItem
        '
        Me.MazeToolStripMenuItem.Name = "MazeToolStripMenuItem"
        Me.MazeToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.MazeToolStripMenuItem.Text = "Maze"
        '
        'PongoToolStripMenuItem
        '
        Me.PongoToolStripMenuItem.Name = "PongoToolStripMenuItem"
        Me.PongoToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.PongoToolStripMenuItem.Text = "Pongo"
        '
        'TwitterToolStripMenuItem
        '
        Me.TwitterToolStripMenuItem.Name = "TwitterToolStripMenuItem"
        Me.TwitterToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.TwitterToolStripMenuItem.Text = "Twitter"
        '
        'LiquidToolStripMenuItem
        '
        Me.LiquidToolStripMenuItem.Name = "LiquidToolStripMenuItem"
        Me.LiquidToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.LiquidToolStripMenuItem.Text = "Liquid"
        '
        'SmartSearchToolStripMenuItem
        '
        Me.SmartSearchToolStripMenuItem.Name = "SmartSearchToolStripMenuItem"
        Me.SmartSearchToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.SmartSearchToolStripMenuItem.Text = "SmartSearch"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D1), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(253, 22)
        Me.ToolStripMenuItem2.Text = "1"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D2), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(253, 22)
        Me.ToolStripMenuItem3.Text = "2"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D3), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(253, 22)
        Me.ToolStripMenuItem4.Text = "3"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D4), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(253, 22)
        Me.ToolStripMenuItem5.Text = "4"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D5), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(253, 22)
        Me.ToolStripMenuItem6.Text = "5"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D6), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(253, 22)
        Me.ToolStripMenuItem7.Text = "6"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D7), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(253, 22)
        Me.ToolStripMenuItem8.Text = "7"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D8), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(253, 22)
        Me.ToolStripMenuItem9.Text = "8"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D9), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(253, 22)
        Me.ToolStripMenuItem10.Text = "9"
        '
        'IncognitoToolStripMenuItem
        '
        Me.IncognitoToolStripMenuItem.Name = "IncognitoToolStripMenuItem"
        Me.IncognitoToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.IncognitoToolStripMenuItem.Size = New System.Drawing.Size(253, 22)
        Me.IncognitoToolStripMenuItem.Text = "Incognito"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Oemplus), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(253, 22)
        Me.ToolStripMenuItem25.Text = "+"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.OemMinus), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(253, 22)
        Me.ToolStripMenuItem26.Text = "--"
        '
        'StoreToolStripMenuItem
        '
        Me.StoreToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.StoreToolStripMenuItem.Image = CType(resources.GetObject("StoreToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StoreToolStripMenuItem.Name = "StoreToolStripMenuItem"
        Me.StoreToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.StoreToolStripMenuItem.Text = "Store"
        '
        'AddOnsToolStripMenuItem1
        '
        Me.AddOnsToolStripMenuItem1.BackColor = System.Drawing.Color.White
        Me.AddOnsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TestToolStripMenuItem, Me.StoreToolStripMenuItem})
        Me.AddOnsToolStripMenuItem1.Image = CType(resources.GetObject("AddOnsToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.AddOnsToolStripMenuItem1.Name = "AddOnsToolStripMenuItem1"
        Me.AddOnsToolStripMenuItem1.Size = New System.Drawing.Size(196, 24)
        Me.AddOnsToolStripMenuItem1.Text = "Apps"
        '
        'TestToolStripMenuItem
        '
        Me.TestToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.TestToolStripMenuItem.Image = CType(resources.GetObject("TestToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TestToolStripMenuItem.Name = "TestToolStripMenuItem"
        Me.TestToolStripMenuItem.Size = New System.Drawing.Size(137, 22)
        Me.TestToolStripMenuItem.Text = "Meine Apps"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackgroundImage = CType(resources.GetObject("StatusStrip1.BackgroundImage"), System.Drawing.Image)
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripSplitButton1, Me.ToolStripSplitButton2, Me.SecureLock, Me.ToolStripStatusLabel1, Me.ProgressBar1, Me.Label1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 648)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(960, 22)
        Me.StatusStrip1.TabIndex = 4
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.StatusStrip1.Visible = False
        '
        'ToolStripSplitButton1
        '
        Me.ToolStripSplitButton1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TabLöschenToolStripMenuItem, Me.TabHinzufügenToolStripMenuItem})
        Me.ToolStripSplitButton1.Image = CType(resources.GetObject("ToolStripSplitButton1.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton1.Name = "ToolStripSplitButton1"
        Me.ToolStripSplitButton1.Size = New System.Drawing.Size(32, 20)
        Me.ToolStripSplitButton1.Text = "ToolStripSplitButton1"
        '
        'TabLöschenToolStripMenuItem
        '
        Me.TabLöschenToolStripMenuItem.Image = CType(resources.GetObject("TabLöschenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TabLöschenToolStripMenuItem.Name = "TabLöschenToolStripMenuItem"
        Me.TabLöschenToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.TabLöschenToolStripMenuItem.Text = "Tab löschen"
        '
        'TabHinzufügenToolStripMenuItem
        '
        Me.TabHinzufügenToolStripMenuItem.Image = CType(resources.GetObject("TabHinzufügenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TabHinzufügenToolStripMenuItem.Name = "TabHinzufügenToolStripMenuItem"
        Me.TabHinzufügenToolStripMenuItem.Size = New System.Drawing.Size(157, 22)
        Me.TabHinzufügenToolStripMenuItem.Text = "Tab hinzufügen"
        '
        'ToolStripSplitButton2
        '
        Me.ToolStripSplitButton2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.ToolStripSplitButton2.Image = CType(resources.GetObject("ToolStripSplitButton2.Image"), System.Drawing.Image)
        Me.ToolStripSplitButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ToolStripSplitButton2.Name = "ToolStripSplitButton2"
        Me.ToolStripSplitButton2.Size = New System.Drawing.Size(32, 20)
        Me.ToolStripSplitButton2.Text = "ToolStripSplitButton2"
        Me.ToolStripSplitButton2.Visible = False
        '
        'SecureLock
        '
        Me.SecureLock.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SecureLock.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SichereVerbindungHergestelltToolStripMenuItem})
        Me.SecureLock.Image = CType(resources.GetObject("SecureLock.Image"), System.Drawing.Image)
        Me.SecureLock.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SecureLock.Name = "SecureLock"
        Me.SecureLock.Size = New System.Drawing.Size(32, 20)
        Me.SecureLock.Text = "ToolStripSplitButton3"
        Me.SecureLock.Visible = False
        '
        'SichereVerbindungHergestelltToolStripMenuItem
        '
        Me.SichereVerbindungHergestelltToolStripMenuItem.Name = "SichereVerbindungHergestelltToolStripMenuItem"
        Me.SichereVerbindungHergestelltToolStripMenuItem.Size = New System.Drawing.Size(235, 22)
        Me.SichereVerbindungHergestelltToolStripMenuItem.Text = "Sichere Verbindung hergestellt"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(22, 17)
        Me.ToolStripStatusLabel1.Text = "PB"
        Me.ToolStripStatusLabel1.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(100, 16)
        Me.ProgressBar1.Visible = False
        '
        'Label1
        '
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(37, 17)
        Me.Label1.Text = "Fertig"
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'Button1
        '
        Me.Button1.Image = CType(resources.GetObject("Button1.Image"), System.Drawing.Image)
        Me.Button1.Location = New System.Drawing.Point(3, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 20)
        Me.Button1.TabIndex = 2
        Me.Button1.UseVisualStyleBackColor = True
        '
        'RichTextBox1
        '
        Me.RichTextBox1.Location = New System.Drawing.Point(0, 26)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Size = New System.Drawing.Size(169, 143)
        Me.RichTextBox1.TabIndex = 1
        Me.RichTextBox1.Text = ""
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TabHinzufügenToolStripMenuItem1, Me.TabLöschenToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(167, 48)
        '
        'TabHinzufügenToolStripMenuItem1
        '
        Me.TabHinzufügenToolStripMenuItem1.Image = CType(resources.GetObject("TabHinzufügenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.TabHinzufügenToolStripMenuItem1.Name = "TabHinzufügenToolStripMenuItem1"
        Me.TabHinzufügenToolStripMenuItem1.Size = New System.Drawing.Size(166, 22)
        Me.TabHinzufügenToolStripMenuItem1.Text = "Tab hinzufügen..."
        '
        'TabLöschenToolStripMenuItem1
        '
        Me.TabLöschenToolStripMenuItem1.Image = CType(resources.GetObject("TabLöschenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.TabLöschenToolStripMenuItem1.Name = "TabLöschenToolStripMenuItem1"
        Me.TabLöschenToolStripMenuItem1.Size = New System.Drawing.Size(166, 22)
        Me.TabLöschenToolStripMenuItem1.Text = "Tab löschen..."
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "emptypage.png")
        Me.ImageList1.Images.SetKeyName(1, "littletab.png")
        Me.ImageList1.Images.SetKeyName(2, "sadtab.png")
        Me.ImageList1.Images.SetKeyName(3, "spinner.gif")
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Filter = "Webdatei (*.html) |*.html|brivirio-Datei (*.hp5) |*.hp5"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Alle Dateien |*.*| brivirio-Datei (*.hp5)  |*.hp5"
        '
        'Timer2
        '
        Me.Timer2.Enabled = True
        Me.Timer2.Interval = 30000
        '
        'passpanel
        '
        Me.passpanel.BackColor = System.Drawing.Color.White
        Me.passpanel.Controls.Add(Me.Label57)
        Me.passpanel.Controls.Add(Me.Label55)
        Me.passpanel.Controls.Add(Me.PictureBox25)
        Me.passpanel.Controls.Add(Me.Label54)
        Me.passpanel.Controls.Add(Me.Panel16)
        Me.passpanel.Location = New System.Drawing.Point(0, 0)
        Me.passpanel.Name = "passpanel"
        Me.passpanel.Size = New System.Drawing.Size(960, 670)
        Me.passpanel.TabIndex = 40
        Me.passpanel.Visible = False
        '
        'Label57
        '
        Me.Label57.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Label57.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.Black
        Me.Label57.Location = New System.Drawing.Point(-1, 238)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(954, 19)
        Me.Label57.TabIndex = 71
        Me.Label57.Text = "%username% hat elnevio mit einem Passwort versehen."
        Me.Label57.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label55
        '
        Me.Label55.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(834, 3)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(114, 23)
        Me.Label55.TabIndex = 69
        Me.Label55.Text = "1234567890"
        '
        'PictureBox25
        '
        Me.PictureBox25.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox25.Image = My.Resources.Resources.green
        Me.PictureBox25.Location = New System.Drawing.Point(811, 6)
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox25.TabIndex = 68
        Me.PictureBox25.TabStop = False
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Segoe UI", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(-11, -20)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(138, 65)
        Me.Label54.TabIndex = 2
        Me.Label54.Text = "Hallo"
        '
        'Panel16
        '
        Me.Panel16.BackgroundImage = CType(resources.GetObject("Panel16.BackgroundImage"), System.Drawing.Image)
        Me.Panel16.Controls.Add(Me.Panel20)
        Me.Panel16.Controls.Add(Me.PictureBox26)
        Me.Panel16.Controls.Add(Me.Label58)
        Me.Panel16.Controls.Add(Me.PictureBox28)
        Me.Panel16.Controls.Add(Me.TextBox4)
        Me.Panel16.Controls.Add(Me.Label56)
        Me.Panel16.Controls.Add(Me.PictureBox27)
        Me.Panel16.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel16.Location = New System.Drawing.Point(0, 572)
        Me.Panel16.Name = "Panel16"
        Me.Panel16.Size = New System.Drawing.Size(960, 98)
        Me.Panel16.TabIndex = 0
        '
        'Panel20
        '
        Me.Panel20.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel20.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel20.Location = New System.Drawing.Point(0, 0)
        Me.Panel20.Name = "Panel20"
        Me.Panel20.Size = New System.Drawing.Size(960, 2)
        Me.Panel20.TabIndex = 94
        '
        'PictureBox26
        '
        Me.PictureBox26.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox26.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox26.Image = CType(resources.GetObject("PictureBox26.Image"), System.Drawing.Image)
        Me.PictureBox26.Location = New System.Drawing.Point(863, 51)
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox26.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox26.TabIndex = 90
        Me.PictureBox26.TabStop = False
        Me.PictureBox26.Visible = False
        '
        'Label58
        '
        Me.Label58.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label58.AutoSize = True
        Me.Label58.BackColor = System.Drawing.Color.Transparent
        Me.Label58.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.Color.Black
        Me.Label58.Location = New System.Drawing.Point(542, 45)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(100, 30)
        Me.Label58.TabIndex = 93
        Me.Label58.Text = "Passwort:"
        Me.Label58.Visible = False
        '
        'PictureBox28
        '
        Me.PictureBox28.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox28.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox28.Image = CType(resources.GetObject("PictureBox28.Image"), System.Drawing.Image)
        Me.PictureBox28.Location = New System.Drawing.Point(889, 25)
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox28.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox28.TabIndex = 91
        Me.PictureBox28.TabStop = False
        '
        'TextBox4
        '
        Me.TextBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox4.Location = New System.Drawing.Point(648, 51)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(210, 22)
        Me.TextBox4.TabIndex = 72
        Me.TextBox4.UseSystemPasswordChar = True
        Me.TextBox4.Visible = False
        '
        'Label56
        '
        Me.Label56.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Segoe UI", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(643, 46)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(240, 25)
        Me.Label56.TabIndex = 92
        Me.Label56.Text = "Zum Entsperren klicken:"
        Me.Label56.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PictureBox27
        '
        Me.PictureBox27.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox27.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox27.Image = CType(resources.GetObject("PictureBox27.Image"), System.Drawing.Image)
        Me.PictureBox27.Location = New System.Drawing.Point(889, 25)
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.Size = New System.Drawing.Size(50, 50)
        Me.PictureBox27.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox27.TabIndex = 91
        Me.PictureBox27.TabStop = False
        Me.PictureBox27.Visible = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(656, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 23
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        Me.ToolTip1.Tag = ""
        Me.ToolTip1.ToolTipTitle = "Incognito-Modus aktiviert"
        '
        'Label8
        '
        Me.Label8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label8.Location = New System.Drawing.Point(598, 6)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 13)
        Me.Label8.TabIndex = 24
        Me.Label8.Text = "Incognito"
        Me.Label8.Visible = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(321, 192)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(0, 13)
        Me.Label14.TabIndex = 6
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(17, 45)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 25)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "URL"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(22, 89)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(25, 25)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 8
        Me.PictureBox4.TabStop = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.Location = New System.Drawing.Point(53, 93)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(190, 18)
        Me.Label15.TabIndex = 9
        Me.Label15.Text = "Seite scheint sicher zu sein."
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.Location = New System.Drawing.Point(53, 128)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(294, 18)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "Keine verschlüsselte Verbindung aufgebaut."
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(22, 205)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(146, 35)
        Me.Button7.TabIndex = 11
        Me.Button7.Text = "Mehr Eigenschaften"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(169, 205)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(146, 35)
        Me.Button11.TabIndex = 12
        Me.Button11.Text = "Schließen"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.BackgroundImage = CType(resources.GetObject("Panel4.BackgroundImage"), System.Drawing.Image)
        Me.Panel4.Controls.Add(Me.Button11)
        Me.Panel4.Controls.Add(Me.Button7)
        Me.Panel4.Controls.Add(Me.Label16)
        Me.Panel4.Controls.Add(Me.Label15)
        Me.Panel4.Controls.Add(Me.PictureBox4)
        Me.Panel4.Controls.Add(Me.Label13)
        Me.Panel4.Controls.Add(Me.Label14)
        Me.Panel4.Location = New System.Drawing.Point(3, 46)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(387, 259)
        Me.Panel4.TabIndex = 23
        Me.Panel4.Visible = False
        '
        'Panel6
        '
        Me.Panel6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel6.Controls.Add(Me.PictureBox3)
        Me.Panel6.Controls.Add(Me.Panel18)
        Me.Panel6.Controls.Add(Me.Panel13)
        Me.Panel6.Controls.Add(Me.Panel8)
        Me.Panel6.Controls.Add(Me.Label8)
        Me.Panel6.Controls.Add(Me.PictureBox1)
        Me.Panel6.Location = New System.Drawing.Point(240, 0)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(720, 24)
        Me.Panel6.TabIndex = 28
        Me.Panel6.Visible = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(678, 4)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 30
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'Panel18
        '
        Me.Panel18.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel18.BackgroundImage = My.Resources.Resources.youtubebar
        Me.Panel18.Controls.Add(Me.Label78)
        Me.Panel18.Location = New System.Drawing.Point(428, 0)
        Me.Panel18.Name = "Panel18"
        Me.Panel18.Size = New System.Drawing.Size(86, 24)
        Me.Panel18.TabIndex = 29
        Me.Panel18.Visible = False
        '
        'Label78
        '
        Me.Label78.BackColor = System.Drawing.Color.Transparent
        Me.Label78.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.Location = New System.Drawing.Point(3, 6)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(74, 13)
        Me.Label78.TabIndex = 29
        Me.Label78.Text = "---"
        '
        'Panel13
        '
        Me.Panel13.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel13.BackgroundImage = My.Resources.Resources.imdbbar
        Me.Panel13.Controls.Add(Me.Label48)
        Me.Panel13.Controls.Add(Me.Label47)
        Me.Panel13.Location = New System.Drawing.Point(514, 0)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(81, 24)
        Me.Panel13.TabIndex = 28
        Me.Panel13.Visible = False
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(58, 7)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(20, 13)
        Me.Label48.TabIndex = 30
        Me.Label48.Text = "ms"
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(3, 6)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(37, 13)
        Me.Label47.TabIndex = 29
        Me.Label47.Text = "0"
        '
        'Panel8
        '
        Me.Panel8.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel8.BackColor = System.Drawing.Color.Transparent
        Me.Panel8.BackgroundImage = CType(resources.GetObject("Panel8.BackgroundImage"), System.Drawing.Image)
        Me.Panel8.Controls.Add(Me.Label25)
        Me.Panel8.Location = New System.Drawing.Point(697, 2)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(20, 20)
        Me.Panel8.TabIndex = 27
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(4, 3)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(13, 13)
        Me.Label25.TabIndex = 37
        Me.Label25.Text = "3"
        '
        'Panel7
        '
        Me.Panel7.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Panel7.BackColor = System.Drawing.Color.DodgerBlue
        Me.Panel7.BackgroundImage = CType(resources.GetObject("Panel7.BackgroundImage"), System.Drawing.Image)
        Me.Panel7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel7.Controls.Add(Me.Button15)
        Me.Panel7.Controls.Add(Me.Label24)
        Me.Panel7.Location = New System.Drawing.Point(225, 7)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(474, 97)
        Me.Panel7.TabIndex = 37
        Me.Panel7.Visible = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.Transparent
        Me.Button15.Location = New System.Drawing.Point(155, 49)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(138, 33)
        Me.Button15.TabIndex = 37
        Me.Button15.Text = "OK"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(11, 6)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(456, 23)
        Me.Label24.TabIndex = 37
        Me.Label24.Text = "Drücken Sie F11, um den Vollbildmodus zu beenden."
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZurückToolStripMenuItem, Me.VorwärtsToolStripMenuItem, Me.AktualisierenToolStripMenuItem, Me.StartsekToolStripMenuItem, Me.ToolStripSeparator2, Me.ToolStripMenuItem1, Me.ToolStripSeparator3, Me.ToolStripMenuItem21})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(146, 148)
        '
        'ZurückToolStripMenuItem
        '
        Me.ZurückToolStripMenuItem.Image = CType(resources.GetObject("ZurückToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ZurückToolStripMenuItem.Name = "ZurückToolStripMenuItem"
        Me.ZurückToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.ZurückToolStripMenuItem.Text = "Zurück"
        '
        'VorwärtsToolStripMenuItem
        '
        Me.VorwärtsToolStripMenuItem.Image = CType(resources.GetObject("VorwärtsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VorwärtsToolStripMenuItem.Name = "VorwärtsToolStripMenuItem"
        Me.VorwärtsToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.VorwärtsToolStripMenuItem.Text = "Vorwärts"
        '
        'AktualisierenToolStripMenuItem
        '
        Me.AktualisierenToolStripMenuItem.Image = CType(resources.GetObject("AktualisierenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.AktualisierenToolStripMenuItem.Name = "AktualisierenToolStripMenuItem"
        Me.AktualisierenToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.AktualisierenToolStripMenuItem.Text = "Aktualisieren"
        '
        'StartsekToolStripMenuItem
        '
        Me.StartsekToolStripMenuItem.Image = CType(resources.GetObject("StartsekToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StartsekToolStripMenuItem.Name = "StartsekToolStripMenuItem"
        Me.StartsekToolStripMenuItem.Size = New System.Drawing.Size(145, 22)
        Me.StartsekToolStripMenuItem.Text = "Startseite"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(142, 6)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem11, Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem20})
        Me.ToolStripMenuItem1.Image = CType(resources.GetObject("ToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(145, 22)
        Me.ToolStripMenuItem1.Text = "Website"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Image = CType(resources.GetObject("ToolStripMenuItem11.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(201, 22)
        Me.ToolStripMenuItem11.Text = "Seite einrichten"
        Me.ToolStripMenuItem11.Visible = False
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Image = CType(resources.GetObject("ToolStripMenuItem12.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(201, 22)
        Me.ToolStripMenuItem12.Text = "Seiteneigenschaften"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Image = CType(resources.GetObject("ToolStripMenuItem13.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(201, 22)
        Me.ToolStripMenuItem13.Text = "Drucken"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Image = CType(resources.GetObject("ToolStripMenuItem14.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(201, 22)
        Me.ToolStripMenuItem14.Text = "Quellcode anzeigen"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Image = CType(resources.GetObject("ToolStripMenuItem15.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(201, 22)
        Me.ToolStripMenuItem15.Text = "Seite speichern"
        Me.ToolStripMenuItem15.Visible = False
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19})
        Me.ToolStripMenuItem16.Image = CType(resources.GetObject("ToolStripMenuItem16.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(201, 22)
        Me.ToolStripMenuItem16.Text = "Teilen"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Image = CType(resources.GetObject("ToolStripMenuItem17.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItem17.Text = "E-Mail"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Image = CType(resources.GetObject("ToolStripMenuItem18.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItem18.Text = "Twitter"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Image = CType(resources.GetObject("ToolStripMenuItem19.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(124, 22)
        Me.ToolStripMenuItem19.Text = "Liquid IM"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Image = CType(resources.GetObject("ToolStripMenuItem20.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(201, 22)
        Me.ToolStripMenuItem20.Text = "Site als unsicher melden"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(142, 6)
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Image = CType(resources.GetObject("ToolStripMenuItem21.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(145, 22)
        Me.ToolStripMenuItem21.Text = "Einstellungen"
        '
        'WebKitBrowser1
        '
        Me.WebKitBrowser1.AllowDrop = True
        Me.WebKitBrowser1.BackColor = System.Drawing.Color.White
        Me.WebKitBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebKitBrowser1.Name = "WebKitBrowser1"
        Me.WebKitBrowser1.Password = Nothing
        Me.WebKitBrowser1.PrivateBrowsing = False
        Me.WebKitBrowser1.Size = New System.Drawing.Size(319, 255)
        Me.WebKitBrowser1.TabIndex = 0
        Me.WebKitBrowser1.Url = Nothing
        Me.WebKitBrowser1.Username = Nothing
        '
        'Panel9
        '
        Me.Panel9.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel9.BackColor = System.Drawing.Color.White
        Me.Panel9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Panel25)
        Me.Panel9.Controls.Add(Me.Panel22)
        Me.Panel9.Controls.Add(Me.Panel24)
        Me.Panel9.Controls.Add(Me.Label27)
        Me.Panel9.Controls.Add(Me.Label26)
        Me.Panel9.Controls.Add(Me.PictureBox7)
        Me.Panel9.Location = New System.Drawing.Point(686, 0)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(274, 406)
        Me.Panel9.TabIndex = 38
        Me.Panel9.Visible = False
        '
        'Panel25
        '
        Me.Panel25.Controls.Add(Me.Label81)
        Me.Panel25.Location = New System.Drawing.Point(0, 52)
        Me.Panel25.Name = "Panel25"
        Me.Panel25.Size = New System.Drawing.Size(273, 294)
        Me.Panel25.TabIndex = 46
        Me.Panel25.Visible = False
        '
        'Label81
        '
        Me.Label81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label81.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlDark
        Me.Label81.Location = New System.Drawing.Point(0, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(273, 294)
        Me.Label81.TabIndex = 0
        Me.Label81.Text = "keine" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Benachrichtigungen"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Panel22
        '
        Me.Panel22.BackColor = System.Drawing.SystemColors.Control
        Me.Panel22.Controls.Add(Me.Panel23)
        Me.Panel22.Controls.Add(Me.Button16)
        Me.Panel22.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel22.Location = New System.Drawing.Point(0, 349)
        Me.Panel22.Name = "Panel22"
        Me.Panel22.Size = New System.Drawing.Size(272, 55)
        Me.Panel22.TabIndex = 41
        '
        'Panel23
        '
        Me.Panel23.BackColor = System.Drawing.SystemColors.ControlDark
        Me.Panel23.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel23.Location = New System.Drawing.Point(0, 0)
        Me.Panel23.Name = "Panel23"
        Me.Panel23.Size = New System.Drawing.Size(272, 2)
        Me.Panel23.TabIndex = 42
        '
        'Button16
        '
        Me.Button16.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button16.Location = New System.Drawing.Point(181, 9)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(80, 30)
        Me.Button16.TabIndex = 37
        Me.Button16.Text = "Schließen"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Panel24
        '
        Me.Panel24.AutoScroll = True
        Me.Panel24.Controls.Add(Me.NotiPlace1)
        Me.Panel24.Controls.Add(Me.NotiPlace6)
        Me.Panel24.Controls.Add(Me.NotiPlace2)
        Me.Panel24.Controls.Add(Me.NotiPlace5)
        Me.Panel24.Controls.Add(Me.NotiPlace3)
        Me.Panel24.Controls.Add(Me.NotiPlace4)
        Me.Panel24.Location = New System.Drawing.Point(0, 52)
        Me.Panel24.Name = "Panel24"
        Me.Panel24.Size = New System.Drawing.Size(273, 294)
        Me.Panel24.TabIndex = 45
        '
        'NotiPlace1
        '
        Me.NotiPlace1.BackColor = System.Drawing.Color.Transparent
        Me.NotiPlace1.Location = New System.Drawing.Point(4, 2)
        Me.NotiPlace1.Name = "NotiPlace1"
        Me.NotiPlace1.Size = New System.Drawing.Size(250, 79)
        Me.NotiPlace1.TabIndex = 28
        Me.NotiPlace1.TabStop = False
        '
        'NotiPlace6
        '
        Me.NotiPlace6.BackColor = System.Drawing.Color.Transparent
        Me.NotiPlace6.Location = New System.Drawing.Point(4, 420)
        Me.NotiPlace6.Name = "NotiPlace6"
        Me.NotiPlace6.Size = New System.Drawing.Size(250, 79)
        Me.NotiPlace6.TabIndex = 44
        Me.NotiPlace6.TabStop = False
        '
        'NotiPlace2
        '
        Me.NotiPlace2.BackColor = System.Drawing.Color.Transparent
        Me.NotiPlace2.Location = New System.Drawing.Point(4, 84)
        Me.NotiPlace2.Name = "NotiPlace2"
        Me.NotiPlace2.Size = New System.Drawing.Size(250, 79)
        Me.NotiPlace2.TabIndex = 39
        Me.NotiPlace2.TabStop = False
        '
        'NotiPlace5
        '
        Me.NotiPlace5.BackColor = System.Drawing.Color.Transparent
        Me.NotiPlace5.Location = New System.Drawing.Point(4, 337)
        Me.NotiPlace5.Name = "NotiPlace5"
        Me.NotiPlace5.Size = New System.Drawing.Size(250, 79)
        Me.NotiPlace5.TabIndex = 43
        Me.NotiPlace5.TabStop = False
        '
        'NotiPlace3
        '
        Me.NotiPlace3.BackColor = System.Drawing.Color.Transparent
        Me.NotiPlace3.Location = New System.Drawing.Point(4, 167)
        Me.NotiPlace3.Name = "NotiPlace3"
        Me.NotiPlace3.Size = New System.Drawing.Size(250, 79)
        Me.NotiPlace3.TabIndex = 40
        Me.NotiPlace3.TabStop = False
        '
        'NotiPlace4
        '
        Me.NotiPlace4.BackColor = System.Drawing.Color.Transparent
        Me.NotiPlace4.Location = New System.Drawing.Point(4, 252)
        Me.NotiPlace4.Name = "NotiPlace4"
        Me.NotiPlace4.Size = New System.Drawing.Size(250, 79)
        Me.NotiPlace4.TabIndex = 42
        Me.NotiPlace4.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(5, 31)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(135, 17)
        Me.Label27.TabIndex = 37
        Me.Label27.Text = "Zum Anzeigen klicken."
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Segoe UI", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(3, 3)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(182, 25)
        Me.Label26.TabIndex = 37
        Me.Label26.Text = "Benachrichtigungen"
        '
        'PictureBox7
        '
        Me.PictureBox7.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(245, 5)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(21, 21)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 37
        Me.PictureBox7.TabStop = False
        '
        'Rollout
        '
        Me.Rollout.Interval = 10
        '
        'Timer3
        '
        Me.Timer3.Interval = 5000
        '
        'searchpan
        '
        Me.searchpan.BackColor = System.Drawing.Color.Transparent
        Me.searchpan.BackgroundImage = CType(resources.GetObject("searchpan.BackgroundImage"), System.Drawing.Image)
        Me.searchpan.Controls.Add(Me.Label35)
        Me.searchpan.Controls.Add(Me.TextBox3)
        Me.searchpan.Controls.Add(Me.PictureBox14)
        Me.searchpan.Controls.Add(Me.PictureBox9)
        Me.searchpan.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.searchpan.Location = New System.Drawing.Point(0, 645)
        Me.searchpan.Name = "searchpan"
        Me.searchpan.Size = New System.Drawing.Size(960, 25)
        Me.searchpan.TabIndex = 39
        Me.searchpan.Visible = False
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.White
        Me.Label35.Location = New System.Drawing.Point(167, 5)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(253, 16)
        Me.Label35.TabIndex = 57
        Me.Label35.Text = """undefined"" wurde auf der Seite gefunden."
        Me.Label35.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(29, 3)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(132, 22)
        Me.TextBox3.TabIndex = 33
        Me.TextBox3.Text = "Suchen..."
        '
        'PictureBox14
        '
        Me.PictureBox14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox14.Image = CType(resources.GetObject("PictureBox14.Image"), System.Drawing.Image)
        Me.PictureBox14.Location = New System.Drawing.Point(3, 3)
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox14.TabIndex = 32
        Me.PictureBox14.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(937, 3)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox9.TabIndex = 31
        Me.PictureBox9.TabStop = False
        '
        'Timer4
        '
        Me.Timer4.Interval = 10
        '
        'PictureBox29
        '
        Me.PictureBox29.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox29.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox29.Image = CType(resources.GetObject("PictureBox29.Image"), System.Drawing.Image)
        Me.PictureBox29.Location = New System.Drawing.Point(933, 45)
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox29.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox29.TabIndex = 30
        Me.PictureBox29.TabStop = False
        Me.PictureBox29.Visible = False
        '
        'PictureBox41
        '
        Me.PictureBox41.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox41.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox41.Image = CType(resources.GetObject("PictureBox41.Image"), System.Drawing.Image)
        Me.PictureBox41.Location = New System.Drawing.Point(933, 4)
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.Size = New System.Drawing.Size(20, 20)
        Me.PictureBox41.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox41.TabIndex = 29
        Me.PictureBox41.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox42.Image = CType(resources.GetObject("PictureBox42.Image"), System.Drawing.Image)
        Me.PictureBox42.Location = New System.Drawing.Point(7, 6)
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox42.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox42.TabIndex = 28
        Me.PictureBox42.TabStop = False
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.BackColor = System.Drawing.Color.Transparent
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(29, 4)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(247, 18)
        Me.Label77.TabIndex = 13
        Me.Label77.Text = "Es gab ein Problem mit einem Plugin."
        '
        'TabControl1
        '
        Me.TabControl1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Font = New System.Drawing.Font("Segoe UI", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.HotTrack = True
        Me.TabControl1.ImageList = Me.ImageList1
        Me.TabControl1.Location = New System.Drawing.Point(0, 25)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(960, 620)
        Me.TabControl1.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.TabControl1.TabIndex = 43
        Me.TabControl1.TabStop = False
        '
        'BackgroundFinisher
        '
        Me.BackgroundFinisher.WorkerSupportsCancellation = True
        '
        'MainStrip
        '
        Me.MainStrip.AllowMerge = False
        Me.MainStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainStrip.DropShadowEnabled = False
        Me.MainStrip.ImageScalingSize = New System.Drawing.Size(17, 17)
        Me.MainStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NeuerTabToolStripMenuItem, Me.TabEntfernenToolStripMenuItem, Me.ToolStripSeparator5, Me.TabsToolStripMenuItem, Me.FavoritenToolStripMenuItem, Me.AddOnsToolStripMenuItem1, Me.SmartMenuToolStripMenuItem, Me.ToolStripSeparator7, Me.BeendenToolStripMenuItem})
        Me.MainStrip.Name = "MainStrip"
        Me.MainStrip.Size = New System.Drawing.Size(197, 184)
        '
        'NeuerTabToolStripMenuItem
        '
        Me.NeuerTabToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.NeuerTabToolStripMenuItem.Image = CType(resources.GetObject("NeuerTabToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NeuerTabToolStripMenuItem.Name = "NeuerTabToolStripMenuItem"
        Me.NeuerTabToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.NeuerTabToolStripMenuItem.Size = New System.Drawing.Size(196, 24)
        Me.NeuerTabToolStripMenuItem.Text = "Neuer Tab"
        '
        'TabEntfernenToolStripMenuItem
        '
        Me.TabEntfernenToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.TabEntfernenToolStripMenuItem.Image = CType(resources.GetObject("TabEntfernenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TabEntfernenToolStripMenuItem.Name = "TabEntfernenToolStripMenuItem"
        Me.TabEntfernenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.TabEntfernenToolStripMenuItem.Size = New System.Drawing.Size(196, 24)
        Me.TabEntfernenToolStripMenuItem.Text = "Tab entfernen"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.BackColor = System.Drawing.Color.White
        Me.ToolStripSeparator5.ForeColor = System.Drawing.Color.White
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(193, 6)
        '
        'TabsToolStripMenuItem
        '
        Me.TabsToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.TabsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TabWiederherstellenToolStripMenuItem, Me.ÖffnenToolStripMenuItem, Me.StartseiteToolStripMenuItem, Me.WebsiteToolStripMenuItem, Me.VerlaufToolStripMenuItem, Me.VollbildmodusToolStripMenuItem, Me.RaeportBogsToolStripMenuItem})
        Me.TabsToolStripMenuItem.Image = CType(resources.GetObject("TabsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TabsToolStripMenuItem.Name = "TabsToolStripMenuItem"
        Me.TabsToolStripMenuItem.Size = New System.Drawing.Size(196, 24)
        Me.TabsToolStripMenuItem.Text = "Browser"
        '
        'TabWiederherstellenToolStripMenuItem
        '
        Me.TabWiederherstellenToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.TabWiederherstellenToolStripMenuItem.Enabled = False
        Me.TabWiederherstellenToolStripMenuItem.Image = CType(resources.GetObject("TabWiederherstellenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TabWiederherstellenToolStripMenuItem.Name = "TabWiederherstellenToolStripMenuItem"
        Me.TabWiederherstellenToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.TabWiederherstellenToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
        Me.TabWiederherstellenToolStripMenuItem.Text = "Tab wiederherstellen"
        '
        'ÖffnenToolStripMenuItem
        '
        Me.ÖffnenToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.ÖffnenToolStripMenuItem.Image = CType(resources.GetObject("ÖffnenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ÖffnenToolStripMenuItem.Name = "ÖffnenToolStripMenuItem"
        Me.ÖffnenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.ÖffnenToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
        Me.ÖffnenToolStripMenuItem.Text = "Öffnen"
        '
        'StartseiteToolStripMenuItem
        '
        Me.StartseiteToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.StartseiteToolStripMenuItem.Image = CType(resources.GetObject("StartseiteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.StartseiteToolStripMenuItem.Name = "StartseiteToolStripMenuItem"
        Me.StartseiteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.StartseiteToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
        Me.StartseiteToolStripMenuItem.Text = "Startseite"
        '
        'WebsiteToolStripMenuItem
        '
        Me.WebsiteToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.WebsiteToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem22, Me.SeiteSpeichernToolStripMenuItem1, Me.SeiteEinrichtenToolStripMenuItem1, Me.SeiteneigenschaftenToolStripMenuItem1, Me.DruckenToolStripMenuItem1, Me.QuellcodeAnzeigenToolStripMenuItem, Me.WebsiteUntersuchenToolStripMenuItem, Me.TeilenToolStripMenuItem, Me.SiteAlsUnsicherMeldenToolStripMenuItem})
        Me.WebsiteToolStripMenuItem.Image = CType(resources.GetObject("WebsiteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WebsiteToolStripMenuItem.Name = "WebsiteToolStripMenuItem"
        Me.WebsiteToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
        Me.WebsiteToolStripMenuItem.Text = "Website"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Image = CType(resources.GetObject("ToolStripMenuItem22.Image"), System.Drawing.Image)
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(307, 22)
        Me.ToolStripMenuItem22.Text = "Auf Website suchen..."
        '
        'SeiteSpeichernToolStripMenuItem1
        '
        Me.SeiteSpeichernToolStripMenuItem1.Image = CType(resources.GetObject("SeiteSpeichernToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SeiteSpeichernToolStripMenuItem1.Name = "SeiteSpeichernToolStripMenuItem1"
        Me.SeiteSpeichernToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SeiteSpeichernToolStripMenuItem1.Size = New System.Drawing.Size(307, 22)
        Me.SeiteSpeichernToolStripMenuItem1.Text = "Seite speichern"
        '
        'SeiteEinrichtenToolStripMenuItem1
        '
        Me.SeiteEinrichtenToolStripMenuItem1.Image = CType(resources.GetObject("SeiteEinrichtenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SeiteEinrichtenToolStripMenuItem1.Name = "SeiteEinrichtenToolStripMenuItem1"
        Me.SeiteEinrichtenToolStripMenuItem1.Size = New System.Drawing.Size(307, 22)
        Me.SeiteEinrichtenToolStripMenuItem1.Text = "Seite einrichten"
        Me.SeiteEinrichtenToolStripMenuItem1.Visible = False
        '
        'SeiteneigenschaftenToolStripMenuItem1
        '
        Me.SeiteneigenschaftenToolStripMenuItem1.Image = CType(resources.GetObject("SeiteneigenschaftenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.SeiteneigenschaftenToolStripMenuItem1.Name = "SeiteneigenschaftenToolStripMenuItem1"
        Me.SeiteneigenschaftenToolStripMenuItem1.Size = New System.Drawing.Size(307, 22)
        Me.SeiteneigenschaftenToolStripMenuItem1.Text = "Seite einrichten"
        Me.SeiteneigenschaftenToolStripMenuItem1.Visible = False
        '
        'DruckenToolStripMenuItem1
        '
        Me.DruckenToolStripMenuItem1.Image = CType(resources.GetObject("DruckenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.DruckenToolStripMenuItem1.Name = "DruckenToolStripMenuItem1"
        Me.DruckenToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.DruckenToolStripMenuItem1.Size = New System.Drawing.Size(307, 22)
        Me.DruckenToolStripMenuItem1.Text = "Drucken"
        '
        'QuellcodeAnzeigenToolStripMenuItem
        '
        Me.QuellcodeAnzeigenToolStripMenuItem.Image = CType(resources.GetObject("QuellcodeAnzeigenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.QuellcodeAnzeigenToolStripMenuItem.Name = "QuellcodeAnzeigenToolStripMenuItem"
        Me.QuellcodeAnzeigenToolStripMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.QuellcodeAnzeigenToolStripMenuItem.Text = "Quellcode anzeigen"
        Me.QuellcodeAnzeigenToolStripMenuItem.Visible = False
        '
        'WebsiteUntersuchenToolStripMenuItem
        '
        Me.WebsiteUntersuchenToolStripMenuItem.Image = CType(resources.GetObject("WebsiteUntersuchenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.WebsiteUntersuchenToolStripMenuItem.Name = "WebsiteUntersuchenToolStripMenuItem"
        Me.WebsiteUntersuchenToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.WebsiteUntersuchenToolStripMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.WebsiteUntersuchenToolStripMenuItem.Text = "Website untersuchen"
        '
        'TeilenToolStripMenuItem
        '
        Me.TeilenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EMailToolStripMenuItem, Me.TwitterToolStripMenuItem1, Me.LiquidIMToolStripMenuItem})
        Me.TeilenToolStripMenuItem.Image = CType(resources.GetObject("TeilenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.TeilenToolStripMenuItem.Name = "TeilenToolStripMenuItem"
        Me.TeilenToolStripMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.TeilenToolStripMenuItem.Text = "Teilen via..."
        Me.TeilenToolStripMenuItem.Visible = False
        '
        'EMailToolStripMenuItem
        '
        Me.EMailToolStripMenuItem.Image = CType(resources.GetObject("EMailToolStripMenuItem.Image"), System.Drawing.Image)
        Me.EMailToolStripMenuItem.Name = "EMailToolStripMenuItem"
        Me.EMailToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.EMailToolStripMenuItem.Text = "E-Mail"
        '
        'TwitterToolStripMenuItem1
        '
        Me.TwitterToolStripMenuItem1.Image = CType(resources.GetObject("TwitterToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.TwitterToolStripMenuItem1.Name = "TwitterToolStripMenuItem1"
        Me.TwitterToolStripMenuItem1.Size = New System.Drawing.Size(124, 22)
        Me.TwitterToolStripMenuItem1.Text = "Twitter"
        '
        'LiquidIMToolStripMenuItem
        '
        Me.LiquidIMToolStripMenuItem.Image = CType(resources.GetObject("LiquidIMToolStripMenuItem.Image"), System.Drawing.Image)
        Me.LiquidIMToolStripMenuItem.Name = "LiquidIMToolStripMenuItem"
        Me.LiquidIMToolStripMenuItem.Size = New System.Drawing.Size(124, 22)
        Me.LiquidIMToolStripMenuItem.Text = "Liquid IM"
        '
        'SiteAlsUnsicherMeldenToolStripMenuItem
        '
        Me.SiteAlsUnsicherMeldenToolStripMenuItem.Image = CType(resources.GetObject("SiteAlsUnsicherMeldenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SiteAlsUnsicherMeldenToolStripMenuItem.Name = "SiteAlsUnsicherMeldenToolStripMenuItem"
        Me.SiteAlsUnsicherMeldenToolStripMenuItem.Size = New System.Drawing.Size(307, 22)
        Me.SiteAlsUnsicherMeldenToolStripMenuItem.Text = "Site als unsicher melden"
        Me.SiteAlsUnsicherMeldenToolStripMenuItem.Visible = False
        '
        'VerlaufToolStripMenuItem
        '
        Me.VerlaufToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.VerlaufToolStripMenuItem.Image = CType(resources.GetObject("VerlaufToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VerlaufToolStripMenuItem.Name = "VerlaufToolStripMenuItem"
        Me.VerlaufToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
        Me.VerlaufToolStripMenuItem.Text = "Verlauf"
        '
        'VollbildmodusToolStripMenuItem
        '
        Me.VollbildmodusToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.VollbildmodusToolStripMenuItem.CheckOnClick = True
        Me.VollbildmodusToolStripMenuItem.Image = CType(resources.GetObject("VollbildmodusToolStripMenuItem.Image"), System.Drawing.Image)
        Me.VollbildmodusToolStripMenuItem.Name = "VollbildmodusToolStripMenuItem"
        Me.VollbildmodusToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F11
        Me.VollbildmodusToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
        Me.VollbildmodusToolStripMenuItem.Text = "Vollbildmodus"
        '
        'RaeportBogsToolStripMenuItem
        '
        Me.RaeportBogsToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.RaeportBogsToolStripMenuItem.Image = CType(resources.GetObject("RaeportBogsToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RaeportBogsToolStripMenuItem.Name = "RaeportBogsToolStripMenuItem"
        Me.RaeportBogsToolStripMenuItem.Size = New System.Drawing.Size(309, 22)
        Me.RaeportBogsToolStripMenuItem.Text = "raeport bogs"
        Me.RaeportBogsToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.BackColor = System.Drawing.Color.White
        Me.ToolStripSeparator7.ForeColor = System.Drawing.Color.White
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(193, 6)
        '
        'BeendenToolStripMenuItem
        '
        Me.BeendenToolStripMenuItem.BackColor = System.Drawing.Color.White
        Me.BeendenToolStripMenuItem.Image = CType(resources.GetObject("BeendenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.BeendenToolStripMenuItem.Name = "BeendenToolStripMenuItem"
        Me.BeendenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.BeendenToolStripMenuItem.Size = New System.Drawing.Size(196, 24)
        Me.BeendenToolStripMenuItem.Text = "Beenden"
        '
        'border
        '
        Me.border.BackColor = System.Drawing.Color.Silver
        Me.border.Controls.Add(Me.ladebalken)
        Me.border.Dock = System.Windows.Forms.DockStyle.Top
        Me.border.Location = New System.Drawing.Point(0, 25)
        Me.border.Name = "border"
        Me.border.Size = New System.Drawing.Size(960, 2)
        Me.border.TabIndex = 44
        '
        'ladebalken
        '
        Me.ladebalken.BackColor = System.Drawing.Color.DodgerBlue
        Me.ladebalken.Dock = System.Windows.Forms.DockStyle.Left
        Me.ladebalken.Location = New System.Drawing.Point(0, 0)
        Me.ladebalken.Name = "ladebalken"
        Me.ladebalken.Size = New System.Drawing.Size(0, 2)
        Me.ladebalken.TabIndex = 0
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipText = "Zum Beenden rechtsklicken."
        Me.NotifyIcon1.BalloonTipTitle = "elnevio läuft im Hintergrund weiter"
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip3
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "elnevio"
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ElnevioÖffnenToolStripMenuItem, Me.BeendenToolStripMenuItem1})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip3"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(219, 52)
        '
        'ElnevioÖffnenToolStripMenuItem
        '
        Me.ElnevioÖffnenToolStripMenuItem.Image = CType(resources.GetObject("ElnevioÖffnenToolStripMenuItem.Image"), System.Drawing.Image)
        Me.ElnevioÖffnenToolStripMenuItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.ElnevioÖffnenToolStripMenuItem.Name = "ElnevioÖffnenToolStripMenuItem"
        Me.ElnevioÖffnenToolStripMenuItem.Size = New System.Drawing.Size(218, 24)
        Me.ElnevioÖffnenToolStripMenuItem.Text = "elnevio öffnen"
        '
        'BeendenToolStripMenuItem1
        '
        Me.BeendenToolStripMenuItem1.Image = CType(resources.GetObject("BeendenToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.BeendenToolStripMenuItem1.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BeendenToolStripMenuItem1.Name = "BeendenToolStripMenuItem1"
        Me.BeendenToolStripMenuItem1.Size = New System.Drawing.Size(218, 24)
        Me.BeendenToolStripMenuItem1.Text = "Beenden"
        '
        'HiddenShortcutBar
        '
        Me.HiddenShortcutBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HiddenShortcutBarToolStripMenuItem})
        Me.HiddenShortcutBar.Location = New System.Drawing.Point(0, 0)
        Me.HiddenShortcutBar.Name = "HiddenShortcutBar"
        Me.HiddenShortcutBar.Size = New System.Drawing.Size(960, 24)
        Me.HiddenShortcutBar.TabIndex = 45
        Me.HiddenShortcutBar.Text = "MenuStrip2"
        Me.HiddenShortcutBar.Visible = False
        '
        'HiddenShortcutBarToolStripMenuItem
        '
        Me.HiddenShortcutBarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewTabToolStripMenuItem, Me.CloseTabToolStripMenuItem, Me.FocusBarToolStripMenuItem, Me.ShowHistoreToolStripMenuItem, Me.ShowDownloadsToolStripMenuItem, Me.AddBookmarkToolStripMenuItem, Me.SavePageToolStripMenuItem, Me.HomepageToolStripMenuItem, Me.OpenToolStripMenuItem, Me.SearchOnPageToolStripMenuItem, Me.InspectPageToolStripMenuItem, Me.PrintPageToolStripMenuItem, Me.RestoreTabToolStripMenuItem})
        Me.HiddenShortcutBarToolStripMenuItem.Name = "HiddenShortcutBarToolStripMenuItem"
        Me.HiddenShortcutBarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.HiddenShortcutBarToolStripMenuItem.Size = New System.Drawing.Size(120, 20)
        Me.HiddenShortcutBarToolStripMenuItem.Text = "HiddenShortcutBar"
        '
        'NewTabToolStripMenuItem
        '
        Me.NewTabToolStripMenuItem.Name = "NewTabToolStripMenuItem"
        Me.NewTabToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.NewTabToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.NewTabToolStripMenuItem.Text = "NewTab"
        '
        'CloseTabToolStripMenuItem
        '
        Me.CloseTabToolStripMenuItem.Name = "CloseTabToolStripMenuItem"
        Me.CloseTabToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.W), System.Windows.Forms.Keys)
        Me.CloseTabToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.CloseTabToolStripMenuItem.Text = "CloseTab"
        '
        'FocusBarToolStripMenuItem
        '
        Me.FocusBarToolStripMenuItem.Name = "FocusBarToolStripMenuItem"
        Me.FocusBarToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.L), System.Windows.Forms.Keys)
        Me.FocusBarToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.FocusBarToolStripMenuItem.Text = "FocusBar"
        '
        'ShowHistoreToolStripMenuItem
        '
        Me.ShowHistoreToolStripMenuItem.Name = "ShowHistoreToolStripMenuItem"
        Me.ShowHistoreToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.ShowHistoreToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.ShowHistoreToolStripMenuItem.Text = "ShowHistory"
        '
        'ShowDownloadsToolStripMenuItem
        '
        Me.ShowDownloadsToolStripMenuItem.Name = "ShowDownloadsToolStripMenuItem"
        Me.ShowDownloadsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.J), System.Windows.Forms.Keys)
        Me.ShowDownloadsToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.ShowDownloadsToolStripMenuItem.Text = "ShowDownloads"
        '
        'AddBookmarkToolStripMenuItem
        '
        Me.AddBookmarkToolStripMenuItem.Name = "AddBookmarkToolStripMenuItem"
        Me.AddBookmarkToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.AddBookmarkToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.AddBookmarkToolStripMenuItem.Text = "AddBookmark"
        '
        'SavePageToolStripMenuItem
        '
        Me.SavePageToolStripMenuItem.Name = "SavePageToolStripMenuItem"
        Me.SavePageToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SavePageToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.SavePageToolStripMenuItem.Text = "SavePage"
        '
        'HomepageToolStripMenuItem
        '
        Me.HomepageToolStripMenuItem.Name = "HomepageToolStripMenuItem"
        Me.HomepageToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.H), System.Windows.Forms.Keys)
        Me.HomepageToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.HomepageToolStripMenuItem.Text = "Homepage"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'SearchOnPageToolStripMenuItem
        '
        Me.SearchOnPageToolStripMenuItem.Name = "SearchOnPageToolStripMenuItem"
        Me.SearchOnPageToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.SearchOnPageToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.SearchOnPageToolStripMenuItem.Text = "SearchOnPage"
        '
        'InspectPageToolStripMenuItem
        '
        Me.InspectPageToolStripMenuItem.Name = "InspectPageToolStripMenuItem"
        Me.InspectPageToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.I), System.Windows.Forms.Keys)
        Me.InspectPageToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.InspectPageToolStripMenuItem.Text = "InspectPage"
        '
        'PrintPageToolStripMenuItem
        '
        Me.PrintPageToolStripMenuItem.Name = "PrintPageToolStripMenuItem"
        Me.PrintPageToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintPageToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.PrintPageToolStripMenuItem.Text = "PrintPage"
        '
        'RestoreTabToolStripMenuItem
        '
        Me.RestoreTabToolStripMenuItem.Name = "RestoreTabToolStripMenuItem"
        Me.RestoreTabToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
            Or System.Windows.Forms.Keys.T), System.Windows.Forms.Keys)
        Me.RestoreTabToolStripMenuItem.Size = New System.Drawing.Size(260, 22)
        Me.RestoreTabToolStripMenuItem.Text = "RestoreTab"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(960, 670)
        Me.Controls.Add(Me.passpanel)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.border)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.PictureBox29)
        Me.Controls.Add(Me.searchpan)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.HiddenShortcutBar)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MinimumSize = New System.Drawing.Size(25, 39)
        Me.Name = "Form1"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "elnevio"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.passpanel.ResumeLayout(False)
        Me.passpanel.PerformLayout()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel16.ResumeLayout(False)
        Me.Panel16.PerformLayout()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel18.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel8.ResumeLayout(False)
        Me.Panel8.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel25.ResumeLayout(False)
        Me.Panel22.ResumeLayout(False)
        Me.Panel24.ResumeLayout(False)
        CType(Me.NotiPlace1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotiPlace6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotiPlace2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotiPlace5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotiPlace3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NotiPlace4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.searchpan.ResumeLayout(False)
        Me.searchpan.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainStrip.ResumeLayout(False)
        Me.border.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.HiddenShortcutBar.ResumeLayout(False)
        Me.HiddenShortcutBar.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
