<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
    Inherits MetroSuite.MetroForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Dim MainColorScheme17 As MetroSuite.MetroTabControl.MainColorScheme = New MetroSuite.MetroTabControl.MainColorScheme()
        Dim MainColorScheme18 As MetroSuite.MetroButton.MainColorScheme = New MetroSuite.MetroButton.MainColorScheme()
        Dim MainColorScheme19 As MetroSuite.MetroButton.MainColorScheme = New MetroSuite.MetroButton.MainColorScheme()
        Dim MainColorScheme20 As MetroSuite.MetroProgressbar.MainColorScheme = New MetroSuite.MetroProgressbar.MainColorScheme()
        Dim MainColorScheme21 As MetroSuite.MetroButton.MainColorScheme = New MetroSuite.MetroButton.MainColorScheme()
        Dim MainColorScheme22 As MetroSuite.MetroPanelSelection.MainColorScheme = New MetroSuite.MetroPanelSelection.MainColorScheme()
        Dim MainColorScheme23 As MetroSuite.MetroPanelSelection.MainColorScheme = New MetroSuite.MetroPanelSelection.MainColorScheme()
        Dim MainColorScheme24 As MetroSuite.MetroPanelSelection.MainColorScheme = New MetroSuite.MetroPanelSelection.MainColorScheme()
        Dim MainColorScheme25 As MetroSuite.MetroPanelSelection.MainColorScheme = New MetroSuite.MetroPanelSelection.MainColorScheme()
        Me.MetroControlBox1 = New MetroSuite.MetroControlBox()
        Me.Title = New MetroSuite.MetroLabelHeader()
        Me.MainPB1 = New System.Windows.Forms.PictureBox()
        Me.MetroStatusStrip1 = New MetroSuite.MetroStatusStrip()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.InfoLink1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.InfoLink2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.Tabcontrol = New MetroSuite.MetroTabControl()
        Me.MainPage = New System.Windows.Forms.TabPage()
        Me.LaunchBTN = New MetroSuite.MetroButton()
        Me.Website = New System.Windows.Forms.TabPage()
        Me.Webseite = New System.Windows.Forms.WebBrowser()
        Me.Wiki = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Wikiseite = New System.Windows.Forms.WebBrowser()
        Me.Install = New System.Windows.Forms.TabPage()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.changeslbl = New System.Windows.Forms.RichTextBox()
        Me.changeloglbl = New MetroSuite.MetroLabelHeader()
        Me.InstallBtn = New MetroSuite.MetroButton()
        Me.NewVersionlbl = New MetroSuite.MetroLabel()
        Me.DownloadPgb = New MetroSuite.MetroProgressbar()
        Me.InstalledVersionlbl = New MetroSuite.MetroLabel()
        Me.ChoosePath = New MetroSuite.MetroButton()
        Me.SSLinstall = New MetroSuite.MetroLabelHeader()
        Me.Settingslbl = New MetroSuite.MetroLabelHeader()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.ArmAPath = New System.Windows.Forms.TextBox()
        Me.Pathlbl = New MetroSuite.MetroLabel()
        Me.Info = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SSL_credits_2 = New MetroSuite.MetroLinkLabel()
        Me.MVersion = New MetroSuite.MetroPanelSelection()
        Me.ModCredits = New MetroSuite.MetroPanelSelection()
        Me.SSL_credits_1 = New MetroSuite.MetroLinkLabel()
        Me.MetroLabelHeader2 = New MetroSuite.MetroLabelHeader()
        Me.MetroLabelHeader1 = New MetroSuite.MetroLabelHeader()
        Me.LVersion = New MetroSuite.MetroPanelSelection()
        Me.LCredits = New MetroSuite.MetroPanelSelection()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.DownloadWorker = New System.ComponentModel.BackgroundWorker()
        CType(Me.MainPB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MetroStatusStrip1.SuspendLayout()
        Me.Tabcontrol.SuspendLayout()
        Me.MainPage.SuspendLayout()
        Me.Website.SuspendLayout()
        Me.Wiki.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Install.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Info.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MetroControlBox1
        '
        Me.MetroControlBox1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MetroControlBox1.BoxMaximize = False
        Me.MetroControlBox1.FormHeight = 0
        Me.MetroControlBox1.FormWidth = 0
        Me.MetroControlBox1.Location = New System.Drawing.Point(895, 5)
        Me.MetroControlBox1.Name = "MetroControlBox1"
        Me.MetroControlBox1.Size = New System.Drawing.Size(110, 26)
        Me.MetroControlBox1.TabIndex = 0
        '
        'Title
        '
        Me.Title.AccessibleRole = System.Windows.Forms.AccessibleRole.TitleBar
        Me.Title.AutoSize = True
        Me.Title.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.Title.ForeColor = System.Drawing.Color.Black
        Me.Title.ForeColorHover = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Title.ForeColorNormal = System.Drawing.Color.Black
        Me.Title.Location = New System.Drawing.Point(377, 4)
        Me.Title.Name = "Title"
        Me.Title.Size = New System.Drawing.Size(204, 30)
        Me.Title.TabIndex = 1
        Me.Title.Text = "GalleZo"
        Me.Title.UseHoverMode = False
        '
        'MainPB1
        '
        Me.MainPB1.Image = CType(resources.GetObject("MainPB1.Image"), System.Drawing.Image)
        Me.MainPB1.Location = New System.Drawing.Point(1, 1)
        Me.MainPB1.Name = "MainPB1"
        Me.MainPB1.Size = New System.Drawing.Size(893, 449)
        Me.MainPB1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.MainPB1.TabIndex = 2
        Me.MainPB1.TabStop = False
        '
        'MetroStatusStrip1
        '
        Me.MetroStatusStrip1.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(122, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MetroStatusStrip1.ForeColor = System.Drawing.Color.White
        Me.MetroStatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel2, Me.InfoLink1, Me.ToolStripStatusLabel3, Me.InfoLink2})
        Me.MetroStatusStrip1.Location = New System.Drawing.Point(0, 487)
        Me.MetroStatusStrip1.Name = "MetroStatusStrip1"
        Me.MetroStatusStrip1.Size = New System.Drawing.Size(1023, 24)
        Me.MetroStatusStrip1.Status = MetroSuite.MetroStatusStrip.CurrentStatus.Information
        Me.MetroStatusStrip1.Stretch = False
        Me.MetroStatusStrip1.TabIndex = 4
        Me.MetroStatusStrip1.Text = "MetroStatusStrip1"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.AutoSize = False
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(240, 19)
        Me.ToolStripStatusLabel2.Text = "                                                                     "
        '
        'InfoLink1
        '
        Me.InfoLink1.AutoSize = False
        Me.InfoLink1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.InfoLink1.Name = "InfoLink1"
        Me.InfoLink1.Size = New System.Drawing.Size(130, 19)
        Me.InfoLink1.Text = "Mod Version 0.1 Alpha"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.AutoSize = False
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(205, 19)
        Me.ToolStripStatusLabel3.Text = "                                                                  "
        '
        'InfoLink2
        '
        Me.InfoLink2.AutoSize = False
        Me.InfoLink2.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.All
        Me.InfoLink2.Name = "InfoLink2"
        Me.InfoLink2.Size = New System.Drawing.Size(154, 19)
        Me.InfoLink2.Text = "Launcher Version 0.1 Alpha"
        '
        'Tabcontrol
        '
        Me.Tabcontrol.Alignment = System.Windows.Forms.TabAlignment.Left
        MainColorScheme17.BackColorTabPage = System.Drawing.Color.Black
        MainColorScheme17.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        MainColorScheme17.LineColor = System.Drawing.Color.White
        MainColorScheme17.NotSelectedTabColor1 = System.Drawing.Color.White
        MainColorScheme17.NotSelectedTabColor2 = System.Drawing.Color.White
        MainColorScheme17.NotSelectedTabColor3 = System.Drawing.Color.White
        MainColorScheme17.PolygonColor = System.Drawing.Color.White
        MainColorScheme17.SelectedTabColor1 = System.Drawing.Color.White
        MainColorScheme17.SelectedTabColor2 = System.Drawing.Color.White
        MainColorScheme17.SelectedTabColor3 = System.Drawing.Color.White
        Me.Tabcontrol.ColorScheme = MainColorScheme17
        Me.Tabcontrol.Controls.Add(Me.MainPage)
        Me.Tabcontrol.Controls.Add(Me.Website)
        Me.Tabcontrol.Controls.Add(Me.Wiki)
        Me.Tabcontrol.Controls.Add(Me.Install)
        Me.Tabcontrol.Controls.Add(Me.Info)
        Me.Tabcontrol.DoAnimation = True
        Me.Tabcontrol.DrawPolygon = False
        Me.Tabcontrol.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Tabcontrol.FontNotSelectedTabs = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Tabcontrol.FontSelectedTab = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Tabcontrol.ItemSize = New System.Drawing.Size(44, 120)
        Me.Tabcontrol.Location = New System.Drawing.Point(0, 28)
        Me.Tabcontrol.Multiline = True
        Me.Tabcontrol.Name = "Tabcontrol"
        Me.Tabcontrol.SelectedIndex = 0
        Me.Tabcontrol.SelectedTabBold = False
        Me.Tabcontrol.Size = New System.Drawing.Size(1023, 459)
        Me.Tabcontrol.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.Tabcontrol.Speed = 10
        Me.Tabcontrol.Style = MetroSuite.MetroTabControl.eStyle.Style3
        Me.Tabcontrol.TabIndex = 6
        '
        'MainPage
        '
        Me.MainPage.BackColor = System.Drawing.Color.Black
        Me.MainPage.Controls.Add(Me.LaunchBTN)
        Me.MainPage.Controls.Add(Me.MainPB1)
        Me.MainPage.Location = New System.Drawing.Point(124, 4)
        Me.MainPage.Name = "MainPage"
        Me.MainPage.Padding = New System.Windows.Forms.Padding(3)
        Me.MainPage.Size = New System.Drawing.Size(895, 451)
        Me.MainPage.TabIndex = 1
        Me.MainPage.Text = "GalleZo"
        '
        'LaunchBTN
        '
        Me.LaunchBTN.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LaunchBTN.BackColor = System.Drawing.Color.Turquoise
        MainColorScheme18.BackgroundColorHover = System.Drawing.Color.White
        MainColorScheme18.BackgroundColorNormal = System.Drawing.Color.White
        MainColorScheme18.BackgroundColorPressed = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer))
        MainColorScheme18.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        MainColorScheme18.BorderColorHover = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        MainColorScheme18.BorderColorPressed = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.LaunchBTN.ColorScheme = MainColorScheme18
        Me.LaunchBTN.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LaunchBTN.ForeColor = System.Drawing.Color.Black
        Me.LaunchBTN.Location = New System.Drawing.Point(789, 426)
        Me.LaunchBTN.Name = "LaunchBTN"
        Me.LaunchBTN.Size = New System.Drawing.Size(105, 24)
        Me.LaunchBTN.Style = MetroSuite.Design.Style.Style1
        Me.LaunchBTN.TabIndex = 5
        Me.LaunchBTN.Text = "Start Ixtatra Life"
        '
        'Website
        '
        Me.Website.BackColor = System.Drawing.Color.Black
        Me.Website.Controls.Add(Me.Webseite)
        Me.Website.Location = New System.Drawing.Point(124, 4)
        Me.Website.Name = "Website"
        Me.Website.Padding = New System.Windows.Forms.Padding(3)
        Me.Website.Size = New System.Drawing.Size(895, 451)
        Me.Website.TabIndex = 2
        Me.Website.Text = "Webseite"
        '
        'Webseite
        '
        Me.Webseite.Location = New System.Drawing.Point(1, 1)
        Me.Webseite.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Webseite.Name = "Webseite"
        Me.Webseite.Size = New System.Drawing.Size(893, 449)
        Me.Webseite.TabIndex = 0
        Me.Webseite.Url = New System.Uri("http://forum.example/forum/index.php?page=Board&boardID=29", System.UriKind.Absolute)
        '
        'Wiki
        '
        Me.Wiki.BackColor = System.Drawing.Color.Black
        Me.Wiki.Controls.Add(Me.Panel3)
        Me.Wiki.Location = New System.Drawing.Point(124, 4)
        Me.Wiki.Name = "Wiki"
        Me.Wiki.Size = New System.Drawing.Size(895, 451)
        Me.Wiki.TabIndex = 5
        Me.Wiki.Text = "Wiki"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Wikiseite)
        Me.Panel3.Location = New System.Drawing.Point(1, 1)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(893, 449)
        Me.Panel3.TabIndex = 3
        '
        'Wikiseite
        '
        Me.Wikiseite.Location = New System.Drawing.Point(1, 1)
        Me.Wikiseite.MinimumSize = New System.Drawing.Size(20, 20)
        Me.Wikiseite.Name = "Wikiseite"
        Me.Wikiseite.Size = New System.Drawing.Size(893, 449)
        Me.Wikiseite.TabIndex = 1
        Me.Wikiseite.Url = New System.Uri("http://wiki.example/index.php?title=Hauptseite", System.UriKind.Absolute)
        '
        'Install
        '
        Me.Install.BackColor = System.Drawing.Color.Black
        Me.Install.Controls.Add(Me.Panel4)
        Me.Install.Location = New System.Drawing.Point(124, 4)
        Me.Install.Name = "Install"
        Me.Install.Size = New System.Drawing.Size(895, 451)
        Me.Install.TabIndex = 6
        Me.Install.Text = "Installieren & Einstellungen"
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.White
        Me.Panel4.Controls.Add(Me.changeslbl)
        Me.Panel4.Controls.Add(Me.changeloglbl)
        Me.Panel4.Controls.Add(Me.InstallBtn)
        Me.Panel4.Controls.Add(Me.NewVersionlbl)
        Me.Panel4.Controls.Add(Me.DownloadPgb)
        Me.Panel4.Controls.Add(Me.InstalledVersionlbl)
        Me.Panel4.Controls.Add(Me.ChoosePath)
        Me.Panel4.Controls.Add(Me.SSLinstall)
        Me.Panel4.Controls.Add(Me.Settingslbl)
        Me.Panel4.Controls.Add(Me.Panel2)
        Me.Panel4.Controls.Add(Me.ArmAPath)
        Me.Panel4.Controls.Add(Me.Pathlbl)
        Me.Panel4.Location = New System.Drawing.Point(1, 1)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(893, 449)
        Me.Panel4.TabIndex = 3
        '
        'changeslbl
        '
        Me.changeslbl.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.changeslbl.Location = New System.Drawing.Point(20, 164)
        Me.changeslbl.Name = "changeslbl"
        Me.changeslbl.Size = New System.Drawing.Size(406, 204)
        Me.changeslbl.TabIndex = 13
        Me.changeslbl.Text = "Hier werden die Changes aufgelistet:" & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(10) & "- 3 statt 2 Ke" & _
            "kse" & Global.Microsoft.VisualBasic.ChrW(10) & "- .50CAL Sniper erlaubt" & Global.Microsoft.VisualBasic.ChrW(10) & "- Panzer erl" & _
            "aubt :D" & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'changeloglbl
        '
        Me.changeloglbl.AutoEllipsis = True
        Me.changeloglbl.AutoSize = True
        Me.changeloglbl.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.changeloglbl.ForeColor = System.Drawing.Color.Black
        Me.changeloglbl.ForeColorHover = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.changeloglbl.ForeColorNormal = System.Drawing.Color.Black
        Me.changeloglbl.Location = New System.Drawing.Point(15, 121)
        Me.changeloglbl.Name = "changeloglbl"
        Me.changeloglbl.Size = New System.Drawing.Size(128, 30)
        Me.changeloglbl.TabIndex = 11
        Me.changeloglbl.Text = "Changelogs:"
        Me.changeloglbl.UseHoverMode = False
        '
        'InstallBtn
        '
        MainColorScheme19.BackgroundColorHover = System.Drawing.Color.White
        MainColorScheme19.BackgroundColorNormal = System.Drawing.Color.White
        MainColorScheme19.BackgroundColorPressed = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer))
        MainColorScheme19.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        MainColorScheme19.BorderColorHover = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        MainColorScheme19.BorderColorPressed = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.InstallBtn.ColorScheme = MainColorScheme19
        Me.InstallBtn.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.InstallBtn.ForeColor = System.Drawing.Color.Black
        Me.InstallBtn.Location = New System.Drawing.Point(321, 374)
        Me.InstallBtn.Name = "InstallBtn"
        Me.InstallBtn.Size = New System.Drawing.Size(105, 27)
        Me.InstallBtn.Style = MetroSuite.Design.Style.Style1
        Me.InstallBtn.TabIndex = 10
        Me.InstallBtn.Text = "Installieren"
        '
        'NewVersionlbl
        '
        Me.NewVersionlbl.AutoSize = True
        Me.NewVersionlbl.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.NewVersionlbl.ForeColor = System.Drawing.Color.Black
        Me.NewVersionlbl.ForeColorHover = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.NewVersionlbl.ForeColorNormal = System.Drawing.Color.Black
        Me.NewVersionlbl.Location = New System.Drawing.Point(280, 72)
        Me.NewVersionlbl.Name = "NewVersionlbl"
        Me.NewVersionlbl.Size = New System.Drawing.Size(146, 15)
        Me.NewVersionlbl.TabIndex = 9
        Me.NewVersionlbl.Text = "Verfügbare Version: 0.0.0.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.NewVersionlbl.UseHoverMode = False
        '
        'DownloadPgb
        '
        MainColorScheme20.BackColorHover = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(165, Byte), Integer))
        MainColorScheme20.BackColorNormal = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(165, Byte), Integer))
        MainColorScheme20.BorderColor = System.Drawing.Color.FromArgb(CType(CType(41, Byte), Integer), CType(CType(115, Byte), Integer), CType(CType(165, Byte), Integer))
        MainColorScheme20.ValueColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.DownloadPgb.ColorScheme = MainColorScheme20
        Me.DownloadPgb.DrawBorders = False
        Me.DownloadPgb.Location = New System.Drawing.Point(20, 407)
        Me.DownloadPgb.Name = "DownloadPgb"
        Me.DownloadPgb.Size = New System.Drawing.Size(406, 28)
        Me.DownloadPgb.Style = MetroSuite.Design.Style.Style1
        Me.DownloadPgb.TabIndex = 8
        '
        'InstalledVersionlbl
        '
        Me.InstalledVersionlbl.AutoSize = True
        Me.InstalledVersionlbl.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.InstalledVersionlbl.ForeColor = System.Drawing.Color.Black
        Me.InstalledVersionlbl.ForeColorHover = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.InstalledVersionlbl.ForeColorNormal = System.Drawing.Color.Black
        Me.InstalledVersionlbl.Location = New System.Drawing.Point(17, 72)
        Me.InstalledVersionlbl.Name = "InstalledVersionlbl"
        Me.InstalledVersionlbl.Size = New System.Drawing.Size(142, 15)
        Me.InstalledVersionlbl.TabIndex = 6
        Me.InstalledVersionlbl.Text = "Installierte Version: 0.0.0.0"
        Me.InstalledVersionlbl.UseHoverMode = False
        '
        'ChoosePath
        '
        MainColorScheme21.BackgroundColorHover = System.Drawing.Color.White
        MainColorScheme21.BackgroundColorNormal = System.Drawing.Color.White
        MainColorScheme21.BackgroundColorPressed = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer))
        MainColorScheme21.BorderColor = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        MainColorScheme21.BorderColorHover = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        MainColorScheme21.BorderColorPressed = System.Drawing.Color.FromArgb(CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer), CType(CType(101, Byte), Integer))
        Me.ChoosePath.ColorScheme = MainColorScheme21
        Me.ChoosePath.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ChoosePath.ForeColor = System.Drawing.Color.Black
        Me.ChoosePath.Location = New System.Drawing.Point(833, 96)
        Me.ChoosePath.Name = "ChoosePath"
        Me.ChoosePath.Size = New System.Drawing.Size(33, 23)
        Me.ChoosePath.Style = MetroSuite.Design.Style.Style1
        Me.ChoosePath.TabIndex = 5
        Me.ChoosePath.Text = "..."
        '
        'SSLinstall
        '
        Me.SSLinstall.AutoSize = True
        Me.SSLinstall.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.SSLinstall.ForeColor = System.Drawing.Color.Black
        Me.SSLinstall.ForeColorHover = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.SSLinstall.ForeColorNormal = System.Drawing.Color.Black
        Me.SSLinstall.Location = New System.Drawing.Point(103, 29)
        Me.SSLinstall.Name = "SSLinstall"
        Me.SSLinstall.Size = New System.Drawing.Size(219, 30)
        Me.SSLinstall.TabIndex = 4
        Me.SSLinstall.Text = "Ixtatra Life Installieren"
        Me.SSLinstall.UseHoverMode = False
        '
        'Settingslbl
        '
        Me.Settingslbl.AutoSize = True
        Me.Settingslbl.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.Settingslbl.ForeColor = System.Drawing.Color.Black
        Me.Settingslbl.ForeColorHover = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Settingslbl.ForeColorNormal = System.Drawing.Color.Black
        Me.Settingslbl.Location = New System.Drawing.Point(606, 29)
        Me.Settingslbl.Name = "Settingslbl"
        Me.Settingslbl.Size = New System.Drawing.Size(137, 30)
        Me.Settingslbl.TabIndex = 3
        Me.Settingslbl.Text = "Einstellungen"
        Me.Settingslbl.UseHoverMode = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.DimGray
        Me.Panel2.Location = New System.Drawing.Point(446, 5)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1, 439)
        Me.Panel2.TabIndex = 2
        '
        'ArmAPath
        '
        Me.ArmAPath.Location = New System.Drawing.Point(476, 96)
        Me.ArmAPath.Name = "ArmAPath"
        Me.ArmAPath.Size = New System.Drawing.Size(340, 23)
        Me.ArmAPath.TabIndex = 1
        '
        'Pathlbl
        '
        Me.Pathlbl.AutoSize = True
        Me.Pathlbl.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.Pathlbl.ForeColor = System.Drawing.Color.Black
        Me.Pathlbl.ForeColorHover = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.Pathlbl.ForeColorNormal = System.Drawing.Color.Black
        Me.Pathlbl.Location = New System.Drawing.Point(473, 72)
        Me.Pathlbl.Name = "Pathlbl"
        Me.Pathlbl.Size = New System.Drawing.Size(65, 15)
        Me.Pathlbl.TabIndex = 0
        Me.Pathlbl.Text = "ArmA Pfad"
        Me.Pathlbl.UseHoverMode = False
        '
        'Info
        '
        Me.Info.BackColor = System.Drawing.Color.Black
        Me.Info.Controls.Add(Me.Panel1)
        Me.Info.Location = New System.Drawing.Point(124, 4)
        Me.Info.Name = "Info"
        Me.Info.Size = New System.Drawing.Size(895, 451)
        Me.Info.TabIndex = 3
        Me.Info.Text = "Info & Credits"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.SSL_credits_2)
        Me.Panel1.Controls.Add(Me.MVersion)
        Me.Panel1.Controls.Add(Me.ModCredits)
        Me.Panel1.Controls.Add(Me.SSL_credits_1)
        Me.Panel1.Controls.Add(Me.MetroLabelHeader2)
        Me.Panel1.Controls.Add(Me.MetroLabelHeader1)
        Me.Panel1.Controls.Add(Me.LVersion)
        Me.Panel1.Controls.Add(Me.LCredits)
        Me.Panel1.Location = New System.Drawing.Point(1, 1)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(893, 449)
        Me.Panel1.TabIndex = 2
        '
        'SSL_credits_2
        '
        Me.SSL_credits_2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.SSL_credits_2.AutoSize = True
        Me.SSL_credits_2.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SSL_credits_2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.SSL_credits_2.Location = New System.Drawing.Point(61, 326)
        Me.SSL_credits_2.Name = "SSL_credits_2"
        Me.SSL_credits_2.Size = New System.Drawing.Size(139, 15)
        Me.SSL_credits_2.TabIndex = 8
        Me.SSL_credits_2.TabStop = True
        Me.SSL_credits_2.Text = "Exception.NET by leolabs"
        Me.SSL_credits_2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MVersion
        '
        MainColorScheme22.BackgroundColorChecked = System.Drawing.Color.White
        MainColorScheme22.BackgroundColorHover = System.Drawing.Color.White
        MainColorScheme22.BackgroundColorNormal = System.Drawing.Color.White
        MainColorScheme22.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        MainColorScheme22.BorderColorN = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.MVersion.ColorScheme = MainColorScheme22
        Me.MVersion.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MVersion.ForeColor = System.Drawing.Color.Black
        Me.MVersion.HeadlineFont = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.MVersion.Location = New System.Drawing.Point(565, 85)
        Me.MVersion.Name = "MVersion"
        Me.MVersion.Size = New System.Drawing.Size(269, 111)
        Me.MVersion.Style = MetroSuite.Design.Style.Style4
        Me.MVersion.SubTextFont = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.MVersion.TabIndex = 6
        Me.MVersion.TextHeadline = "Version"
        Me.MVersion.TextSubline = "Mod Version 0.1 Alpha"
        '
        'ModCredits
        '
        MainColorScheme23.BackgroundColorChecked = System.Drawing.Color.White
        MainColorScheme23.BackgroundColorHover = System.Drawing.Color.White
        MainColorScheme23.BackgroundColorNormal = System.Drawing.Color.White
        MainColorScheme23.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        MainColorScheme23.BorderColorN = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.ModCredits.ColorScheme = MainColorScheme23
        Me.ModCredits.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ModCredits.ForeColor = System.Drawing.Color.Black
        Me.ModCredits.HeadlineFont = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.ModCredits.Location = New System.Drawing.Point(565, 254)
        Me.ModCredits.Name = "ModCredits"
        Me.ModCredits.Size = New System.Drawing.Size(269, 130)
        Me.ModCredits.Style = MetroSuite.Design.Style.Style4
        Me.ModCredits.SubTextFont = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ModCredits.TabIndex = 7
        Me.ModCredits.TextHeadline = "Credits"
        Me.ModCredits.TextSubline = "Programmiert von Max Muster (mmuster)"
        '
        'SSL_credits_1
        '
        Me.SSL_credits_1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.SSL_credits_1.AutoSize = True
        Me.SSL_credits_1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.SSL_credits_1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.SSL_credits_1.Location = New System.Drawing.Point(61, 308)
        Me.SSL_credits_1.Name = "SSL_credits_1"
        Me.SSL_credits_1.Size = New System.Drawing.Size(119, 15)
        Me.SSL_credits_1.TabIndex = 2
        Me.SSL_credits_1.TabStop = True
        Me.SSL_credits_1.Text = "MetroSuite by Gather"
        Me.SSL_credits_1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MetroLabelHeader2
        '
        Me.MetroLabelHeader2.AutoSize = True
        Me.MetroLabelHeader2.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.MetroLabelHeader2.ForeColor = System.Drawing.Color.Black
        Me.MetroLabelHeader2.ForeColorHover = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.MetroLabelHeader2.ForeColorNormal = System.Drawing.Color.Black
        Me.MetroLabelHeader2.Location = New System.Drawing.Point(620, 12)
        Me.MetroLabelHeader2.Name = "MetroLabelHeader2"
        Me.MetroLabelHeader2.Size = New System.Drawing.Size(161, 30)
        Me.MetroLabelHeader2.TabIndex = 1
        Me.MetroLabelHeader2.Text = "Ixtatra Life Mod"
        Me.MetroLabelHeader2.UseHoverMode = False
        '
        'MetroLabelHeader1
        '
        Me.MetroLabelHeader1.AutoSize = True
        Me.MetroLabelHeader1.Font = New System.Drawing.Font("Segoe UI Light", 16.0!)
        Me.MetroLabelHeader1.ForeColor = System.Drawing.Color.Black
        Me.MetroLabelHeader1.ForeColorHover = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        Me.MetroLabelHeader1.ForeColorNormal = System.Drawing.Color.Black
        Me.MetroLabelHeader1.Location = New System.Drawing.Point(68, 12)
        Me.MetroLabelHeader1.Name = "MetroLabelHeader1"
        Me.MetroLabelHeader1.Size = New System.Drawing.Size(204, 30)
        Me.MetroLabelHeader1.TabIndex = 0
        Me.MetroLabelHeader1.Text = "GalleZo"
        Me.MetroLabelHeader1.UseHoverMode = False
        '
        'LVersion
        '
        MainColorScheme24.BackgroundColorChecked = System.Drawing.Color.White
        MainColorScheme24.BackgroundColorHover = System.Drawing.Color.White
        MainColorScheme24.BackgroundColorNormal = System.Drawing.Color.White
        MainColorScheme24.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        MainColorScheme24.BorderColorN = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.LVersion.ColorScheme = MainColorScheme24
        Me.LVersion.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LVersion.ForeColor = System.Drawing.Color.Black
        Me.LVersion.HeadlineFont = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.LVersion.Location = New System.Drawing.Point(51, 85)
        Me.LVersion.Name = "LVersion"
        Me.LVersion.Size = New System.Drawing.Size(269, 111)
        Me.LVersion.Style = MetroSuite.Design.Style.Style4
        Me.LVersion.SubTextFont = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LVersion.TabIndex = 3
        Me.LVersion.TextHeadline = "Version"
        Me.LVersion.TextSubline = "Launcher Version 0.1 Alpha"
        '
        'LCredits
        '
        MainColorScheme25.BackgroundColorChecked = System.Drawing.Color.White
        MainColorScheme25.BackgroundColorHover = System.Drawing.Color.White
        MainColorScheme25.BackgroundColorNormal = System.Drawing.Color.White
        MainColorScheme25.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(240, Byte), Integer))
        MainColorScheme25.BorderColorN = System.Drawing.Color.FromArgb(CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(98, Byte), Integer))
        Me.LCredits.ColorScheme = MainColorScheme25
        Me.LCredits.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LCredits.ForeColor = System.Drawing.Color.Black
        Me.LCredits.HeadlineFont = New System.Drawing.Font("Segoe UI Light", 14.0!)
        Me.LCredits.Location = New System.Drawing.Point(51, 254)
        Me.LCredits.Name = "LCredits"
        Me.LCredits.Size = New System.Drawing.Size(269, 130)
        Me.LCredits.Style = MetroSuite.Design.Style.Style4
        Me.LCredits.SubTextFont = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.LCredits.TabIndex = 4
        Me.LCredits.TextHeadline = "Credits"
        Me.LCredits.TextSubline = "Max M. (alias mmuster)"
        '
        'FolderBrowserDialog1
        '
        Me.FolderBrowserDialog1.RootFolder = System.Environment.SpecialFolder.MyComputer
        Me.FolderBrowserDialog1.ShowNewFolderButton = False
        '
        'DownloadWorker
        '
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1023, 511)
        Me.Controls.Add(Me.Tabcontrol)
        Me.Controls.Add(Me.MetroStatusStrip1)
        Me.Controls.Add(Me.Title)
        Me.Controls.Add(Me.MetroControlBox1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1023, 511)
        Me.MinimumSize = New System.Drawing.Size(1023, 511)
        Me.Name = "Main"
        Me.Text = "SLL"
        CType(Me.MainPB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MetroStatusStrip1.ResumeLayout(False)
        Me.MetroStatusStrip1.PerformLayout()
        Me.Tabcontrol.ResumeLayout(False)
        Me.MainPage.ResumeLayout(False)
        Me.Website.ResumeLayout(False)
        Me.Wiki.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Install.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Info.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MetroControlBox1 As MetroSuite.MetroControlBox
    Friend WithEvents Title As MetroSuite.MetroLabelHeader
    Friend WithEvents MainPB1 As System.Windows.Forms.PictureBox
    Friend WithEvents MetroStatusStrip1 As MetroSuite.MetroStatusStrip
    Friend WithEvents InfoLink1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Tabcontrol As MetroSuite.MetroTabControl
    Friend WithEvents MainPage As System.Windows.Forms.TabPage
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents InfoLink2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents Website As System.Windows.Forms.TabPage
    Friend WithEvents Info As System.Windows.Forms.TabPage
    Friend WithEvents Wiki As System.Windows.Forms.TabPage
    Friend WithEvents Install As System.Windows.Forms.TabPage
    Friend WithEvents Webseite As System.Windows.Forms.WebBrowser
    Friend WithEvents LaunchBTN As MetroSuite.MetroButton
    Friend WithEvents SSL_credits_1 As MetroSuite.MetroLinkLabel
    Friend WithEvents MetroLabelHeader2 As MetroSuite.MetroLabelHeader
    Friend WithEvents MetroLabelHeader1 As MetroSuite.MetroLabelHeader
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Wikiseite As System.Windows.Forms.WebBrowser
    Friend WithEvents LCredits As MetroSuite.MetroPanelSelection
    Friend WithEvents LVersion As MetroSuite.MetroPanelSelection
    Friend WithEvents MVersion As MetroSuite.MetroPanelSelection
    Friend WithEvents ModCredits As MetroSuite.MetroPanelSelection
    Friend WithEvents ChoosePath As MetroSuite.MetroButton
    Friend WithEvents SSLinstall As MetroSuite.MetroLabelHeader
    Friend WithEvents Settingslbl As MetroSuite.MetroLabelHeader
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents ArmAPath As System.Windows.Forms.TextBox
    Friend WithEvents Pathlbl As MetroSuite.MetroLabel
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents DownloadWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents InstalledVersionlbl As MetroSuite.MetroLabel
    Friend WithEvents changeslbl As System.Windows.Forms.RichTextBox
    Friend WithEvents changeloglbl As MetroSuite.MetroLabelHeader
    Friend WithEvents InstallBtn As MetroSuite.MetroButton
    Friend WithEvents NewVersionlbl As MetroSuite.MetroLabel
    Friend WithEvents DownloadPgb As MetroSuite.MetroProgressbar
    Friend WithEvents SSL_credits_2 As MetroSuite.MetroLinkLabel

End Class
