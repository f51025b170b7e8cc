<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowStartImageToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSetDefaultMode = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSetBarMode = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZalraLincomToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitProgramToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.ComputerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ControlPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDefaultPrograms = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripDisplay = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpAndSupportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripProgramsAndFeatures = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemRun = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripAnnounceTime = New System.Windows.Forms.ToolStripMenuItem()
        Me.OffToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Every15ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Every30ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EveryHourToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DefaultModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BarModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem()
        Me.OnToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OffToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.WindowsUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.DownloadsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DocumentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PicturesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.VideosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AmazonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EbayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FacebookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FlickrToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MySpaceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkypeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TwitterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.YouTubeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MyScratchPadToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuModulesModesMore = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemSplash = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemIntroduction = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemData = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemArt = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemDefaultMode = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemBarMode = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HideMeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoseSightToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DragAndDropHelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShutdownWindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RestartWindowsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogoffUserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitProgramToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.GoogleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowSocialMediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveAllSocialMediaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HowToToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ZalraLincomToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.lblAllPgms = New System.Windows.Forms.Label()
        Me.lblBrowser = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.ContextMenuStrip2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Show Start Image or right click me."
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowStartImageToolStripMenuItem, Me.ToolStripMenuItem8, Me.ToolStripSetDefaultMode, Me.ToolStripSetBarMode, Me.ZalraLincomToolStripMenuItem1, Me.ExitProgramToolStripMenuItem1})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(180, 136)
        '
        'ShowStartImageToolStripMenuItem
        '
        Me.ShowStartImageToolStripMenuItem.Name = "ShowStartImageToolStripMenuItem"
        Me.ShowStartImageToolStripMenuItem.Size = New System.Drawing.Size(179, 22)
        Me.ShowStartImageToolStripMenuItem.Text = "Show Start Image"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripMenuItem8.Text = "Hide Start Image"
        '
        'ToolStripSetDefaultMode
        '
        Me.ToolStripSetDefaultMode.Name = "ToolStripSetDefaultMode"
        Me.ToolStripSetDefaultMode.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripSetDefaultMode.Text = "Set Default Mode"
        '
        'ToolStripSetBarMode
        '
        Me.ToolStripSetBarMode.Name = "ToolStripSetBarMode"
        Me.ToolStripSetBarMode.Size = New System.Drawing.Size(179, 22)
        Me.ToolStripSetBarMode.Text = "Set Bar Mode"
        '
        'ZalraLincomToolStripMenuItem1
        '
        Me.ZalraLincomToolStripMenuItem1.Name = "ZalraLincomToolStripMenuItem1"
        Me.ZalraLincomToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.ZalraLincomToolStripMenuItem1.Text = "zalraLin.com"
        '
        'ExitProgramToolStripMenuItem1
        '
        Me.ExitProgramToolStripMenuItem1.Name = "ExitProgramToolStripMenuItem1"
        Me.ExitProgramToolStripMenuItem1.Size = New System.Drawing.Size(179, 22)
        Me.ExitProgramToolStripMenuItem1.Text = "*** Exit Program ***"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = My.Resources.Resources.S60x60
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(60, 60)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 5000
        '
        'Timer2
        '
        Me.Timer2.Interval = 60000
        '
        'ComputerToolStripMenuItem
        '
        Me.ComputerToolStripMenuItem.Name = "ComputerToolStripMenuItem"
        Me.ComputerToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.ComputerToolStripMenuItem.Text = "Computer"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(218, 6)
        '
        'ControlPanelToolStripMenuItem
        '
        Me.ControlPanelToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripDefaultPrograms, Me.ToolStripMenuItem6, Me.ToolStripDisplay, Me.HelpAndSupportToolStripMenuItem, Me.ToolStripMenuItem5, Me.ToolStripProgramsAndFeatures, Me.ToolStripMenuItemRun, Me.ToolStripSeparator8, Me.ToolStripAnnounceTime, Me.ModesToolStripMenuItem, Me.ToolStripMenuItem9, Me.ToolStripSeparator9, Me.WindowsUpdateToolStripMenuItem})
        Me.ControlPanelToolStripMenuItem.Name = "ControlPanelToolStripMenuItem"
        Me.ControlPanelToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.ControlPanelToolStripMenuItem.Text = "Control Panel"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem7.Text = "Action Center"
        '
        'ToolStripDefaultPrograms
        '
        Me.ToolStripDefaultPrograms.Name = "ToolStripDefaultPrograms"
        Me.ToolStripDefaultPrograms.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripDefaultPrograms.Text = "Default Programs"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem6.Text = "Devices And Printers"
        '
        'ToolStripDisplay
        '
        Me.ToolStripDisplay.Name = "ToolStripDisplay"
        Me.ToolStripDisplay.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripDisplay.Text = "Display"
        '
        'HelpAndSupportToolStripMenuItem
        '
        Me.HelpAndSupportToolStripMenuItem.Name = "HelpAndSupportToolStripMenuItem"
        Me.HelpAndSupportToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.HelpAndSupportToolStripMenuItem.Text = "Help And Support"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem5.Text = "Network And Sharing Center"
        '
        'ToolStripProgramsAndFeatures
        '
        Me.ToolStripProgramsAndFeatures.Name = "ToolStripProgramsAndFeatures"
        Me.ToolStripProgramsAndFeatures.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripProgramsAndFeatures.Text = "Programs And Features"
        '
        'ToolStripMenuItemRun
        '
        Me.ToolStripMenuItemRun.Name = "ToolStripMenuItemRun"
        Me.ToolStripMenuItemRun.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItemRun.Text = "Run ..."
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(222, 6)
        '
        'ToolStripAnnounceTime
        '
        Me.ToolStripAnnounceTime.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OffToolStripMenuItem, Me.Every15ToolStripMenuItem, Me.Every30ToolStripMenuItem, Me.EveryHourToolStripMenuItem})
        Me.ToolStripAnnounceTime.Name = "ToolStripAnnounceTime"
        Me.ToolStripAnnounceTime.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripAnnounceTime.Text = "Announce Time"
        '
        'OffToolStripMenuItem
        '
        Me.OffToolStripMenuItem.Checked = True
        Me.OffToolStripMenuItem.CheckOnClick = True
        Me.OffToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OffToolStripMenuItem.Name = "OffToolStripMenuItem"
        Me.OffToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.OffToolStripMenuItem.Text = "Off"
        '
        'Every15ToolStripMenuItem
        '
        Me.Every15ToolStripMenuItem.CheckOnClick = True
        Me.Every15ToolStripMenuItem.Name = "Every15ToolStripMenuItem"
        Me.Every15ToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.Every15ToolStripMenuItem.Text = "Every 15 Minutes"
        '
        'Every30ToolStripMenuItem
        '
        Me.Every30ToolStripMenuItem.CheckOnClick = True
        Me.Every30ToolStripMenuItem.Name = "Every30ToolStripMenuItem"
        Me.Every30ToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.Every30ToolStripMenuItem.Text = "Every 30 Minutes"
        '
        'EveryHourToolStripMenuItem
        '
        Me.EveryHourToolStripMenuItem.CheckOnClick = True
        Me.EveryHourToolStripMenuItem.Name = "EveryHourToolStripMenuItem"
        Me.EveryHourToolStripMenuItem.Size = New System.Drawing.Size(163, 22)
        Me.EveryHourToolStripMenuItem.Text = "Every Hour"
        '
        'ModesToolStripMenuItem
        '
        Me.ModesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DefaultModeToolStripMenuItem, Me.BarModeToolStripMenuItem})
        Me.ModesToolStripMenuItem.Name = "ModesToolStripMenuItem"
        Me.ModesToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.ModesToolStripMenuItem.Text = "Modes"
        '
        'DefaultModeToolStripMenuItem
        '
        Me.DefaultModeToolStripMenuItem.Name = "DefaultModeToolStripMenuItem"
        Me.DefaultModeToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.DefaultModeToolStripMenuItem.Text = "Default Mode"
        '
        'BarModeToolStripMenuItem
        '
        Me.BarModeToolStripMenuItem.Name = "BarModeToolStripMenuItem"
        Me.BarModeToolStripMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.BarModeToolStripMenuItem.Text = "Bar Mode"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OnToolStripMenuItem, Me.OffToolStripMenuItem1})
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(225, 22)
        Me.ToolStripMenuItem9.Text = "Voice On/Off"
        '
        'OnToolStripMenuItem
        '
        Me.OnToolStripMenuItem.Checked = True
        Me.OnToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OnToolStripMenuItem.Name = "OnToolStripMenuItem"
        Me.OnToolStripMenuItem.Size = New System.Drawing.Size(91, 22)
        Me.OnToolStripMenuItem.Text = "On"
        '
        'OffToolStripMenuItem1
        '
        Me.OffToolStripMenuItem1.Name = "OffToolStripMenuItem1"
        Me.OffToolStripMenuItem1.Size = New System.Drawing.Size(91, 22)
        Me.OffToolStripMenuItem1.Text = "Off"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(222, 6)
        '
        'WindowsUpdateToolStripMenuItem
        '
        Me.WindowsUpdateToolStripMenuItem.Name = "WindowsUpdateToolStripMenuItem"
        Me.WindowsUpdateToolStripMenuItem.Size = New System.Drawing.Size(225, 22)
        Me.WindowsUpdateToolStripMenuItem.Text = "Windows Update"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(218, 6)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(221, 22)
        Me.ToolStripMenuItem3.Text = "User Name"
        '
        'DownloadsToolStripMenuItem
        '
        Me.DownloadsToolStripMenuItem.Name = "DownloadsToolStripMenuItem"
        Me.DownloadsToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.DownloadsToolStripMenuItem.Text = "Downloads"
        '
        'DocumentsToolStripMenuItem
        '
        Me.DocumentsToolStripMenuItem.Name = "DocumentsToolStripMenuItem"
        Me.DocumentsToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.DocumentsToolStripMenuItem.Text = "Documents"
        '
        'PicturesToolStripMenuItem
        '
        Me.PicturesToolStripMenuItem.Name = "PicturesToolStripMenuItem"
        Me.PicturesToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.PicturesToolStripMenuItem.Text = "Pictures"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(221, 22)
        Me.ToolStripMenuItem2.Text = "Music"
        '
        'VideosToolStripMenuItem
        '
        Me.VideosToolStripMenuItem.Name = "VideosToolStripMenuItem"
        Me.VideosToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.VideosToolStripMenuItem.Text = "Videos"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(218, 6)
        '
        'AmazonToolStripMenuItem
        '
        Me.AmazonToolStripMenuItem.Checked = True
        Me.AmazonToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AmazonToolStripMenuItem.Name = "AmazonToolStripMenuItem"
        Me.AmazonToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.AmazonToolStripMenuItem.Text = "Amazon"
        Me.AmazonToolStripMenuItem.ToolTipText = "Right click checkied items to remove from list."
        '
        'EbayToolStripMenuItem
        '
        Me.EbayToolStripMenuItem.Checked = True
        Me.EbayToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EbayToolStripMenuItem.Name = "EbayToolStripMenuItem"
        Me.EbayToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.EbayToolStripMenuItem.Text = "Ebay"
        '
        'FacebookToolStripMenuItem
        '
        Me.FacebookToolStripMenuItem.Checked = True
        Me.FacebookToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FacebookToolStripMenuItem.Name = "FacebookToolStripMenuItem"
        Me.FacebookToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.FacebookToolStripMenuItem.Text = "Facebook"
        '
        'FlickrToolStripMenuItem
        '
        Me.FlickrToolStripMenuItem.Checked = True
        Me.FlickrToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.FlickrToolStripMenuItem.Name = "FlickrToolStripMenuItem"
        Me.FlickrToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.FlickrToolStripMenuItem.Text = "Flickr"
        '
        'MySpaceToolStripMenuItem
        '
        Me.MySpaceToolStripMenuItem.Checked = True
        Me.MySpaceToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MySpaceToolStripMenuItem.Name = "MySpaceToolStripMenuItem"
        Me.MySpaceToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.MySpaceToolStripMenuItem.Text = "MySpace"
        '
        'SkypeToolStripMenuItem
        '
        Me.SkypeToolStripMenuItem.Checked = True
        Me.SkypeToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SkypeToolStripMenuItem.Name = "SkypeToolStripMenuItem"
        Me.SkypeToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.SkypeToolStripMenuItem.Text = "Skype"
        '
        'TwitterToolStripMenuItem
        '
        Me.TwitterToolStripMenuItem.Checked = True
        Me.TwitterToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.TwitterToolStripMenuItem.Name = "TwitterToolStripMenuItem"
        Me.TwitterToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.TwitterToolStripMenuItem.Text = "Twitter"
        '
        'YouTubeToolStripMenuItem
        '
        Me.YouTubeToolStripMenuItem.Checked = True
        Me.YouTubeToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.YouTubeToolStripMenuItem.Name = "YouTubeToolStripMenuItem"
        Me.YouTubeToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.YouTubeToolStripMenuItem.Text = "YouTube"
        '
        'MyScratchPadToolStripMenuItem
        '
        Me.MyScratchPadToolStripMenuItem.Name = "MyScratchPadToolStripMenuItem"
        Me.MyScratchPadToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.MyScratchPadToolStripMenuItem.Text = "My Scratch Pad"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(218, 6)
        '
        'ToolStripMenuModulesModesMore
        '
        Me.ToolStripMenuModulesModesMore.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemSplash, Me.ToolStripMenuItemIntroduction, Me.ToolStripMenuItemData, Me.ToolStripMenuItemArt, Me.ToolStripMenuItem10, Me.MoreToolStripMenuItem})
        Me.ToolStripMenuModulesModesMore.Name = "ToolStripMenuModulesModesMore"
        Me.ToolStripMenuModulesModesMore.Size = New System.Drawing.Size(221, 22)
        Me.ToolStripMenuModulesModesMore.Text = "Modules/Modes/More"
        '
        'ToolStripMenuItemSplash
        '
        Me.ToolStripMenuItemSplash.Name = "ToolStripMenuItemSplash"
        Me.ToolStripMenuItemSplash.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItemSplash.Text = "Splash Screen"
        '
        'ToolStripMenuItemIntroduction
        '
        Me.ToolStripMenuItemIntroduction.Name = "ToolStripMenuItemIntroduction"
        Me.ToolStripMenuItemIntroduction.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItemIntroduction.Text = "Introduction"
        '
        'ToolStripMenuItemData
        '
        Me.ToolStripMenuItemData.Name = "ToolStripMenuItemData"
        Me.ToolStripMenuItemData.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItemData.Text = "My Personal Data Module"
        '
        'ToolStripMenuItemArt
        '
        Me.ToolStripMenuItemArt.Name = "ToolStripMenuItemArt"
        Me.ToolStripMenuItemArt.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItemArt.Text = "My Art Module"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItemDefaultMode, Me.ToolStripMenuItemBarMode})
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(210, 22)
        Me.ToolStripMenuItem10.Text = "Modes"
        '
        'ToolStripMenuItemDefaultMode
        '
        Me.ToolStripMenuItemDefaultMode.Name = "ToolStripMenuItemDefaultMode"
        Me.ToolStripMenuItemDefaultMode.Size = New System.Drawing.Size(146, 22)
        Me.ToolStripMenuItemDefaultMode.Text = "Default Mode"
        '
        'ToolStripMenuItemBarMode
        '
        Me.ToolStripMenuItemBarMode.Name = "ToolStripMenuItemBarMode"
        Me.ToolStripMenuItemBarMode.Size = New System.Drawing.Size(146, 22)
        Me.ToolStripMenuItemBarMode.Text = "Bar Mode"
        '
        'MoreToolStripMenuItem
        '
        Me.MoreToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HideMeToolStripMenuItem, Me.LoseSightToolStripMenuItem, Me.DragAndDropHelpToolStripMenuItem})
        Me.MoreToolStripMenuItem.Name = "MoreToolStripMenuItem"
        Me.MoreToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.MoreToolStripMenuItem.Text = "More ..."
        '
        'HideMeToolStripMenuItem
        '
        Me.HideMeToolStripMenuItem.Name = "HideMeToolStripMenuItem"
        Me.HideMeToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.HideMeToolStripMenuItem.Text = "Hide Me"
        '
        'LoseSightToolStripMenuItem
        '
        Me.LoseSightToolStripMenuItem.Name = "LoseSightToolStripMenuItem"
        Me.LoseSightToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.LoseSightToolStripMenuItem.Text = "If You Lose Sight Of Me ..."
        '
        'DragAndDropHelpToolStripMenuItem
        '
        Me.DragAndDropHelpToolStripMenuItem.Name = "DragAndDropHelpToolStripMenuItem"
        Me.DragAndDropHelpToolStripMenuItem.Size = New System.Drawing.Size(210, 22)
        Me.DragAndDropHelpToolStripMenuItem.Text = "Drag and Drop Help"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShutdownWindowsToolStripMenuItem, Me.RestartWindowsToolStripMenuItem, Me.LogoffUserToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(221, 22)
        Me.ToolStripMenuItem1.Text = "Shutdown/Restart Windows"
        '
        'ShutdownWindowsToolStripMenuItem
        '
        Me.ShutdownWindowsToolStripMenuItem.Name = "ShutdownWindowsToolStripMenuItem"
        Me.ShutdownWindowsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.ShutdownWindowsToolStripMenuItem.Text = "Shutdown Windows"
        '
        'RestartWindowsToolStripMenuItem
        '
        Me.RestartWindowsToolStripMenuItem.Name = "RestartWindowsToolStripMenuItem"
        Me.RestartWindowsToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.RestartWindowsToolStripMenuItem.Text = "Restart Windows"
        '
        'LogoffUserToolStripMenuItem
        '
        Me.LogoffUserToolStripMenuItem.Name = "LogoffUserToolStripMenuItem"
        Me.LogoffUserToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.LogoffUserToolStripMenuItem.Text = "Logoff User"
        '
        'ExitProgramToolStripMenuItem
        '
        Me.ExitProgramToolStripMenuItem.Name = "ExitProgramToolStripMenuItem"
        Me.ExitProgramToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.ExitProgramToolStripMenuItem.Text = "*** Exit Program ***"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ComputerToolStripMenuItem, Me.ToolStripSeparator13, Me.ControlPanelToolStripMenuItem, Me.ToolStripSeparator7, Me.ToolStripMenuItem3, Me.DownloadsToolStripMenuItem, Me.DocumentsToolStripMenuItem, Me.PicturesToolStripMenuItem, Me.ToolStripMenuItem2, Me.VideosToolStripMenuItem, Me.ToolStripSeparator3, Me.GoogleToolStripMenuItem, Me.ToolStripSeparator2, Me.ToolStripMenuItem4, Me.AmazonToolStripMenuItem, Me.EbayToolStripMenuItem, Me.FacebookToolStripMenuItem, Me.FlickrToolStripMenuItem, Me.MySpaceToolStripMenuItem, Me.SkypeToolStripMenuItem, Me.TwitterToolStripMenuItem, Me.YouTubeToolStripMenuItem, Me.ToolStripSeparator1, Me.MyScratchPadToolStripMenuItem, Me.ToolStripSeparator4, Me.ToolStripMenuModulesModesMore, Me.ToolStripMenuItem1, Me.ZalraLincomToolStripMenuItem, Me.ExitProgramToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.ShowItemToolTips = False
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(222, 546)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(218, 6)
        '
        'GoogleToolStripMenuItem
        '
        Me.GoogleToolStripMenuItem.AutoToolTip = True
        Me.GoogleToolStripMenuItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.GoogleToolStripMenuItem.Name = "GoogleToolStripMenuItem"
        Me.GoogleToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.GoogleToolStripMenuItem.Text = "Google"
        Me.GoogleToolStripMenuItem.ToolTipText = "Right click to remove from this list."
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowSocialMediaToolStripMenuItem, Me.RemoveAllSocialMediaToolStripMenuItem, Me.HowToToolStripMenuItem})
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(221, 22)
        Me.ToolStripMenuItem4.Text = "Social Media Help"
        '
        'ShowSocialMediaToolStripMenuItem
        '
        Me.ShowSocialMediaToolStripMenuItem.Name = "ShowSocialMediaToolStripMenuItem"
        Me.ShowSocialMediaToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.ShowSocialMediaToolStripMenuItem.Text = "Show All Social Media"
        '
        'RemoveAllSocialMediaToolStripMenuItem
        '
        Me.RemoveAllSocialMediaToolStripMenuItem.Name = "RemoveAllSocialMediaToolStripMenuItem"
        Me.RemoveAllSocialMediaToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.RemoveAllSocialMediaToolStripMenuItem.Text = "Remove All Social Media"
        '
        'HowToToolStripMenuItem
        '
        Me.HowToToolStripMenuItem.Name = "HowToToolStripMenuItem"
        Me.HowToToolStripMenuItem.Size = New System.Drawing.Size(273, 22)
        Me.HowToToolStripMenuItem.Text = "How To Remove A Social Media Entry"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(218, 6)
        '
        'ZalraLincomToolStripMenuItem
        '
        Me.ZalraLincomToolStripMenuItem.Name = "ZalraLincomToolStripMenuItem"
        Me.ZalraLincomToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.ZalraLincomToolStripMenuItem.Text = "zalraLin.com"
        '
        'lblAllPgms
        '
        Me.lblAllPgms.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.lblAllPgms.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAllPgms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAllPgms.ForeColor = System.Drawing.Color.White
        Me.lblAllPgms.Location = New System.Drawing.Point(0, 60)
        Me.lblAllPgms.Name = "lblAllPgms"
        Me.lblAllPgms.Size = New System.Drawing.Size(15, 15)
        Me.lblAllPgms.TabIndex = 1011
        Me.lblAllPgms.Text = "A"
        Me.lblAllPgms.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblBrowser
        '
        Me.lblBrowser.BackColor = System.Drawing.Color.LightGray
        Me.lblBrowser.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblBrowser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.2!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBrowser.ForeColor = System.Drawing.Color.Black
        Me.lblBrowser.Location = New System.Drawing.Point(45, 60)
        Me.lblBrowser.Name = "lblBrowser"
        Me.lblBrowser.Size = New System.Drawing.Size(15, 15)
        Me.lblBrowser.TabIndex = 1010
        Me.lblBrowser.Text = "B"
        Me.lblBrowser.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(15, 60)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(30, 15)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox2.TabIndex = 1009
        Me.PictureBox2.TabStop = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.DarkBlue
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(60, 75)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblAllPgms)
        Me.Controls.Add(Me.lblBrowser)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "StartPDM"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.White
        Me.ContextMenuStrip2.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents ComputerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ControlPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpAndSupportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemRun As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripAnnounceTime As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Every15ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Every30ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EveryHourToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem9 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OnToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OffToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WindowsUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DownloadsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DocumentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PicturesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents AmazonToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EbayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FacebookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FlickrToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MySpaceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SkypeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TwitterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents YouTubeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MyScratchPadToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuModulesModesMore As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemIntroduction As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemData As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemArt As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShutdownWindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestartWindowsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogoffUserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitProgramToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItemSplash As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowSocialMediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RemoveAllSocialMediaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HowToToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideMeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoseSightToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents GoogleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DefaultModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BarModeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DragAndDropHelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lblAllPgms As System.Windows.Forms.Label
    Friend WithEvents lblBrowser As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripDisplay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripDefaultPrograms As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripProgramsAndFeatures As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ShowStartImageToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZalraLincomToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSetDefaultMode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSetBarMode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitProgramToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem10 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemDefaultMode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemBarMode As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ZalraLincomToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
