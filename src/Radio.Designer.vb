Partial Class Radio
    Inherits DevComponents.DotNetBar.Office2007Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Radio))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeStationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VisualToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ResetToOriginalSizeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheclForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChangeDefaultStationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MoveToTrayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RockyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SkyFMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RockRadio1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ROCKYFMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AMPEDFMCLASSICROCKToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AANCLASSICROCKToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PopToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.A1RadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MasonDixonGeneration80sToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KinkClassXToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtlanticSoundFactoryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CountryToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.COUNTRY108ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AMPEDFMCOUNTRYToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActiveRadioUSToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.JazzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RadioJazzToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KCSMJazz91ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ThePenthouseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ENERGYFMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MaXdanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TonikRadioIrelandToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassicalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CLASSICAL102ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BlueFMToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ClassicalMusicArchivesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AssortedToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ElvisPresleyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TheBeatlesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZenRadioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MozartForeverToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ChristmasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.XFMLondonToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SwitchToMiniModeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Visual1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Visual2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Visual3ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Visual4ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NoVisualsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Slider1 = New DevComponents.DotNetBar.Controls.Slider()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.MuteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnmuteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.ChangeStationToolStripMenuItem, Me.ModeToolStripMenuItem, Me.VisualToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(794, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ResetToOriginalSizeToolStripMenuItem, Me.CheclForUpdatesToolStripMenuItem, Me.AboutToolStripMenuItem, Me.ToolStripSeparator1, Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Text = "&File"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ChangeDefaultStationToolStripMenuItem, Me.MoveToTrayToolStripMenuItem, Me.CheckForUpdatesToolStripMenuItem})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Text = "&Options"
        '
        'ChangeStationToolStripMenuItem
        '
        Me.ChangeStationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RockyToolStripMenuItem, Me.PopToolStripMenuItem, Me.CountryToolStripMenuItem, Me.JazzToolStripMenuItem, Me.DanceToolStripMenuItem, Me.ClassicalToolStripMenuItem, Me.AssortedToolStripMenuItem})
        Me.ChangeStationToolStripMenuItem.Name = "ChangeStationToolStripMenuItem"
        Me.ChangeStationToolStripMenuItem.Text = "&Change Station"
        '
        'ModeToolStripMenuItem
        '
        Me.ModeToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SwitchToMiniModeToolStripMenuItem})
        Me.ModeToolStripMenuItem.Name = "ModeToolStripMenuItem"
        Me.ModeToolStripMenuItem.Text = "&Mode"
        '
        'VisualToolStripMenuItem
        '
        Me.VisualToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Visual1ToolStripMenuItem, Me.Visual2ToolStripMenuItem, Me.Visual3ToolStripMenuItem, Me.Visual4ToolStripMenuItem, Me.NoVisualsToolStripMenuItem})
        Me.VisualToolStripMenuItem.Name = "VisualToolStripMenuItem"
        Me.VisualToolStripMenuItem.Text = "&Visual"
        '
        'ResetToOriginalSizeToolStripMenuItem
        '
        Me.ResetToOriginalSizeToolStripMenuItem.Name = "ResetToOriginalSizeToolStripMenuItem"
        Me.ResetToOriginalSizeToolStripMenuItem.Text = "Reset to Original Size"
        '
        'CheclForUpdatesToolStripMenuItem
        '
        Me.CheclForUpdatesToolStripMenuItem.Name = "CheclForUpdatesToolStripMenuItem"
        Me.CheclForUpdatesToolStripMenuItem.Text = "Check for Updates"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'ChangeDefaultStationToolStripMenuItem
        '
        Me.ChangeDefaultStationToolStripMenuItem.Name = "ChangeDefaultStationToolStripMenuItem"
        Me.ChangeDefaultStationToolStripMenuItem.Text = "Change Default Station"
        '
        'MoveToTrayToolStripMenuItem
        '
        Me.MoveToTrayToolStripMenuItem.Name = "MoveToTrayToolStripMenuItem"
        Me.MoveToTrayToolStripMenuItem.Text = "Move to Tray"
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check for Updates"
        '
        'RockyToolStripMenuItem
        '
        Me.RockyToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SkyFMToolStripMenuItem, Me.RockRadio1ToolStripMenuItem, Me.ROCKYFMToolStripMenuItem, Me.AMPEDFMCLASSICROCKToolStripMenuItem1, Me.AANCLASSICROCKToolStripMenuItem, Me.FmToolStripMenuItem})
        Me.RockyToolStripMenuItem.Name = "RockyToolStripMenuItem"
        Me.RockyToolStripMenuItem.Text = "Rock"
        '
        'SkyFMToolStripMenuItem
        '
        Me.SkyFMToolStripMenuItem.Name = "SkyFMToolStripMenuItem"
        Me.SkyFMToolStripMenuItem.Text = "Sky FM"
        '
        'RockRadio1ToolStripMenuItem
        '
        Me.RockRadio1ToolStripMenuItem.Name = "RockRadio1ToolStripMenuItem"
        Me.RockRadio1ToolStripMenuItem.Text = "RockRadio1"
        '
        'ROCKYFMToolStripMenuItem
        '
        Me.ROCKYFMToolStripMenuItem.Name = "ROCKYFMToolStripMenuItem"
        Me.ROCKYFMToolStripMenuItem.Text = "ROCKY FM"
        '
        'AMPEDFMCLASSICROCKToolStripMenuItem1
        '
        Me.AMPEDFMCLASSICROCKToolStripMenuItem1.Name = "AMPEDFMCLASSICROCKToolStripMenuItem1"
        Me.AMPEDFMCLASSICROCKToolStripMenuItem1.Text = "AMPED FM CLASSIC ROCK"
        '
        'AANCLASSICROCKToolStripMenuItem
        '
        Me.AANCLASSICROCKToolStripMenuItem.Name = "AANCLASSICROCKToolStripMenuItem"
        Me.AANCLASSICROCKToolStripMenuItem.Text = "AAN CLASSIC ROCK"
        '
        'FmToolStripMenuItem
        '
        Me.FmToolStripMenuItem.Name = "FmToolStripMenuItem"
        Me.FmToolStripMenuItem.Text = "181.fm"
        '
        'PopToolStripMenuItem
        '
        Me.PopToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.A1RadioToolStripMenuItem, Me.MasonDixonGeneration80sToolStripMenuItem, Me.KinkClassXToolStripMenuItem1, Me.AtlanticSoundFactoryToolStripMenuItem})
        Me.PopToolStripMenuItem.Name = "PopToolStripMenuItem"
        Me.PopToolStripMenuItem.Text = "Pop"
        '
        'A1RadioToolStripMenuItem
        '
        Me.A1RadioToolStripMenuItem.Name = "A1RadioToolStripMenuItem"
        Me.A1RadioToolStripMenuItem.Text = "A-1 Radio"
        '
        'MasonDixonGeneration80sToolStripMenuItem
        '
        Me.MasonDixonGeneration80sToolStripMenuItem.Name = "MasonDixonGeneration80sToolStripMenuItem"
        Me.MasonDixonGeneration80sToolStripMenuItem.Text = "Mason Dixon Generation 80s"
        '
        'KinkClassXToolStripMenuItem1
        '
        Me.KinkClassXToolStripMenuItem1.Name = "KinkClassXToolStripMenuItem1"
        Me.KinkClassXToolStripMenuItem1.Text = "Kink ClassX"
        '
        'AtlanticSoundFactoryToolStripMenuItem
        '
        Me.AtlanticSoundFactoryToolStripMenuItem.Name = "AtlanticSoundFactoryToolStripMenuItem"
        Me.AtlanticSoundFactoryToolStripMenuItem.Text = "Atlantic Sound Factory"
        '
        'CountryToolStripMenuItem
        '
        Me.CountryToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.COUNTRY108ToolStripMenuItem, Me.AMPEDFMCOUNTRYToolStripMenuItem, Me.ActiveRadioUSToolStripMenuItem1})
        Me.CountryToolStripMenuItem.Name = "CountryToolStripMenuItem"
        Me.CountryToolStripMenuItem.Text = "Country"
        '
        'COUNTRY108ToolStripMenuItem
        '
        Me.COUNTRY108ToolStripMenuItem.Name = "COUNTRY108ToolStripMenuItem"
        Me.COUNTRY108ToolStripMenuItem.Text = "COUNTRY 108"
        '
        'AMPEDFMCOUNTRYToolStripMenuItem
        '
        Me.AMPEDFMCOUNTRYToolStripMenuItem.Name = "AMPEDFMCOUNTRYToolStripMenuItem"
        Me.AMPEDFMCOUNTRYToolStripMenuItem.Text = "AMPED FM COUNTRY"
        '
        'ActiveRadioUSToolStripMenuItem1
        '
        Me.ActiveRadioUSToolStripMenuItem1.Name = "ActiveRadioUSToolStripMenuItem1"
        Me.ActiveRadioUSToolStripMenuItem1.Text = "ActiveRadio.US"
        '
        'JazzToolStripMenuItem
        '
        Me.JazzToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RadioJazzToolStripMenuItem, Me.KCSMJazz91ToolStripMenuItem, Me.ThePenthouseToolStripMenuItem})
        Me.JazzToolStripMenuItem.Name = "JazzToolStripMenuItem"
        Me.JazzToolStripMenuItem.Text = "Jazz"
        '
        'RadioJazzToolStripMenuItem
        '
        Me.RadioJazzToolStripMenuItem.Name = "RadioJazzToolStripMenuItem"
        Me.RadioJazzToolStripMenuItem.Text = "Radio Jazz"
        '
        'KCSMJazz91ToolStripMenuItem
        '
        Me.KCSMJazz91ToolStripMenuItem.Name = "KCSMJazz91ToolStripMenuItem"
        Me.KCSMJazz91ToolStripMenuItem.Text = "KCSM Jazz91"
        '
        'ThePenthouseToolStripMenuItem
        '
        Me.ThePenthouseToolStripMenuItem.Name = "ThePenthouseToolStripMenuItem"
        Me.ThePenthouseToolStripMenuItem.Text = "The Penthouse"
        '
        'DanceToolStripMenuItem
        '
        Me.DanceToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ENERGYFMToolStripMenuItem, Me.MaXdanceToolStripMenuItem, Me.TonikRadioIrelandToolStripMenuItem})
        Me.DanceToolStripMenuItem.Name = "DanceToolStripMenuItem"
        Me.DanceToolStripMenuItem.Text = "Dance"
        '
        'ENERGYFMToolStripMenuItem
        '
        Me.ENERGYFMToolStripMenuItem.Name = "ENERGYFMToolStripMenuItem"
        Me.ENERGYFMToolStripMenuItem.Text = "ENERGY FM"
        '
        'MaXdanceToolStripMenuItem
        '
        Me.MaXdanceToolStripMenuItem.Name = "MaXdanceToolStripMenuItem"
        Me.MaXdanceToolStripMenuItem.Text = "maXdance"
        '
        'TonikRadioIrelandToolStripMenuItem
        '
        Me.TonikRadioIrelandToolStripMenuItem.Name = "TonikRadioIrelandToolStripMenuItem"
        Me.TonikRadioIrelandToolStripMenuItem.Text = "Tonik Radio Ireland"
        '
        'ClassicalToolStripMenuItem
        '
        Me.ClassicalToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CLASSICAL102ToolStripMenuItem, Me.BlueFMToolStripMenuItem, Me.ClassicalMusicArchivesToolStripMenuItem})
        Me.ClassicalToolStripMenuItem.Name = "ClassicalToolStripMenuItem"
        Me.ClassicalToolStripMenuItem.Text = "Classical"
        '
        'CLASSICAL102ToolStripMenuItem
        '
        Me.CLASSICAL102ToolStripMenuItem.Name = "CLASSICAL102ToolStripMenuItem"
        Me.CLASSICAL102ToolStripMenuItem.Text = "CLASSICAL 102"
        '
        'BlueFMToolStripMenuItem
        '
        Me.BlueFMToolStripMenuItem.Name = "BlueFMToolStripMenuItem"
        Me.BlueFMToolStripMenuItem.Text = "Blue FM"
        '
        'ClassicalMusicArchivesToolStripMenuItem
        '
        Me.ClassicalMusicArchivesToolStripMenuItem.Name = "ClassicalMusicArchivesToolStripMenuItem"
        Me.ClassicalMusicArchivesToolStripMenuItem.Text = "Classical Music Archives"
        '
        'AssortedToolStripMenuItem
        '
        Me.AssortedToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ElvisPresleyToolStripMenuItem, Me.TheBeatlesToolStripMenuItem, Me.ZenRadioToolStripMenuItem, Me.MozartForeverToolStripMenuItem, Me.ChristmasToolStripMenuItem, Me.XFMLondonToolStripMenuItem})
        Me.AssortedToolStripMenuItem.Name = "AssortedToolStripMenuItem"
        Me.AssortedToolStripMenuItem.Text = "Assorted"
        '
        'ElvisPresleyToolStripMenuItem
        '
        Me.ElvisPresleyToolStripMenuItem.Name = "ElvisPresleyToolStripMenuItem"
        Me.ElvisPresleyToolStripMenuItem.Text = "Elvis Presley"
        '
        'TheBeatlesToolStripMenuItem
        '
        Me.TheBeatlesToolStripMenuItem.Name = "TheBeatlesToolStripMenuItem"
        Me.TheBeatlesToolStripMenuItem.Text = "The Beatles"
        '
        'ZenRadioToolStripMenuItem
        '
        Me.ZenRadioToolStripMenuItem.Name = "ZenRadioToolStripMenuItem"
        Me.ZenRadioToolStripMenuItem.Text = "Zen Radio"
        '
        'MozartForeverToolStripMenuItem
        '
        Me.MozartForeverToolStripMenuItem.Name = "MozartForeverToolStripMenuItem"
        Me.MozartForeverToolStripMenuItem.Text = "Mozart Forever!"
        '
        'ChristmasToolStripMenuItem
        '
        Me.ChristmasToolStripMenuItem.Name = "ChristmasToolStripMenuItem"
        Me.ChristmasToolStripMenuItem.Text = "Christmas"
        '
        'XFMLondonToolStripMenuItem
        '
        Me.XFMLondonToolStripMenuItem.Name = "XFMLondonToolStripMenuItem"
        Me.XFMLondonToolStripMenuItem.Text = "XFM London"
        '
        'SwitchToMiniModeToolStripMenuItem
        '
        Me.SwitchToMiniModeToolStripMenuItem.Name = "SwitchToMiniModeToolStripMenuItem"
        Me.SwitchToMiniModeToolStripMenuItem.Text = "Switch to Mini Mode"
        '
        'Visual1ToolStripMenuItem
        '
        Me.Visual1ToolStripMenuItem.Name = "Visual1ToolStripMenuItem"
        Me.Visual1ToolStripMenuItem.Text = "Visual 1"
        '
        'Visual2ToolStripMenuItem
        '
        Me.Visual2ToolStripMenuItem.Name = "Visual2ToolStripMenuItem"
        Me.Visual2ToolStripMenuItem.Text = "Visual 2"
        '
        'Visual3ToolStripMenuItem
        '
        Me.Visual3ToolStripMenuItem.Name = "Visual3ToolStripMenuItem"
        Me.Visual3ToolStripMenuItem.Text = "Visual 3"
        '
        'Visual4ToolStripMenuItem
        '
        Me.Visual4ToolStripMenuItem.Name = "Visual4ToolStripMenuItem"
        Me.Visual4ToolStripMenuItem.Text = "Visual 4"
        '
        'NoVisualsToolStripMenuItem
        '
        Me.NoVisualsToolStripMenuItem.Name = "NoVisualsToolStripMenuItem"
        Me.NoVisualsToolStripMenuItem.Text = "No Visuals"
        '
        'MuteToolStripMenuItem
        '
        Me.MuteToolStripMenuItem.Name = "MuteToolStripMenuItem"
        Me.MuteToolStripMenuItem.Text = "Mute"
        '
        'UnmuteToolStripMenuItem
        '
        Me.UnmuteToolStripMenuItem.Name = "UnmuteToolStripMenuItem"
        Me.UnmuteToolStripMenuItem.Visible = False
        Me.UnmuteToolStripMenuItem.Text = "Unmute"
        '
        'ShowToolStripMenuItem
        '
        Me.ShowToolStripMenuItem.Name = "ShowToolStripMenuItem"
        Me.ShowToolStripMenuItem.Text = "Show"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.ListBox1)
        Me.Panel1.Controls.Add(Me.TextBoxX1)
        Me.Panel1.Controls.Add(Me.ButtonX4)
        Me.Panel1.Controls.Add(Me.LabelX1)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(220, 569)
        Me.Panel1.TabIndex = 1
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Rock", "Pop", "Country", "Jazz", "Dance", "Classical", "Assorted"})
        Me.ComboBox1.Location = New System.Drawing.Point(10, 10)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(200, 21)
        Me.ComboBox1.TabIndex = 0
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(10, 40)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(200, 329)
        Me.ListBox1.TabIndex = 1
        '
        'TextBoxX1
        '
        Me.TextBoxX1.Location = New System.Drawing.Point(10, 380)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.Size = New System.Drawing.Size(150, 20)
        Me.TextBoxX1.TabIndex = 2
        '
        'ButtonX4
        '
        Me.ButtonX4.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX4.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX4.Location = New System.Drawing.Point(165, 378)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(45, 23)
        Me.ButtonX4.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX4.TabIndex = 3
        Me.ButtonX4.Text = "Go"
        Me.ButtonX4.Tooltip = "Play the stream address"
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(10, 410)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(200, 23)
        Me.LabelX1.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(10, 440)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 23)
        Me.Label1.TabIndex = 5
        Me.Label1.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Black
        Me.Panel2.Controls.Add(Me.PictureBox3)
        Me.Panel2.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.Panel2.Location = New System.Drawing.Point(220, 24)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(551, 542)
        Me.Panel2.TabIndex = 2
        '
        'PictureBox3
        '
        Me.PictureBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        Me.PictureBox3.Visible = False
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.TabIndex = 0
        Me.AxWindowsMediaPlayer1.URL = "http://www.internet-radio.org.uk/tools/playlistgenerator/?u=http://media-ice.musicradio.com/XFMMP3&t=.m3u"
        '
        'ButtonX3
        '
        Me.ButtonX3.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX3.Location = New System.Drawing.Point(226, 568)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(60, 23)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX3.TabIndex = 3
        Me.ButtonX3.Text = "Play"
        '
        'ButtonX2
        '
        Me.ButtonX2.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX2.Location = New System.Drawing.Point(292, 568)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(60, 23)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.TabIndex = 4
        Me.ButtonX2.Text = "Pause"
        '
        'ButtonX1
        '
        Me.ButtonX1.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.OrangeWithBackground
        Me.ButtonX1.Location = New System.Drawing.Point(358, 568)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(60, 23)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.TabIndex = 5
        Me.ButtonX1.Text = "Stop"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(430, 568)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'Slider1
        '
        '
        '
        '
        Me.Slider1.BackgroundStyle.Class = ""
        Me.Slider1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.Slider1.LabelPosition = DevComponents.DotNetBar.eSliderLabelPosition.Left
        Me.Slider1.LabelWidth = 55
        Me.Slider1.Location = New System.Drawing.Point(460, 568)
        Me.Slider1.Name = "Slider1"
        Me.Slider1.Size = New System.Drawing.Size(300, 24)
        Me.Slider1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.Slider1.TabIndex = 7
        Me.Slider1.Text = "Volume "
        Me.Slider1.Value = 50
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip2
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Media Radio Player"
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MuteToolStripMenuItem, Me.UnmuteToolStripMenuItem, Me.ShowToolStripMenuItem, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip2"
        '
        'Radio
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(794, 593)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ButtonX3)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Slider1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.EnableGlass = False
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Radio"
        Me.Text = "Media Radio Player"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents AxWindowsMediaPlayer1 As AxWMPLib.AxWindowsMediaPlayer
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Slider1 As DevComponents.DotNetBar.Controls.Slider
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents BubbleBarTab1 As DevComponents.DotNetBar.BubbleBarTab
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetToOriginalSizeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheclForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeDefaultStationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MoveToTrayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip2 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MuteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnmuteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChangeStationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RockyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SkyFMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PopToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CountryToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JazzToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DanceToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClassicalToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AssortedToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RockRadio1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ROCKYFMToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AMPEDFMCLASSICROCKToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AANCLASSICROCKToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
