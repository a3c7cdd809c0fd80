<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Weather_Model_Viewer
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Weather_Model_Viewer))
        Me.sstrip = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.typeModel = New System.Windows.Forms.Panel()
        Me.lblType = New System.Windows.Forms.Label()
        Me.namRadio = New System.Windows.Forms.RadioButton()
        Me.gfsRadio = New System.Windows.Forms.RadioButton()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.timeLabel = New System.Windows.Forms.Label()
        Me.utc18Radio = New System.Windows.Forms.RadioButton()
        Me.utc12Radio = New System.Windows.Forms.RadioButton()
        Me.utc06Radio = New System.Windows.Forms.RadioButton()
        Me.utc00Radio = New System.Windows.Forms.RadioButton()
        Me.mdlCb = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.goBtn = New System.Windows.Forms.Button()
        Me.lblMdl = New System.Windows.Forms.Label()
        Me.lblUTC = New System.Windows.Forms.Label()
        Me.lbltime = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.uppRadio = New System.Windows.Forms.RadioButton()
        Me.surfaceRadio = New System.Windows.Forms.RadioButton()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.TableLayoutPanel4 = New System.Windows.Forms.TableLayoutPanel()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.camcityLbl = New System.Windows.Forms.Label()
        Me.radarPic = New System.Windows.Forms.PictureBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.airportctyLBL = New System.Windows.Forms.Label()
        Me.lblWind = New System.Windows.Forms.Label()
        Me.pressLBL = New System.Windows.Forms.Label()
        Me.tmplbl = New System.Windows.Forms.Label()
        Me.humidlbl = New System.Windows.Forms.Label()
        Me.dewLBL = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.updatelbl = New System.Windows.Forms.Label()
        Me.TableLayoutPanel3 = New System.Windows.Forms.TableLayoutPanel()
        Me.tomTB = New System.Windows.Forms.TextBox()
        Me.fcttodLbl = New System.Windows.Forms.Label()
        Me.tdfctPB = New System.Windows.Forms.PictureBox()
        Me.tdfctTB = New System.Windows.Forms.TextBox()
        Me.tomPB = New System.Windows.Forms.PictureBox()
        Me.tomfctlbl = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cityLbl = New System.Windows.Forms.Label()
        Me.zipBtn = New System.Windows.Forms.Button()
        Me.zipTxt = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.alertTxtB = New System.Windows.Forms.TextBox()
        Me.lblCount = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.trayIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.favs = New System.Windows.Forms.ComboBox()
        Me.sstrip.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.typeModel.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel4.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.radarPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel3.SuspendLayout()
        CType(Me.tdfctPB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tomPB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'sstrip
        '
        Me.sstrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripProgressBar1})
        Me.sstrip.Location = New System.Drawing.Point(0, 557)
        Me.sstrip.Name = "sstrip"
        Me.sstrip.Size = New System.Drawing.Size(952, 22)
        Me.sstrip.TabIndex = 0
        Me.sstrip.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(84, 17)
        Me.ToolStripStatusLabel1.Text = "Select a Model"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(952, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PrintToolStripMenuItem, Me.SaveToolStripMenuItem, Me.SettingsToolStripMenuItem, Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'PrintToolStripMenuItem
        '
        Me.PrintToolStripMenuItem.Name = "PrintToolStripMenuItem"
        Me.PrintToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.PrintToolStripMenuItem.Text = "Print"
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(116, 22)
        Me.SaveToolStripMenuItem.Text = "Save"
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.CloseToolStripMenuItem.Text = "Close"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'typeModel
        '
        Me.typeModel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.typeModel.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.typeModel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.typeModel.Controls.Add(Me.lblType)
        Me.typeModel.Controls.Add(Me.namRadio)
        Me.typeModel.Controls.Add(Me.gfsRadio)
        Me.typeModel.Location = New System.Drawing.Point(161, 426)
        Me.typeModel.Name = "typeModel"
        Me.typeModel.Size = New System.Drawing.Size(96, 69)
        Me.typeModel.TabIndex = 2
        '
        'lblType
        '
        Me.lblType.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblType.Location = New System.Drawing.Point(9, 6)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(63, 13)
        Me.lblType.TabIndex = 2
        Me.lblType.Text = "Model Type"
        '
        'namRadio
        '
        Me.namRadio.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.namRadio.Location = New System.Drawing.Point(18, 45)
        Me.namRadio.Name = "namRadio"
        Me.namRadio.Size = New System.Drawing.Size(49, 17)
        Me.namRadio.TabIndex = 1
        Me.namRadio.Text = "NAM"
        Me.namRadio.UseVisualStyleBackColor = True
        '
        'gfsRadio
        '
        Me.gfsRadio.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.gfsRadio.Location = New System.Drawing.Point(18, 22)
        Me.gfsRadio.Name = "gfsRadio"
        Me.gfsRadio.Size = New System.Drawing.Size(46, 17)
        Me.gfsRadio.TabIndex = 0
        Me.gfsRadio.Text = "GFS"
        Me.gfsRadio.UseVisualStyleBackColor = True
        '
        'Panel2
        '
        Me.Panel2.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Panel2.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel2.Controls.Add(Me.timeLabel)
        Me.Panel2.Controls.Add(Me.utc18Radio)
        Me.Panel2.Controls.Add(Me.utc12Radio)
        Me.Panel2.Controls.Add(Me.utc06Radio)
        Me.Panel2.Controls.Add(Me.utc00Radio)
        Me.Panel2.Location = New System.Drawing.Point(391, 426)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(152, 68)
        Me.Panel2.TabIndex = 3
        '
        'timeLabel
        '
        Me.timeLabel.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.timeLabel.Location = New System.Drawing.Point(65, 9)
        Me.timeLabel.Name = "timeLabel"
        Me.timeLabel.Size = New System.Drawing.Size(30, 13)
        Me.timeLabel.TabIndex = 4
        Me.timeLabel.Text = "Time"
        '
        'utc18Radio
        '
        Me.utc18Radio.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.utc18Radio.Enabled = False
        Me.utc18Radio.Location = New System.Drawing.Point(87, 48)
        Me.utc18Radio.Name = "utc18Radio"
        Me.utc18Radio.Size = New System.Drawing.Size(62, 17)
        Me.utc18Radio.TabIndex = 3
        Me.utc18Radio.Text = "18 UTC"
        Me.utc18Radio.UseVisualStyleBackColor = True
        '
        'utc12Radio
        '
        Me.utc12Radio.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.utc12Radio.Enabled = False
        Me.utc12Radio.Location = New System.Drawing.Point(87, 25)
        Me.utc12Radio.Name = "utc12Radio"
        Me.utc12Radio.Size = New System.Drawing.Size(62, 17)
        Me.utc12Radio.TabIndex = 2
        Me.utc12Radio.Text = "12 UTC"
        Me.utc12Radio.UseVisualStyleBackColor = True
        '
        'utc06Radio
        '
        Me.utc06Radio.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.utc06Radio.Enabled = False
        Me.utc06Radio.Location = New System.Drawing.Point(28, 48)
        Me.utc06Radio.Name = "utc06Radio"
        Me.utc06Radio.Size = New System.Drawing.Size(62, 17)
        Me.utc06Radio.TabIndex = 1
        Me.utc06Radio.Text = "06 UTC"
        Me.utc06Radio.UseVisualStyleBackColor = True
        '
        'utc00Radio
        '
        Me.utc00Radio.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.utc00Radio.Enabled = False
        Me.utc00Radio.Location = New System.Drawing.Point(28, 25)
        Me.utc00Radio.Name = "utc00Radio"
        Me.utc00Radio.Size = New System.Drawing.Size(62, 17)
        Me.utc00Radio.TabIndex = 0
        Me.utc00Radio.Text = "00 UTC"
        Me.utc00Radio.UseVisualStyleBackColor = True
        '
        'mdlCb
        '
        Me.mdlCb.Enabled = False
        Me.mdlCb.FormattingEnabled = True
        Me.mdlCb.Location = New System.Drawing.Point(32, 24)
        Me.mdlCb.Name = "mdlCb"
        Me.mdlCb.Size = New System.Drawing.Size(121, 21)
        Me.mdlCb.TabIndex = 4
        '
        'Panel1
        '
        Me.Panel1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Panel1.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.goBtn)
        Me.Panel1.Controls.Add(Me.lblMdl)
        Me.Panel1.Controls.Add(Me.mdlCb)
        Me.Panel1.Location = New System.Drawing.Point(576, 426)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(360, 69)
        Me.Panel1.TabIndex = 5
        '
        'goBtn
        '
        Me.goBtn.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.goBtn.Enabled = False
        Me.goBtn.Location = New System.Drawing.Point(250, 23)
        Me.goBtn.Name = "goBtn"
        Me.goBtn.Size = New System.Drawing.Size(75, 23)
        Me.goBtn.TabIndex = 7
        Me.goBtn.Text = "Go"
        Me.goBtn.UseVisualStyleBackColor = True
        '
        'lblMdl
        '
        Me.lblMdl.AutoSize = True
        Me.lblMdl.Location = New System.Drawing.Point(51, 8)
        Me.lblMdl.Name = "lblMdl"
        Me.lblMdl.Size = New System.Drawing.Size(69, 13)
        Me.lblMdl.TabIndex = 5
        Me.lblMdl.Text = "Select Model"
        '
        'lblUTC
        '
        Me.lblUTC.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lblUTC.AutoSize = True
        Me.lblUTC.Location = New System.Drawing.Point(26, 461)
        Me.lblUTC.Name = "lblUTC"
        Me.lblUTC.Size = New System.Drawing.Size(39, 13)
        Me.lblUTC.TabIndex = 7
        Me.lblUTC.Text = "Label1"
        '
        'lbltime
        '
        Me.lbltime.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.lbltime.AutoSize = True
        Me.lbltime.Location = New System.Drawing.Point(26, 437)
        Me.lbltime.Name = "lbltime"
        Me.lbltime.Size = New System.Drawing.Size(55, 13)
        Me.lbltime.TabIndex = 8
        Me.lbltime.Text = "UTC Time"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Panel3.BackColor = System.Drawing.SystemColors.ButtonShadow
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel3.Controls.Add(Me.uppRadio)
        Me.Panel3.Controls.Add(Me.surfaceRadio)
        Me.Panel3.Location = New System.Drawing.Point(263, 428)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(122, 65)
        Me.Panel3.TabIndex = 9
        Me.Panel3.Visible = False
        '
        'uppRadio
        '
        Me.uppRadio.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.uppRadio.AutoSize = True
        Me.uppRadio.Location = New System.Drawing.Point(17, 31)
        Me.uppRadio.Name = "uppRadio"
        Me.uppRadio.Size = New System.Drawing.Size(69, 17)
        Me.uppRadio.TabIndex = 1
        Me.uppRadio.TabStop = True
        Me.uppRadio.Text = "Upper Air"
        Me.uppRadio.UseVisualStyleBackColor = True
        '
        'surfaceRadio
        '
        Me.surfaceRadio.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.surfaceRadio.AutoSize = True
        Me.surfaceRadio.Location = New System.Drawing.Point(17, 7)
        Me.surfaceRadio.Name = "surfaceRadio"
        Me.surfaceRadio.Size = New System.Drawing.Size(62, 17)
        Me.surfaceRadio.TabIndex = 0
        Me.surfaceRadio.TabStop = True
        Me.surfaceRadio.Text = "Surface"
        Me.surfaceRadio.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Location = New System.Drawing.Point(0, 27)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(952, 527)
        Me.TabControl1.TabIndex = 10
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.Gray
        Me.TabPage1.Controls.Add(Me.WebBrowser1)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Controls.Add(Me.Panel3)
        Me.TabPage1.Controls.Add(Me.typeModel)
        Me.TabPage1.Controls.Add(Me.lbltime)
        Me.TabPage1.Controls.Add(Me.Panel2)
        Me.TabPage1.Controls.Add(Me.lblUTC)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(944, 501)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Weather Models"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(-4, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(952, 431)
        Me.WebBrowser1.TabIndex = 10
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.DimGray
        Me.TabPage2.Controls.Add(Me.TableLayoutPanel1)
        Me.TabPage2.Controls.Add(Me.Panel4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(944, 501)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Current Observations"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.DimGray
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel4, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel3, 2, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 29)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 472.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 472.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 472.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 472.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 472.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 472.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 472.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 472.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 472.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 472.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(941, 472)
        Me.TableLayoutPanel1.TabIndex = 3
        '
        'TableLayoutPanel4
        '
        Me.TableLayoutPanel4.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel4.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel4.ColumnCount = 1
        Me.TableLayoutPanel4.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle())
        Me.TableLayoutPanel4.Controls.Add(Me.PictureBox1, 0, 1)
        Me.TableLayoutPanel4.Controls.Add(Me.camcityLbl, 0, 0)
        Me.TableLayoutPanel4.Controls.Add(Me.radarPic, 0, 2)
        Me.TableLayoutPanel4.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel4.Name = "TableLayoutPanel4"
        Me.TableLayoutPanel4.Padding = New System.Windows.Forms.Padding(10)
        Me.TableLayoutPanel4.RowCount = 4
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 30.0!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 52.49267!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 47.50733!))
        Me.TableLayoutPanel4.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel4.Size = New System.Drawing.Size(307, 466)
        Me.TableLayoutPanel4.TabIndex = 2
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.Location = New System.Drawing.Point(13, 43)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(294, 201)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'camcityLbl
        '
        Me.camcityLbl.AutoSize = True
        Me.camcityLbl.Location = New System.Drawing.Point(13, 10)
        Me.camcityLbl.Name = "camcityLbl"
        Me.camcityLbl.Size = New System.Drawing.Size(0, 13)
        Me.camcityLbl.TabIndex = 3
        '
        'radarPic
        '
        Me.radarPic.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.radarPic.Location = New System.Drawing.Point(13, 250)
        Me.radarPic.Name = "radarPic"
        Me.radarPic.Size = New System.Drawing.Size(294, 182)
        Me.radarPic.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.radarPic.TabIndex = 4
        Me.radarPic.TabStop = False
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 287.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.airportctyLBL, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.lblWind, 0, 5)
        Me.TableLayoutPanel2.Controls.Add(Me.pressLBL, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.tmplbl, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.humidlbl, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.dewLBL, 0, 6)
        Me.TableLayoutPanel2.Controls.Add(Me.PictureBox2, 0, 10)
        Me.TableLayoutPanel2.Controls.Add(Me.Label2, 0, 9)
        Me.TableLayoutPanel2.Controls.Add(Me.updatelbl, 0, 8)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(316, 3)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.Padding = New System.Windows.Forms.Padding(10)
        Me.TableLayoutPanel2.RowCount = 11
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 57.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 54.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 44.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 59.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 31.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 8.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(307, 466)
        Me.TableLayoutPanel2.TabIndex = 0
        '
        'airportctyLBL
        '
        Me.airportctyLBL.AutoSize = True
        Me.airportctyLBL.Location = New System.Drawing.Point(13, 10)
        Me.airportctyLBL.Name = "airportctyLBL"
        Me.airportctyLBL.Size = New System.Drawing.Size(0, 13)
        Me.airportctyLBL.TabIndex = 5
        '
        'lblWind
        '
        Me.lblWind.AutoSize = True
        Me.lblWind.Location = New System.Drawing.Point(13, 185)
        Me.lblWind.Name = "lblWind"
        Me.lblWind.Size = New System.Drawing.Size(32, 13)
        Me.lblWind.TabIndex = 7
        Me.lblWind.Text = "Wind"
        '
        'pressLBL
        '
        Me.pressLBL.AutoSize = True
        Me.pressLBL.Location = New System.Drawing.Point(13, 141)
        Me.pressLBL.Name = "pressLBL"
        Me.pressLBL.Size = New System.Drawing.Size(48, 13)
        Me.pressLBL.TabIndex = 8
        Me.pressLBL.Text = "Pressure"
        '
        'tmplbl
        '
        Me.tmplbl.AutoSize = True
        Me.tmplbl.Location = New System.Drawing.Point(13, 30)
        Me.tmplbl.Name = "tmplbl"
        Me.tmplbl.Size = New System.Drawing.Size(74, 13)
        Me.tmplbl.TabIndex = 6
        Me.tmplbl.Text = "Current Temp."
        '
        'humidlbl
        '
        Me.humidlbl.AutoSize = True
        Me.humidlbl.Location = New System.Drawing.Point(13, 87)
        Me.humidlbl.Name = "humidlbl"
        Me.humidlbl.Size = New System.Drawing.Size(89, 13)
        Me.humidlbl.TabIndex = 9
        Me.humidlbl.Text = "Relative Humidity"
        '
        'dewLBL
        '
        Me.dewLBL.AutoSize = True
        Me.dewLBL.Location = New System.Drawing.Point(13, 244)
        Me.dewLBL.Name = "dewLBL"
        Me.dewLBL.Size = New System.Drawing.Size(52, 13)
        Me.dewLBL.TabIndex = 10
        Me.dewLBL.Text = "Dewpoint"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(13, 361)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(127, 92)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 12
        Me.PictureBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 338)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 13)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Current Conditions: "
        '
        'updatelbl
        '
        Me.updatelbl.AutoSize = True
        Me.updatelbl.Location = New System.Drawing.Point(13, 307)
        Me.updatelbl.Name = "updatelbl"
        Me.updatelbl.Size = New System.Drawing.Size(65, 13)
        Me.updatelbl.TabIndex = 11
        Me.updatelbl.Text = "Last Update"
        '
        'TableLayoutPanel3
        '
        Me.TableLayoutPanel3.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel3.BackColor = System.Drawing.Color.DarkGray
        Me.TableLayoutPanel3.ColumnCount = 1
        Me.TableLayoutPanel3.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.Controls.Add(Me.tomTB, 0, 5)
        Me.TableLayoutPanel3.Controls.Add(Me.fcttodLbl, 0, 0)
        Me.TableLayoutPanel3.Controls.Add(Me.tdfctPB, 0, 1)
        Me.TableLayoutPanel3.Controls.Add(Me.tdfctTB, 0, 2)
        Me.TableLayoutPanel3.Controls.Add(Me.tomPB, 0, 4)
        Me.TableLayoutPanel3.Controls.Add(Me.tomfctlbl, 0, 3)
        Me.TableLayoutPanel3.Location = New System.Drawing.Point(629, 3)
        Me.TableLayoutPanel3.Name = "TableLayoutPanel3"
        Me.TableLayoutPanel3.Padding = New System.Windows.Forms.Padding(10)
        Me.TableLayoutPanel3.RowCount = 7
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 72.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 93.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 77.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel3.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel3.Size = New System.Drawing.Size(309, 466)
        Me.TableLayoutPanel3.TabIndex = 3
        '
        'tomTB
        '
        Me.tomTB.Location = New System.Drawing.Point(13, 295)
        Me.tomTB.Multiline = True
        Me.tomTB.Name = "tomTB"
        Me.tomTB.Size = New System.Drawing.Size(283, 87)
        Me.tomTB.TabIndex = 5
        '
        'fcttodLbl
        '
        Me.fcttodLbl.AutoSize = True
        Me.fcttodLbl.Location = New System.Drawing.Point(13, 10)
        Me.fcttodLbl.Name = "fcttodLbl"
        Me.fcttodLbl.Size = New System.Drawing.Size(0, 13)
        Me.fcttodLbl.TabIndex = 0
        '
        'tdfctPB
        '
        Me.tdfctPB.Location = New System.Drawing.Point(13, 33)
        Me.tdfctPB.Name = "tdfctPB"
        Me.tdfctPB.Size = New System.Drawing.Size(97, 66)
        Me.tdfctPB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.tdfctPB.TabIndex = 2
        Me.tdfctPB.TabStop = False
        '
        'tdfctTB
        '
        Me.tdfctTB.Location = New System.Drawing.Point(13, 105)
        Me.tdfctTB.Multiline = True
        Me.tdfctTB.Name = "tdfctTB"
        Me.tdfctTB.Size = New System.Drawing.Size(283, 87)
        Me.tdfctTB.TabIndex = 3
        '
        'tomPB
        '
        Me.tomPB.Location = New System.Drawing.Point(13, 218)
        Me.tomPB.Name = "tomPB"
        Me.tomPB.Size = New System.Drawing.Size(97, 68)
        Me.tomPB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.tomPB.TabIndex = 4
        Me.tomPB.TabStop = False
        '
        'tomfctlbl
        '
        Me.tomfctlbl.AutoSize = True
        Me.tomfctlbl.Location = New System.Drawing.Point(13, 195)
        Me.tomfctlbl.Name = "tomfctlbl"
        Me.tomfctlbl.Size = New System.Drawing.Size(0, 13)
        Me.tomfctlbl.TabIndex = 1
        '
        'Panel4
        '
        Me.Panel4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel4.AutoSize = True
        Me.Panel4.BackColor = System.Drawing.Color.Silver
        Me.Panel4.Controls.Add(Me.favs)
        Me.Panel4.Controls.Add(Me.Label1)
        Me.Panel4.Controls.Add(Me.cityLbl)
        Me.Panel4.Controls.Add(Me.zipBtn)
        Me.Panel4.Controls.Add(Me.zipTxt)
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(944, 29)
        Me.Panel4.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(450, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Current Conditions at:"
        '
        'cityLbl
        '
        Me.cityLbl.AutoSize = True
        Me.cityLbl.Location = New System.Drawing.Point(606, 9)
        Me.cityLbl.Name = "cityLbl"
        Me.cityLbl.Size = New System.Drawing.Size(0, 13)
        Me.cityLbl.TabIndex = 1
        '
        'zipBtn
        '
        Me.zipBtn.Location = New System.Drawing.Point(126, 3)
        Me.zipBtn.Name = "zipBtn"
        Me.zipBtn.Size = New System.Drawing.Size(75, 23)
        Me.zipBtn.TabIndex = 1
        Me.zipBtn.Text = "Go"
        Me.zipBtn.UseVisualStyleBackColor = True
        '
        'zipTxt
        '
        Me.zipTxt.Location = New System.Drawing.Point(6, 3)
        Me.zipTxt.Name = "zipTxt"
        Me.zipTxt.Size = New System.Drawing.Size(100, 20)
        Me.zipTxt.TabIndex = 0
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Panel5)
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(944, 501)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Weather Alerts"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'Panel5
        '
        Me.Panel5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel5.Controls.Add(Me.alertTxtB)
        Me.Panel5.Controls.Add(Me.lblCount)
        Me.Panel5.Controls.Add(Me.Label3)
        Me.Panel5.Location = New System.Drawing.Point(-4, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(948, 518)
        Me.Panel5.TabIndex = 4
        '
        'alertTxtB
        '
        Me.alertTxtB.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom), System.Windows.Forms.AnchorStyles)
        Me.alertTxtB.Location = New System.Drawing.Point(220, 145)
        Me.alertTxtB.Multiline = True
        Me.alertTxtB.Name = "alertTxtB"
        Me.alertTxtB.ReadOnly = True
        Me.alertTxtB.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.alertTxtB.Size = New System.Drawing.Size(470, 319)
        Me.alertTxtB.TabIndex = 3
        '
        'lblCount
        '
        Me.lblCount.AutoSize = True
        Me.lblCount.Location = New System.Drawing.Point(492, 23)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(0, 13)
        Me.lblCount.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(367, 23)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "Number of Alerts"
        '
        'trayIcon
        '
        Me.trayIcon.Icon = CType(resources.GetObject("trayIcon.Icon"), System.Drawing.Icon)
        '
        'favs
        '
        Me.favs.FormattingEnabled = True
        Me.favs.Location = New System.Drawing.Point(230, 3)
        Me.favs.Name = "favs"
        Me.favs.Size = New System.Drawing.Size(121, 21)
        Me.favs.TabIndex = 3
        '
        'Weather_Model_Viewer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.ClientSize = New System.Drawing.Size(952, 579)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.sstrip)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Weather_Model_Viewer"
        Me.Text = "Weather Model Viewer"
        Me.sstrip.ResumeLayout(False)
        Me.sstrip.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.typeModel.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel4.ResumeLayout(False)
        Me.TableLayoutPanel4.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radarPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel3.ResumeLayout(False)
        Me.TableLayoutPanel3.PerformLayout()
        CType(Me.tdfctPB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tomPB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents sstrip As System.Windows.Forms.StatusStrip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents typeModel As System.Windows.Forms.Panel
    Friend WithEvents namRadio As System.Windows.Forms.RadioButton
    Friend WithEvents gfsRadio As System.Windows.Forms.RadioButton
    Friend WithEvents lblType As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents utc18Radio As System.Windows.Forms.RadioButton
    Friend WithEvents utc12Radio As System.Windows.Forms.RadioButton
    Friend WithEvents utc06Radio As System.Windows.Forms.RadioButton
    Friend WithEvents utc00Radio As System.Windows.Forms.RadioButton
    Friend WithEvents timeLabel As System.Windows.Forms.Label
    Friend WithEvents mdlCb As System.Windows.Forms.ComboBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents goBtn As System.Windows.Forms.Button
    Friend WithEvents lblMdl As System.Windows.Forms.Label
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents lblUTC As System.Windows.Forms.Label
    Friend WithEvents lbltime As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents PrintToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents uppRadio As System.Windows.Forms.RadioButton
    Friend WithEvents surfaceRadio As System.Windows.Forms.RadioButton
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents cityLbl As System.Windows.Forms.Label
    Friend WithEvents zipTxt As System.Windows.Forms.TextBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents zipBtn As System.Windows.Forms.Button
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel4 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TableLayoutPanel3 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents camcityLbl As System.Windows.Forms.Label
    Friend WithEvents radarPic As System.Windows.Forms.PictureBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents airportctyLBL As System.Windows.Forms.Label
    Friend WithEvents lblWind As System.Windows.Forms.Label
    Friend WithEvents pressLBL As System.Windows.Forms.Label
    Friend WithEvents tmplbl As System.Windows.Forms.Label
    Friend WithEvents humidlbl As System.Windows.Forms.Label
    Friend WithEvents dewLBL As System.Windows.Forms.Label
    Friend WithEvents updatelbl As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents fcttodLbl As System.Windows.Forms.Label
    Friend WithEvents tomfctlbl As System.Windows.Forms.Label
    Friend WithEvents tdfctPB As System.Windows.Forms.PictureBox
    Friend WithEvents tdfctTB As System.Windows.Forms.TextBox
    Friend WithEvents tomTB As System.Windows.Forms.TextBox
    Friend WithEvents tomPB As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents alertTxtB As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents favs As System.Windows.Forms.ComboBox
    Friend WithEvents trayIcon As System.Windows.Forms.NotifyIcon

End Class
