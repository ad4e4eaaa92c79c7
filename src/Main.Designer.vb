<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Main))
        Dim OrangeDialogSet2 As RalvoTra.Renriren.OrangeDialogSet = New RalvoTra.Renriren.OrangeDialogSet
        Dim OrangeDialogSet1 As RalvoTra.Renriren.OrangeDialogSet = New RalvoTra.Renriren.OrangeDialogSet
        Dim BlueSet7 As RalvoTra.Renriren.BlueSet = New RalvoTra.Renriren.BlueSet
        Dim BlueSet6 As RalvoTra.Renriren.BlueSet = New RalvoTra.Renriren.BlueSet
        Dim BlueSet1 As RalvoTra.Renriren.BlueSet = New RalvoTra.Renriren.BlueSet
        Dim BlueSet2 As RalvoTra.Renriren.BlueSet = New RalvoTra.Renriren.BlueSet
        Dim BlueSet3 As RalvoTra.Renriren.BlueSet = New RalvoTra.Renriren.BlueSet
        Dim BlueSet4 As RalvoTra.Renriren.BlueSet = New RalvoTra.Renriren.BlueSet
        Dim BlueSet5 As RalvoTra.Renriren.BlueSet = New RalvoTra.Renriren.BlueSet
        Dim BlueSet8 As RalvoTra.Renriren.BlueSet = New RalvoTra.Renriren.BlueSet
        Me.tlpFeedback = New System.Windows.Forms.TableLayoutPanel
        Me.theMessage = New System.Windows.Forms.TextBox
        Me.grpInfo = New System.Windows.Forms.GroupBox
        Me.tlpDetails = New System.Windows.Forms.TableLayoutPanel
        Me.lblType = New System.Windows.Forms.Label
        Me.lblSer = New System.Windows.Forms.Label
        Me.lblVer = New System.Windows.Forms.Label
        Me.lblUser = New System.Windows.Forms.Label
        Me.valType = New System.Windows.Forms.Label
        Me.valSer = New System.Windows.Forms.Label
        Me.valVer = New System.Windows.Forms.Label
        Me.valUser = New System.Windows.Forms.Label
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.MenuPanel = New System.Windows.Forms.Panel
        Me.OpeningScreen = New System.Windows.Forms.Panel
        Me.tlpOpening = New System.Windows.Forms.TableLayoutPanel
        Me.WelcomeMessage = New System.Windows.Forms.Label
        Me.DetectedCountPrompt = New System.Windows.Forms.Label
        Me.SelectLanguagePrompt = New System.Windows.Forms.Label
        Me.NotePrompt = New System.Windows.Forms.Label
        Me.PerformScan = New System.Windows.Forms.CheckBox
        Me.StopOnFirst = New System.Windows.Forms.CheckBox
        Me.ConfiguredPanel = New System.Windows.Forms.Panel
        Me.tlpDetected = New System.Windows.Forms.TableLayoutPanel
        Me.DetectedInstrumentsPrompt = New System.Windows.Forms.Label
        Me.ConfiguredPorts = New System.Windows.Forms.ListView
        Me.ConfigHeaderID = New System.Windows.Forms.ColumnHeader
        Me.ConfigHeaderType = New System.Windows.Forms.ColumnHeader
        Me.SelectAnInstrumentPrompt = New System.Windows.Forms.Label
        Me.bgwSelect = New System.ComponentModel.BackgroundWorker
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.RenrirenLogo = New System.Windows.Forms.PictureBox
        Me.pnlToolstrip = New System.Windows.Forms.Panel
        Me.ProgressBar1 = New RalvoTra.Renriren.ProgressBar
        Me.StopScanButton = New RalvoTra.Renriren.Button
        Me.LanguageList = New RalvoTra.Renriren.ComboBox
        Me.DetectInstrumentsButton = New RalvoTra.Renriren.Button
        Me.mnuRamp = New RalvoTra.Renriren.Button
        Me.menuLive = New RalvoTra.Renriren.Button
        Me.menuFaults = New RalvoTra.Renriren.Button
        Me.MenuCalibrate = New RalvoTra.Renriren.Button
        Me.MenuConfigure = New RalvoTra.Renriren.Button
        Me.MenuQuickInfo = New RalvoTra.Renriren.Button
        Me.HomeToolStripMenuItem1 = New RalvoTra.Renriren.Button
        Me.ForApplicationSettingsToolStripMenuItem = New RalvoTra.Renriren.Button
        Me.tlpFeedback.SuspendLayout()
        Me.grpInfo.SuspendLayout()
        Me.tlpDetails.SuspendLayout()
        Me.MenuPanel.SuspendLayout()
        Me.OpeningScreen.SuspendLayout()
        Me.tlpOpening.SuspendLayout()
        Me.ConfiguredPanel.SuspendLayout()
        Me.tlpDetected.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.RenrirenLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlToolstrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'tlpFeedback
        '
        Me.tlpFeedback.AutoSize = True
        Me.tlpFeedback.BackColor = System.Drawing.SystemColors.Control
        Me.tlpFeedback.ColumnCount = 2
        Me.tlpFeedback.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 208.0!))
        Me.tlpFeedback.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpFeedback.Controls.Add(Me.theMessage, 1, 0)
        Me.tlpFeedback.Controls.Add(Me.grpInfo, 0, 0)
        Me.tlpFeedback.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tlpFeedback.Location = New System.Drawing.Point(0, 505)
        Me.tlpFeedback.Name = "tlpFeedback"
        Me.tlpFeedback.RowCount = 1
        Me.tlpFeedback.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpFeedback.Size = New System.Drawing.Size(784, 87)
        Me.tlpFeedback.TabIndex = 37
        '
        'theMessage
        '
        Me.theMessage.BackColor = System.Drawing.Color.White
        Me.theMessage.Dock = System.Windows.Forms.DockStyle.Fill
        Me.theMessage.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.theMessage.ForeColor = System.Drawing.Color.Blue
        Me.theMessage.Location = New System.Drawing.Point(209, 1)
        Me.theMessage.Margin = New System.Windows.Forms.Padding(1)
        Me.theMessage.Multiline = True
        Me.theMessage.Name = "theMessage"
        Me.theMessage.ReadOnly = True
        Me.theMessage.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.theMessage.Size = New System.Drawing.Size(574, 85)
        Me.theMessage.TabIndex = 4
        '
        'grpInfo
        '
        ' Not AutoSize: Mono's GroupBox then grows by its padding on every layout, and the bar with it.
        Me.grpInfo.AutoSize = False
        Me.grpInfo.Controls.Add(Me.tlpDetails)
        Me.grpInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpInfo.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.grpInfo.Location = New System.Drawing.Point(3, 3)
        Me.grpInfo.Name = "grpInfo"
        Me.grpInfo.Size = New System.Drawing.Size(202, 81)
        Me.grpInfo.TabIndex = 5
        Me.grpInfo.TabStop = False
        Me.grpInfo.Text = "PROMPT"
        '
        'tlpDetails
        '
        Me.tlpDetails.AutoSize = True
        Me.tlpDetails.ColumnCount = 2
        Me.tlpDetails.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.tlpDetails.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDetails.Controls.Add(Me.lblType, 0, 0)
        Me.tlpDetails.Controls.Add(Me.lblSer, 0, 1)
        Me.tlpDetails.Controls.Add(Me.lblVer, 0, 2)
        Me.tlpDetails.Controls.Add(Me.lblUser, 0, 3)
        Me.tlpDetails.Controls.Add(Me.valType, 1, 0)
        Me.tlpDetails.Controls.Add(Me.valSer, 1, 1)
        Me.tlpDetails.Controls.Add(Me.valVer, 1, 2)
        Me.tlpDetails.Controls.Add(Me.valUser, 1, 3)
        Me.tlpDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpDetails.Location = New System.Drawing.Point(3, 18)
        Me.tlpDetails.Name = "tlpDetails"
        Me.tlpDetails.RowCount = 5
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpDetails.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.tlpDetails.Size = New System.Drawing.Size(196, 60)
        Me.tlpDetails.TabIndex = 0
        '
        'lblType
        '
        Me.lblType.AutoSize = True
        Me.lblType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblType.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.lblType.Location = New System.Drawing.Point(3, 0)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(50, 13)
        Me.lblType.TabIndex = 0
        Me.lblType.Text = "PROMPT"
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblSer
        '
        Me.lblSer.AutoSize = True
        Me.lblSer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblSer.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.lblSer.Location = New System.Drawing.Point(3, 13)
        Me.lblSer.Name = "lblSer"
        Me.lblSer.Size = New System.Drawing.Size(50, 13)
        Me.lblSer.TabIndex = 1
        Me.lblSer.Text = "PROMPT"
        Me.lblSer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVer
        '
        Me.lblVer.AutoSize = True
        Me.lblVer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblVer.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.lblVer.Location = New System.Drawing.Point(3, 26)
        Me.lblVer.Name = "lblVer"
        Me.lblVer.Size = New System.Drawing.Size(50, 13)
        Me.lblVer.TabIndex = 2
        Me.lblVer.Text = "PROMPT"
        Me.lblVer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblUser
        '
        Me.lblUser.AutoSize = True
        Me.lblUser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.lblUser.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.lblUser.Location = New System.Drawing.Point(3, 39)
        Me.lblUser.Name = "lblUser"
        Me.lblUser.Size = New System.Drawing.Size(50, 13)
        Me.lblUser.TabIndex = 3
        Me.lblUser.Text = "PROMPT"
        Me.lblUser.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'valType
        '
        Me.valType.AutoSize = True
        Me.valType.Dock = System.Windows.Forms.DockStyle.Fill
        Me.valType.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.valType.Location = New System.Drawing.Point(59, 0)
        Me.valType.Name = "valType"
        Me.valType.Size = New System.Drawing.Size(134, 13)
        Me.valType.TabIndex = 4
        Me.valType.Text = "-"
        Me.valType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'valSer
        '
        Me.valSer.AutoSize = True
        Me.valSer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.valSer.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.valSer.Location = New System.Drawing.Point(59, 13)
        Me.valSer.Name = "valSer"
        Me.valSer.Size = New System.Drawing.Size(134, 13)
        Me.valSer.TabIndex = 5
        Me.valSer.Text = "-"
        Me.valSer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'valVer
        '
        Me.valVer.AutoSize = True
        Me.valVer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.valVer.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.valVer.Location = New System.Drawing.Point(59, 26)
        Me.valVer.Name = "valVer"
        Me.valVer.Size = New System.Drawing.Size(134, 13)
        Me.valVer.TabIndex = 6
        Me.valVer.Text = "-"
        Me.valVer.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'valUser
        '
        Me.valUser.AutoSize = True
        Me.valUser.Dock = System.Windows.Forms.DockStyle.Fill
        Me.valUser.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.valUser.Location = New System.Drawing.Point(59, 39)
        Me.valUser.Name = "valUser"
        Me.valUser.Size = New System.Drawing.Size(134, 13)
        Me.valUser.TabIndex = 7
        Me.valUser.Text = "-"
        Me.valUser.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Gasman CO2.jpg")
        Me.ImageList1.Images.SetKeyName(1, "Image 05b.jpg")
        Me.ImageList1.Images.SetKeyName(2, "PICT04832.JPG")
        Me.ImageList1.Images.SetKeyName(3, "Gas-Pro.jpg")
        Me.ImageList1.Images.SetKeyName(4, "Detective + Perspective view 1.jpg")
        Me.ImageList1.Images.SetKeyName(5, "irmax_large.png")
        '
        'MenuPanel
        '
        Me.MenuPanel.BackColor = System.Drawing.Color.Transparent
        Me.MenuPanel.Controls.Add(Me.mnuRamp)
        Me.MenuPanel.Controls.Add(Me.menuLive)
        Me.MenuPanel.Controls.Add(Me.menuFaults)
        Me.MenuPanel.Controls.Add(Me.MenuCalibrate)
        Me.MenuPanel.Controls.Add(Me.MenuConfigure)
        Me.MenuPanel.Controls.Add(Me.MenuQuickInfo)
        Me.MenuPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.MenuPanel.ForeColor = System.Drawing.Color.White
        Me.MenuPanel.Location = New System.Drawing.Point(0, 92)
        Me.MenuPanel.Margin = New System.Windows.Forms.Padding(2)
        Me.MenuPanel.Name = "MenuPanel"
        Me.MenuPanel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.MenuPanel.Size = New System.Drawing.Size(784, 24)
        Me.MenuPanel.TabIndex = 29
        Me.MenuPanel.Visible = False
        '
        'OpeningScreen
        '
        Me.OpeningScreen.Controls.Add(Me.tlpOpening)
        Me.OpeningScreen.ForeColor = System.Drawing.SystemColors.Desktop
        Me.OpeningScreen.Location = New System.Drawing.Point(-20000, 116)
        Me.OpeningScreen.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.OpeningScreen.Name = "OpeningScreen"
        Me.OpeningScreen.Size = New System.Drawing.Size(784, 476)
        Me.OpeningScreen.TabIndex = 30
        '
        'tlpOpening
        '
        Me.tlpOpening.ColumnCount = 4
        Me.tlpOpening.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpOpening.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 311.0!))
        Me.tlpOpening.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 156.0!))
        Me.tlpOpening.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpOpening.Controls.Add(Me.WelcomeMessage, 1, 1)
        Me.tlpOpening.Controls.Add(Me.ProgressBar1, 1, 9)
        Me.tlpOpening.Controls.Add(Me.StopScanButton, 2, 8)
        Me.tlpOpening.Controls.Add(Me.DetectedCountPrompt, 1, 8)
        Me.tlpOpening.Controls.Add(Me.LanguageList, 1, 7)
        Me.tlpOpening.Controls.Add(Me.SelectLanguagePrompt, 1, 6)
        Me.tlpOpening.Controls.Add(Me.DetectInstrumentsButton, 1, 5)
        Me.tlpOpening.Controls.Add(Me.NotePrompt, 1, 4)
        Me.tlpOpening.Controls.Add(Me.PerformScan, 1, 3)
        Me.tlpOpening.Controls.Add(Me.StopOnFirst, 1, 2)
        Me.tlpOpening.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpOpening.Location = New System.Drawing.Point(0, 0)
        Me.tlpOpening.Margin = New System.Windows.Forms.Padding(2)
        Me.tlpOpening.Name = "tlpOpening"
        Me.tlpOpening.RowCount = 10
        Me.tlpOpening.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpOpening.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOpening.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpOpening.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpOpening.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpOpening.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOpening.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpOpening.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpOpening.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.tlpOpening.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.tlpOpening.Size = New System.Drawing.Size(784, 476)
        Me.tlpOpening.TabIndex = 39
        '
        'WelcomeMessage
        '
        Me.WelcomeMessage.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpOpening.SetColumnSpan(Me.WelcomeMessage, 2)
        Me.WelcomeMessage.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.WelcomeMessage.ForeColor = System.Drawing.Color.Red
        Me.WelcomeMessage.Location = New System.Drawing.Point(163, 37)
        Me.WelcomeMessage.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.WelcomeMessage.Name = "WelcomeMessage"
        Me.WelcomeMessage.Size = New System.Drawing.Size(457, 25)
        Me.WelcomeMessage.TabIndex = 23
        Me.WelcomeMessage.Text = "PROMPT"
        Me.WelcomeMessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DetectedCountPrompt
        '
        Me.DetectedCountPrompt.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DetectedCountPrompt.Location = New System.Drawing.Point(158, 313)
        Me.DetectedCountPrompt.Margin = New System.Windows.Forms.Padding(0)
        Me.DetectedCountPrompt.Name = "DetectedCountPrompt"
        Me.DetectedCountPrompt.Size = New System.Drawing.Size(311, 25)
        Me.DetectedCountPrompt.TabIndex = 39
        Me.DetectedCountPrompt.Text = "PROMPT"
        Me.DetectedCountPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.DetectedCountPrompt.Visible = False
        '
        'SelectLanguagePrompt
        '
        Me.SelectLanguagePrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tlpOpening.SetColumnSpan(Me.SelectLanguagePrompt, 2)
        Me.SelectLanguagePrompt.Location = New System.Drawing.Point(197, 232)
        Me.SelectLanguagePrompt.Margin = New System.Windows.Forms.Padding(39, 0, 39, 0)
        Me.SelectLanguagePrompt.Name = "SelectLanguagePrompt"
        Me.SelectLanguagePrompt.Size = New System.Drawing.Size(389, 25)
        Me.SelectLanguagePrompt.TabIndex = 34
        Me.SelectLanguagePrompt.Text = "PROMPT"
        Me.SelectLanguagePrompt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'NotePrompt
        '
        Me.tlpOpening.SetColumnSpan(Me.NotePrompt, 2)
        Me.NotePrompt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NotePrompt.ForeColor = System.Drawing.Color.Red
        Me.NotePrompt.Location = New System.Drawing.Point(197, 143)
        Me.NotePrompt.Margin = New System.Windows.Forms.Padding(39, 0, 39, 0)
        Me.NotePrompt.Name = "NotePrompt"
        Me.NotePrompt.Size = New System.Drawing.Size(389, 39)
        Me.NotePrompt.TabIndex = 38
        Me.NotePrompt.Text = "PROMPT"
        Me.NotePrompt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PerformScan
        '
        Me.tlpOpening.SetColumnSpan(Me.PerformScan, 2)
        Me.PerformScan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PerformScan.Location = New System.Drawing.Point(197, 111)
        Me.PerformScan.Margin = New System.Windows.Forms.Padding(39, 2, 39, 2)
        Me.PerformScan.Name = "PerformScan"
        Me.PerformScan.Size = New System.Drawing.Size(389, 30)
        Me.PerformScan.TabIndex = 37
        Me.PerformScan.Text = "PROMPT"
        Me.PerformScan.UseVisualStyleBackColor = True
        '
        'StopOnFirst
        '
        Me.tlpOpening.SetColumnSpan(Me.StopOnFirst, 2)
        Me.StopOnFirst.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StopOnFirst.Location = New System.Drawing.Point(197, 77)
        Me.StopOnFirst.Margin = New System.Windows.Forms.Padding(39, 2, 39, 2)
        Me.StopOnFirst.Name = "StopOnFirst"
        Me.StopOnFirst.Size = New System.Drawing.Size(389, 30)
        Me.StopOnFirst.TabIndex = 41
        Me.StopOnFirst.Text = "PROMPT"
        Me.StopOnFirst.UseVisualStyleBackColor = True
        '
        'ConfiguredPanel
        '
        Me.ConfiguredPanel.Controls.Add(Me.tlpDetected)
        Me.ConfiguredPanel.Location = New System.Drawing.Point(-15556, 166)
        Me.ConfiguredPanel.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.ConfiguredPanel.Name = "ConfiguredPanel"
        Me.ConfiguredPanel.Size = New System.Drawing.Size(806, 261)
        Me.ConfiguredPanel.TabIndex = 31
        '
        'tlpDetected
        '
        Me.tlpDetected.ColumnCount = 3
        Me.tlpDetected.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpDetected.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 583.0!))
        Me.tlpDetected.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.tlpDetected.Controls.Add(Me.DetectedInstrumentsPrompt, 1, 0)
        Me.tlpDetected.Controls.Add(Me.ConfiguredPorts, 1, 2)
        Me.tlpDetected.Controls.Add(Me.SelectAnInstrumentPrompt, 1, 1)
        Me.tlpDetected.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tlpDetected.Location = New System.Drawing.Point(0, 0)
        Me.tlpDetected.Margin = New System.Windows.Forms.Padding(2)
        Me.tlpDetected.Name = "tlpDetected"
        Me.tlpDetected.RowCount = 3
        Me.tlpDetected.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 75.0!))
        Me.tlpDetected.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 25.0!))
        Me.tlpDetected.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 17.0!))
        Me.tlpDetected.Size = New System.Drawing.Size(806, 261)
        Me.tlpDetected.TabIndex = 2
        '
        'DetectedInstrumentsPrompt
        '
        Me.DetectedInstrumentsPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DetectedInstrumentsPrompt.Font = New System.Drawing.Font("Segoe UI", 14.0!, System.Drawing.FontStyle.Bold)
        Me.DetectedInstrumentsPrompt.Location = New System.Drawing.Point(113, 18)
        Me.DetectedInstrumentsPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.DetectedInstrumentsPrompt.Name = "DetectedInstrumentsPrompt"
        Me.DetectedInstrumentsPrompt.Size = New System.Drawing.Size(579, 39)
        Me.DetectedInstrumentsPrompt.TabIndex = 29
        Me.DetectedInstrumentsPrompt.Text = "PROMPT"
        Me.DetectedInstrumentsPrompt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ConfiguredPorts
        '
        Me.ConfiguredPorts.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ConfigHeaderID, Me.ConfigHeaderType})
        Me.ConfiguredPorts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ConfiguredPorts.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.ConfiguredPorts.ForeColor = System.Drawing.SystemColors.ControlText
        Me.ConfiguredPorts.FullRowSelect = True
        Me.ConfiguredPorts.LabelWrap = False
        Me.ConfiguredPorts.LargeImageList = Me.ImageList1
        Me.ConfiguredPorts.Location = New System.Drawing.Point(113, 103)
        Me.ConfiguredPorts.Margin = New System.Windows.Forms.Padding(2, 3, 2, 25)
        Me.ConfiguredPorts.MultiSelect = False
        Me.ConfiguredPorts.Name = "ConfiguredPorts"
        Me.ConfiguredPorts.Size = New System.Drawing.Size(579, 133)
        Me.ConfiguredPorts.SmallImageList = Me.ImageList1
        Me.ConfiguredPorts.TabIndex = 1
        Me.ConfiguredPorts.UseCompatibleStateImageBehavior = False
        Me.ConfiguredPorts.View = System.Windows.Forms.View.Details
        '
        'ConfigHeaderID
        '
        Me.ConfigHeaderID.Text = "PROMPT"
        Me.ConfigHeaderID.Width = 200
        '
        'ConfigHeaderType
        '
        Me.ConfigHeaderType.Text = "PROMPT"
        Me.ConfigHeaderType.Width = 200
        '
        'SelectAnInstrumentPrompt
        '
        Me.SelectAnInstrumentPrompt.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SelectAnInstrumentPrompt.AutoSize = True
        Me.SelectAnInstrumentPrompt.Location = New System.Drawing.Point(113, 78)
        Me.SelectAnInstrumentPrompt.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.SelectAnInstrumentPrompt.Name = "SelectAnInstrumentPrompt"
        Me.SelectAnInstrumentPrompt.Size = New System.Drawing.Size(579, 19)
        Me.SelectAnInstrumentPrompt.TabIndex = 30
        Me.SelectAnInstrumentPrompt.Text = "PROMPT"
        '
        'bgwSelect
        '
        Me.bgwSelect.WorkerReportsProgress = True
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.FullBanner1
        Me.Panel1.Controls.Add(Me.RenrirenLogo)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(784, 68)
        Me.Panel1.TabIndex = 33
        '
        'RenrirenLogo
        '
        Me.RenrirenLogo.BackColor = System.Drawing.Color.Transparent
        Me.RenrirenLogo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.RenrirenLogo.Dock = System.Windows.Forms.DockStyle.Right
        Me.RenrirenLogo.Image = CType(resources.GetObject("RenrirenLogo.Image"), System.Drawing.Image)
        Me.RenrirenLogo.InitialImage = Nothing
        Me.RenrirenLogo.Location = New System.Drawing.Point(484, 0)
        Me.RenrirenLogo.Margin = New System.Windows.Forms.Padding(5, 3, 5, 3)
        Me.RenrirenLogo.Name = "RenrirenLogo"
        Me.RenrirenLogo.Size = New System.Drawing.Size(300, 68)
        Me.RenrirenLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.RenrirenLogo.TabIndex = 5
        Me.RenrirenLogo.TabStop = False
        '
        'pnlToolstrip
        '
        Me.pnlToolstrip.BackColor = System.Drawing.Color.Transparent
        Me.pnlToolstrip.Controls.Add(Me.HomeToolStripMenuItem1)
        Me.pnlToolstrip.Controls.Add(Me.ForApplicationSettingsToolStripMenuItem)
        Me.pnlToolstrip.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnlToolstrip.Location = New System.Drawing.Point(0, 0)
        Me.pnlToolstrip.Name = "pnlToolstrip"
        Me.pnlToolstrip.Size = New System.Drawing.Size(784, 24)
        Me.pnlToolstrip.TabIndex = 35
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProgressBar1.BackColor = System.Drawing.Color.Transparent
        Me.tlpOpening.SetColumnSpan(Me.ProgressBar1, 2)
        Me.ProgressBar1.Font = New System.Drawing.Font("Segoe UI", 8.0!)
        Me.ProgressBar1.Location = New System.Drawing.Point(160, 340)
        Me.ProgressBar1.Margin = New System.Windows.Forms.Padding(2)
        Me.ProgressBar1.Max = CType(100, Long)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(463, 21)
        Me.ProgressBar1.TabIndex = 36
        Me.ProgressBar1.Value = CType(0, Long)
        Me.ProgressBar1.Visible = False
        '
        'StopScanButton
        '
        Me.StopScanButton.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.StopScanButton.AutosizeWidthOnText = False
        Me.StopScanButton.BackColor = System.Drawing.Color.Transparent
        Me.StopScanButton.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.StopScanButton.Location = New System.Drawing.Point(471, 314)
        Me.StopScanButton.Margin = New System.Windows.Forms.Padding(2)
        Me.StopScanButton.MinimumAutosizeWidth = 20
        Me.StopScanButton.Name = "StopScanButton"
        Me.StopScanButton.PadAutosizeWidth = 5
        Me.StopScanButton.Renderer = OrangeDialogSet2
        Me.StopScanButton.Selected = False
        Me.StopScanButton.Size = New System.Drawing.Size(152, 22)
        Me.StopScanButton.Style = RalvoTra.Renriren.Button.StyleType.OrangeDialogButton
        Me.StopScanButton.TabIndex = 40
        Me.StopScanButton.Text = "PROMPT"
        Me.StopScanButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StopScanButton.Visible = False
        '
        'LanguageList
        '
        Me.LanguageList.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LanguageList.BackColor = System.Drawing.SystemColors.Window
        Me.tlpOpening.SetColumnSpan(Me.LanguageList, 2)
        Me.LanguageList.DisableColourChange = False
        Me.LanguageList.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.LanguageList.ForeColor = System.Drawing.Color.Blue
        Me.LanguageList.FormattingEnabled = True
        Me.LanguageList.IsChanged = False
        Me.LanguageList.Location = New System.Drawing.Point(197, 260)
        Me.LanguageList.Margin = New System.Windows.Forms.Padding(39, 3, 39, 3)
        Me.LanguageList.Name = "LanguageList"
        Me.LanguageList.Size = New System.Drawing.Size(389, 25)
        Me.LanguageList.TabIndex = 35
        Me.LanguageList.TextInputIsAllowed = False
        '
        'DetectInstrumentsButton
        '
        Me.DetectInstrumentsButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DetectInstrumentsButton.AutosizeWidthOnText = False
        Me.DetectInstrumentsButton.BackColor = System.Drawing.Color.Transparent
        Me.tlpOpening.SetColumnSpan(Me.DetectInstrumentsButton, 2)
        Me.DetectInstrumentsButton.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.DetectInstrumentsButton.ForeColor = System.Drawing.SystemColors.Desktop
        Me.DetectInstrumentsButton.Location = New System.Drawing.Point(197, 188)
        Me.DetectInstrumentsButton.Margin = New System.Windows.Forms.Padding(39, 6, 39, 6)
        Me.DetectInstrumentsButton.MinimumAutosizeWidth = 20
        Me.DetectInstrumentsButton.Name = "DetectInstrumentsButton"
        Me.DetectInstrumentsButton.PadAutosizeWidth = 5
        Me.DetectInstrumentsButton.Renderer = OrangeDialogSet1
        Me.DetectInstrumentsButton.Selected = False
        Me.DetectInstrumentsButton.Size = New System.Drawing.Size(389, 38)
        Me.DetectInstrumentsButton.Style = RalvoTra.Renriren.Button.StyleType.OrangeDialogButton
        Me.DetectInstrumentsButton.TabIndex = 24
        Me.DetectInstrumentsButton.Text = "PROMPT"
        Me.DetectInstrumentsButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'mnuRamp
        '
        Me.mnuRamp.AutosizeWidthOnText = True
        Me.mnuRamp.BackColor = System.Drawing.Color.Transparent
        Me.mnuRamp.Dock = System.Windows.Forms.DockStyle.Left
        Me.mnuRamp.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.mnuRamp.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.mnuRamp.Location = New System.Drawing.Point(603, 0)
        Me.mnuRamp.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.mnuRamp.MinimumAutosizeWidth = 120
        Me.mnuRamp.Name = "mnuRamp"
        Me.mnuRamp.PadAutosizeWidth = 5
        Me.mnuRamp.Renderer = BlueSet7
        Me.mnuRamp.Selected = False
        Me.mnuRamp.Size = New System.Drawing.Size(120, 24)
        Me.mnuRamp.Style = RalvoTra.Renriren.Button.StyleType.BlueMenuButton
        Me.mnuRamp.TabIndex = 22
        Me.mnuRamp.Text = "Ramp Output"
        Me.mnuRamp.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'menuLive
        '
        Me.menuLive.AutosizeWidthOnText = True
        Me.menuLive.BackColor = System.Drawing.Color.Transparent
        Me.menuLive.Dock = System.Windows.Forms.DockStyle.Left
        Me.menuLive.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.menuLive.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.menuLive.Location = New System.Drawing.Point(483, 0)
        Me.menuLive.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.menuLive.MinimumAutosizeWidth = 120
        Me.menuLive.Name = "menuLive"
        Me.menuLive.PadAutosizeWidth = 5
        Me.menuLive.Renderer = BlueSet6
        Me.menuLive.Selected = False
        Me.menuLive.Size = New System.Drawing.Size(120, 24)
        Me.menuLive.Style = RalvoTra.Renriren.Button.StyleType.BlueMenuButton
        Me.menuLive.TabIndex = 20
        Me.menuLive.Text = "Live Gas View"
        Me.menuLive.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'menuFaults
        '
        Me.menuFaults.AutosizeWidthOnText = True
        Me.menuFaults.BackColor = System.Drawing.Color.Transparent
        Me.menuFaults.Dock = System.Windows.Forms.DockStyle.Left
        Me.menuFaults.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.menuFaults.ForeColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(141, Byte), Integer))
        Me.menuFaults.Location = New System.Drawing.Point(363, 0)
        Me.menuFaults.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.menuFaults.MinimumAutosizeWidth = 120
        Me.menuFaults.Name = "menuFaults"
        Me.menuFaults.PadAutosizeWidth = 5
        Me.menuFaults.Renderer = BlueSet1
        Me.menuFaults.Selected = False
        Me.menuFaults.Size = New System.Drawing.Size(120, 24)
        Me.menuFaults.Style = RalvoTra.Renriren.Button.StyleType.BlueMenuButton
        Me.menuFaults.TabIndex = 21
        Me.menuFaults.Text = "Faults"
        Me.menuFaults.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuCalibrate
        '
        Me.MenuCalibrate.AutosizeWidthOnText = True
        Me.MenuCalibrate.BackColor = System.Drawing.Color.Transparent
        Me.MenuCalibrate.Dock = System.Windows.Forms.DockStyle.Left
        Me.MenuCalibrate.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MenuCalibrate.ForeColor = System.Drawing.Color.White
        Me.MenuCalibrate.Location = New System.Drawing.Point(243, 0)
        Me.MenuCalibrate.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MenuCalibrate.MinimumAutosizeWidth = 120
        Me.MenuCalibrate.Name = "MenuCalibrate"
        Me.MenuCalibrate.PadAutosizeWidth = 5
        Me.MenuCalibrate.Renderer = BlueSet2
        Me.MenuCalibrate.Selected = False
        Me.MenuCalibrate.Size = New System.Drawing.Size(120, 24)
        Me.MenuCalibrate.Style = RalvoTra.Renriren.Button.StyleType.BlueMenuButton
        Me.MenuCalibrate.TabIndex = 16
        Me.MenuCalibrate.Text = "Calibrate"
        Me.MenuCalibrate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuConfigure
        '
        Me.MenuConfigure.AutosizeWidthOnText = True
        Me.MenuConfigure.BackColor = System.Drawing.Color.Transparent
        Me.MenuConfigure.Dock = System.Windows.Forms.DockStyle.Left
        Me.MenuConfigure.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MenuConfigure.ForeColor = System.Drawing.Color.White
        Me.MenuConfigure.Location = New System.Drawing.Point(123, 0)
        Me.MenuConfigure.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MenuConfigure.MinimumAutosizeWidth = 120
        Me.MenuConfigure.Name = "MenuConfigure"
        Me.MenuConfigure.PadAutosizeWidth = 5
        Me.MenuConfigure.Renderer = BlueSet3
        Me.MenuConfigure.Selected = False
        Me.MenuConfigure.Size = New System.Drawing.Size(120, 24)
        Me.MenuConfigure.Style = RalvoTra.Renriren.Button.StyleType.BlueMenuButton
        Me.MenuConfigure.TabIndex = 14
        Me.MenuConfigure.Text = "Configure"
        Me.MenuConfigure.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MenuQuickInfo
        '
        Me.MenuQuickInfo.AutosizeWidthOnText = True
        Me.MenuQuickInfo.BackColor = System.Drawing.Color.Transparent
        Me.MenuQuickInfo.Dock = System.Windows.Forms.DockStyle.Left
        Me.MenuQuickInfo.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.MenuQuickInfo.ForeColor = System.Drawing.Color.White
        Me.MenuQuickInfo.Location = New System.Drawing.Point(0, 0)
        Me.MenuQuickInfo.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.MenuQuickInfo.MinimumAutosizeWidth = 120
        Me.MenuQuickInfo.Name = "MenuQuickInfo"
        Me.MenuQuickInfo.PadAutosizeWidth = 5
        Me.MenuQuickInfo.Renderer = BlueSet4
        Me.MenuQuickInfo.Selected = False
        Me.MenuQuickInfo.Size = New System.Drawing.Size(123, 24)
        Me.MenuQuickInfo.Style = RalvoTra.Renriren.Button.StyleType.BlueMenuButton
        Me.MenuQuickInfo.TabIndex = 18
        Me.MenuQuickInfo.Text = "Device Summary"
        Me.MenuQuickInfo.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HomeToolStripMenuItem1
        '
        Me.HomeToolStripMenuItem1.AutosizeWidthOnText = True
        Me.HomeToolStripMenuItem1.BackColor = System.Drawing.Color.Transparent
        Me.HomeToolStripMenuItem1.Dock = System.Windows.Forms.DockStyle.Right
        Me.HomeToolStripMenuItem1.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.HomeToolStripMenuItem1.ForeColor = System.Drawing.Color.White
        Me.HomeToolStripMenuItem1.Location = New System.Drawing.Point(553, 0)
        Me.HomeToolStripMenuItem1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.HomeToolStripMenuItem1.MinimumAutosizeWidth = 50
        Me.HomeToolStripMenuItem1.Name = "HomeToolStripMenuItem1"
        Me.HomeToolStripMenuItem1.PadAutosizeWidth = 5
        Me.HomeToolStripMenuItem1.Renderer = BlueSet5
        Me.HomeToolStripMenuItem1.Selected = False
        Me.HomeToolStripMenuItem1.Size = New System.Drawing.Size(53, 24)
        Me.HomeToolStripMenuItem1.Style = RalvoTra.Renriren.Button.StyleType.BlueMenuButton
        Me.HomeToolStripMenuItem1.TabIndex = 19
        Me.HomeToolStripMenuItem1.Text = "Home"
        Me.HomeToolStripMenuItem1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ForApplicationSettingsToolStripMenuItem
        '
        Me.ForApplicationSettingsToolStripMenuItem.AutosizeWidthOnText = True
        Me.ForApplicationSettingsToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.ForApplicationSettingsToolStripMenuItem.Dock = System.Windows.Forms.DockStyle.Right
        Me.ForApplicationSettingsToolStripMenuItem.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.ForApplicationSettingsToolStripMenuItem.ForeColor = System.Drawing.Color.White
        Me.ForApplicationSettingsToolStripMenuItem.Location = New System.Drawing.Point(606, 0)
        Me.ForApplicationSettingsToolStripMenuItem.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.ForApplicationSettingsToolStripMenuItem.MinimumAutosizeWidth = 50
        Me.ForApplicationSettingsToolStripMenuItem.Name = "ForApplicationSettingsToolStripMenuItem"
        Me.ForApplicationSettingsToolStripMenuItem.PadAutosizeWidth = 5
        Me.ForApplicationSettingsToolStripMenuItem.Renderer = BlueSet8
        Me.ForApplicationSettingsToolStripMenuItem.Selected = False
        Me.ForApplicationSettingsToolStripMenuItem.Size = New System.Drawing.Size(178, 24)
        Me.ForApplicationSettingsToolStripMenuItem.Style = RalvoTra.Renriren.Button.StyleType.BlueMenuButton
        Me.ForApplicationSettingsToolStripMenuItem.TabIndex = 20
        Me.ForApplicationSettingsToolStripMenuItem.Text = "Information & Activation"
        Me.ForApplicationSettingsToolStripMenuItem.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(784, 592)
        Me.Controls.Add(Me.ConfiguredPanel)
        Me.Controls.Add(Me.tlpFeedback)
        Me.Controls.Add(Me.OpeningScreen)
        Me.Controls.Add(Me.MenuPanel)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlToolstrip)
        Me.Font = New System.Drawing.Font("Segoe UI", 10.0!)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MinimumSize = New System.Drawing.Size(800, 630)
        Me.Name = "Main"
        Me.Text = "Detectors PC"
        Me.tlpFeedback.ResumeLayout(False)
        Me.tlpFeedback.PerformLayout()
        Me.grpInfo.ResumeLayout(False)
        Me.grpInfo.PerformLayout()
        Me.tlpDetails.ResumeLayout(False)
        Me.tlpDetails.PerformLayout()
        Me.MenuPanel.ResumeLayout(False)
        Me.OpeningScreen.ResumeLayout(False)
        Me.tlpOpening.ResumeLayout(False)
        Me.ConfiguredPanel.ResumeLayout(False)
        Me.tlpDetected.ResumeLayout(False)
        Me.tlpDetected.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.RenrirenLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlToolstrip.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#Region "Form Fields"
    Friend WithEvents theMessage As System.Windows.Forms.TextBox
    Friend WithEvents RenrirenLogo As System.Windows.Forms.PictureBox
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents MenuPanel As System.Windows.Forms.Panel
    Friend WithEvents MenuQuickInfo As RalvoTra.Renriren.Button
    Friend WithEvents MenuCalibrate As RalvoTra.Renriren.Button
    Friend WithEvents MenuConfigure As RalvoTra.Renriren.Button
    Friend WithEvents OpeningScreen As System.Windows.Forms.Panel
    Friend WithEvents LanguageList As RalvoTra.Renriren.ComboBox
    Friend WithEvents SelectLanguagePrompt As System.Windows.Forms.Label
    Friend WithEvents DetectInstrumentsButton As RalvoTra.Renriren.Button
    Friend WithEvents WelcomeMessage As System.Windows.Forms.Label
    Friend WithEvents ConfiguredPanel As System.Windows.Forms.Panel
    Friend WithEvents ConfiguredPorts As System.Windows.Forms.ListView
    Friend WithEvents ProgressBar1 As RalvoTra.Renriren.ProgressBar
    Friend WithEvents PerformScan As System.Windows.Forms.CheckBox
    Friend WithEvents NotePrompt As System.Windows.Forms.Label
    Friend WithEvents menuFaults As RalvoTra.Renriren.Button
    Friend WithEvents tlpOpening As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DetectedCountPrompt As System.Windows.Forms.Label
    Friend WithEvents StopScanButton As RalvoTra.Renriren.Button
    Friend WithEvents tlpDetected As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents DetectedInstrumentsPrompt As System.Windows.Forms.Label
    Friend WithEvents SelectAnInstrumentPrompt As System.Windows.Forms.Label
    Friend WithEvents menuLive As RalvoTra.Renriren.Button
    Friend WithEvents StopOnFirst As System.Windows.Forms.CheckBox
    Friend WithEvents ConfigHeaderID As System.Windows.Forms.ColumnHeader
    Friend WithEvents ConfigHeaderType As System.Windows.Forms.ColumnHeader
    Friend WithEvents bgwSelect As System.ComponentModel.BackgroundWorker
    Friend WithEvents mnuRamp As RalvoTra.Renriren.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pnlToolstrip As System.Windows.Forms.Panel
    Friend WithEvents HomeToolStripMenuItem1 As RalvoTra.Renriren.Button
    Friend WithEvents ForApplicationSettingsToolStripMenuItem As RalvoTra.Renriren.Button
    Friend WithEvents tlpFeedback As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents grpInfo As System.Windows.Forms.GroupBox
    Friend WithEvents tlpDetails As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents lblSer As System.Windows.Forms.Label
    Friend WithEvents lblVer As System.Windows.Forms.Label
    Friend WithEvents lblUser As System.Windows.Forms.Label
    Friend WithEvents valType As System.Windows.Forms.Label
    Friend WithEvents valSer As System.Windows.Forms.Label
    Friend WithEvents valVer As System.Windows.Forms.Label
    Friend WithEvents valUser As System.Windows.Forms.Label
#End Region

End Class
