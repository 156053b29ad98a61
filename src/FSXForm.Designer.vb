Partial Class FSXForm
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FSXForm))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.開くToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Control1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Control2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripFileAppClose = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripHelpVersion = New System.Windows.Forms.ToolStripMenuItem()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button1_m05 = New System.Windows.Forms.Button()
        Me.Button1_m01 = New System.Windows.Forms.Button()
        Me.Button1_m005 = New System.Windows.Forms.Button()
        Me.Button1_p005 = New System.Windows.Forms.Button()
        Me.Button1_p01 = New System.Windows.Forms.Button()
        Me.Button1_p05 = New System.Windows.Forms.Button()
        Me.SetSector1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TimeTextBox1 = New System.Windows.Forms.TextBox()
        Me.ButtonOpenFile1 = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RateEnabled = New System.Windows.Forms.Label()
        Me.TimeTextBox0 = New System.Windows.Forms.TextBox()
        Me.ButtonSetStart = New System.Windows.Forms.Button()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Button0_p05 = New System.Windows.Forms.Button()
        Me.Button0_p01 = New System.Windows.Forms.Button()
        Me.Button0_p005 = New System.Windows.Forms.Button()
        Me.Button0_m005 = New System.Windows.Forms.Button()
        Me.Button0_m01 = New System.Windows.Forms.Button()
        Me.Button0_m05 = New System.Windows.Forms.Button()
        Me.ButtonStop = New System.Windows.Forms.Button()
        Me.ButtonPlay = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2_12 = New System.Windows.Forms.Label()
        Me.Label2_11 = New System.Windows.Forms.Label()
        Me.Label2_10 = New System.Windows.Forms.Label()
        Me.Label2_9 = New System.Windows.Forms.Label()
        Me.Label2_8 = New System.Windows.Forms.Label()
        Me.Label2_7 = New System.Windows.Forms.Label()
        Me.Label1_12 = New System.Windows.Forms.Label()
        Me.Label1_11 = New System.Windows.Forms.Label()
        Me.Label1_10 = New System.Windows.Forms.Label()
        Me.Label1_7 = New System.Windows.Forms.Label()
        Me.Label1_9 = New System.Windows.Forms.Label()
        Me.Label1_8 = New System.Windows.Forms.Label()
        Me.SecText2_12 = New System.Windows.Forms.TextBox()
        Me.SecText1_12 = New System.Windows.Forms.TextBox()
        Me.SecText2_11 = New System.Windows.Forms.TextBox()
        Me.SecText1_11 = New System.Windows.Forms.TextBox()
        Me.SecText2_10 = New System.Windows.Forms.TextBox()
        Me.SecText2_9 = New System.Windows.Forms.TextBox()
        Me.SecText2_8 = New System.Windows.Forms.TextBox()
        Me.SecText2_7 = New System.Windows.Forms.TextBox()
        Me.SecText1_10 = New System.Windows.Forms.TextBox()
        Me.SecText1_9 = New System.Windows.Forms.TextBox()
        Me.SecText1_8 = New System.Windows.Forms.TextBox()
        Me.SecText1_7 = New System.Windows.Forms.TextBox()
        Me.Label2_6 = New System.Windows.Forms.Label()
        Me.Label2_5 = New System.Windows.Forms.Label()
        Me.Label2_4 = New System.Windows.Forms.Label()
        Me.Label2_3 = New System.Windows.Forms.Label()
        Me.Label2_2 = New System.Windows.Forms.Label()
        Me.Label2_1 = New System.Windows.Forms.Label()
        Me.Label1_6 = New System.Windows.Forms.Label()
        Me.Label1_5 = New System.Windows.Forms.Label()
        Me.Label1_4 = New System.Windows.Forms.Label()
        Me.Label1_1 = New System.Windows.Forms.Label()
        Me.Label1_3 = New System.Windows.Forms.Label()
        Me.Label1_2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.SecText2_6 = New System.Windows.Forms.TextBox()
        Me.SecText2_5 = New System.Windows.Forms.TextBox()
        Me.SecText2_4 = New System.Windows.Forms.TextBox()
        Me.SecText2_3 = New System.Windows.Forms.TextBox()
        Me.SecText2_2 = New System.Windows.Forms.TextBox()
        Me.SecText2_1 = New System.Windows.Forms.TextBox()
        Me.SecText2_0 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SecText1_6 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SecText1_5 = New System.Windows.Forms.TextBox()
        Me.SecText1_4 = New System.Windows.Forms.TextBox()
        Me.SecText1_3 = New System.Windows.Forms.TextBox()
        Me.SecText1_2 = New System.Windows.Forms.TextBox()
        Me.SecText1_1 = New System.Windows.Forms.TextBox()
        Me.SecText1_0 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.AxWindowsMediaPlayer2 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.TimeTextBox2 = New System.Windows.Forms.TextBox()
        Me.ButtonOpenFile2 = New System.Windows.Forms.Button()
        Me.SetSector2 = New System.Windows.Forms.Button()
        Me.Button2_p05 = New System.Windows.Forms.Button()
        Me.Button2_p01 = New System.Windows.Forms.Button()
        Me.Button2_p005 = New System.Windows.Forms.Button()
        Me.Button2_m005 = New System.Windows.Forms.Button()
        Me.Button2_m01 = New System.Windows.Forms.Button()
        Me.Button2_m05 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Interval = 50
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripFile, Me.ToolStripHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(884, 26)
        Me.MenuStrip1.TabIndex = 8
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripFile
        '
        Me.ToolStripFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.開くToolStripMenuItem, Me.ToolStripFileAppClose})
        Me.ToolStripFile.Name = "ToolStripFile"
        Me.ToolStripFile.Size = New System.Drawing.Size(68, 22)
        Me.ToolStripFile.Text = "ファイル"
        '
        '開くToolStripMenuItem
        '
        Me.開くToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Control1ToolStripMenuItem, Me.Control2ToolStripMenuItem})
        Me.開くToolStripMenuItem.Name = "開くToolStripMenuItem"
        Me.開くToolStripMenuItem.Size = New System.Drawing.Size(208, 22)
        Me.開くToolStripMenuItem.Text = "ファイルを開く"
        '
        'Control1ToolStripMenuItem
        '
        Me.Control1ToolStripMenuItem.Name = "Control1ToolStripMenuItem"
        Me.Control1ToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.Control1ToolStripMenuItem.Text = "Control1"
        '
        'Control2ToolStripMenuItem
        '
        Me.Control2ToolStripMenuItem.Name = "Control2ToolStripMenuItem"
        Me.Control2ToolStripMenuItem.Size = New System.Drawing.Size(125, 22)
        Me.Control2ToolStripMenuItem.Text = "Control2"
        '
        'ToolStripFileAppClose
        '
        Me.ToolStripFileAppClose.Name = "ToolStripFileAppClose"
        Me.ToolStripFileAppClose.Size = New System.Drawing.Size(208, 22)
        Me.ToolStripFileAppClose.Text = "アプリケーションの終了"
        '
        'ToolStripHelp
        '
        Me.ToolStripHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripHelpVersion})
        Me.ToolStripHelp.Name = "ToolStripHelp"
        Me.ToolStripHelp.Size = New System.Drawing.Size(56, 22)
        Me.ToolStripHelp.Text = "ヘルプ"
        '
        'ToolStripHelpVersion
        '
        Me.ToolStripHelpVersion.Name = "ToolStripHelpVersion"
        Me.ToolStripHelpVersion.Size = New System.Drawing.Size(160, 22)
        Me.ToolStripHelpVersion.Text = "バージョン情報"
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.AllowDrop = True
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(7, 15)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(415, 388)
        Me.AxWindowsMediaPlayer1.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 414)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(42, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "コマ送り"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 443)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 12)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "通過タイム"
        '
        'Button1_m05
        '
        Me.Button1_m05.Location = New System.Drawing.Point(86, 409)
        Me.Button1_m05.Name = "Button1_m05"
        Me.Button1_m05.Size = New System.Drawing.Size(40, 23)
        Me.Button1_m05.TabIndex = 5
        Me.Button1_m05.Text = "-0.5"
        Me.Button1_m05.UseVisualStyleBackColor = True
        '
        'Button1_m01
        '
        Me.Button1_m01.Location = New System.Drawing.Point(127, 409)
        Me.Button1_m01.Name = "Button1_m01"
        Me.Button1_m01.Size = New System.Drawing.Size(40, 23)
        Me.Button1_m01.TabIndex = 6
        Me.Button1_m01.Text = "-0.1"
        Me.Button1_m01.UseVisualStyleBackColor = True
        '
        'Button1_m005
        '
        Me.Button1_m005.Location = New System.Drawing.Point(168, 409)
        Me.Button1_m005.Name = "Button1_m005"
        Me.Button1_m005.Size = New System.Drawing.Size(45, 23)
        Me.Button1_m005.TabIndex = 7
        Me.Button1_m005.Text = "-0.05"
        Me.Button1_m005.UseVisualStyleBackColor = True
        '
        'Button1_p005
        '
        Me.Button1_p005.Location = New System.Drawing.Point(230, 409)
        Me.Button1_p005.Name = "Button1_p005"
        Me.Button1_p005.Size = New System.Drawing.Size(45, 23)
        Me.Button1_p005.TabIndex = 8
        Me.Button1_p005.Text = "+0.05"
        Me.Button1_p005.UseVisualStyleBackColor = True
        '
        'Button1_p01
        '
        Me.Button1_p01.Location = New System.Drawing.Point(276, 409)
        Me.Button1_p01.Name = "Button1_p01"
        Me.Button1_p01.Size = New System.Drawing.Size(40, 23)
        Me.Button1_p01.TabIndex = 9
        Me.Button1_p01.Text = "+0.1"
        Me.Button1_p01.UseVisualStyleBackColor = True
        '
        'Button1_p05
        '
        Me.Button1_p05.Location = New System.Drawing.Point(317, 409)
        Me.Button1_p05.Name = "Button1_p05"
        Me.Button1_p05.Size = New System.Drawing.Size(40, 23)
        Me.Button1_p05.TabIndex = 10
        Me.Button1_p05.Text = "+0.5"
        Me.Button1_p05.UseVisualStyleBackColor = True
        '
        'SetSector1
        '
        Me.SetSector1.Location = New System.Drawing.Point(230, 438)
        Me.SetSector1.Name = "SetSector1"
        Me.SetSector1.Size = New System.Drawing.Size(106, 23)
        Me.SetSector1.TabIndex = 11
        Me.SetSector1.Text = "Set Sector Time"
        Me.SetSector1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.GroupBox1.Controls.Add(Me.TimeTextBox1)
        Me.GroupBox1.Controls.Add(Me.ButtonOpenFile1)
        Me.GroupBox1.Controls.Add(Me.SetSector1)
        Me.GroupBox1.Controls.Add(Me.Button1_p05)
        Me.GroupBox1.Controls.Add(Me.Button1_p01)
        Me.GroupBox1.Controls.Add(Me.Button1_p005)
        Me.GroupBox1.Controls.Add(Me.Button1_m005)
        Me.GroupBox1.Controls.Add(Me.Button1_m01)
        Me.GroupBox1.Controls.Add(Me.Button1_m05)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 27)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(428, 467)
        Me.GroupBox1.TabIndex = 10
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Control1"
        '
        'TimeTextBox1
        '
        Me.TimeTextBox1.BackColor = System.Drawing.Color.White
        Me.TimeTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeTextBox1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TimeTextBox1.Location = New System.Drawing.Point(86, 437)
        Me.TimeTextBox1.Name = "TimeTextBox1"
        Me.TimeTextBox1.ReadOnly = True
        Me.TimeTextBox1.Size = New System.Drawing.Size(85, 23)
        Me.TimeTextBox1.TabIndex = 22
        Me.TimeTextBox1.Text = "0"
        Me.TimeTextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonOpenFile1
        '
        Me.ButtonOpenFile1.Location = New System.Drawing.Point(366, 438)
        Me.ButtonOpenFile1.Name = "ButtonOpenFile1"
        Me.ButtonOpenFile1.Size = New System.Drawing.Size(48, 23)
        Me.ButtonOpenFile1.TabIndex = 12
        Me.ButtonOpenFile1.Text = "File"
        Me.ButtonOpenFile1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RateEnabled)
        Me.GroupBox3.Controls.Add(Me.TimeTextBox0)
        Me.GroupBox3.Controls.Add(Me.ButtonSetStart)
        Me.GroupBox3.Controls.Add(Me.RadioButton2)
        Me.GroupBox3.Controls.Add(Me.RadioButton1)
        Me.GroupBox3.Controls.Add(Me.Button0_p05)
        Me.GroupBox3.Controls.Add(Me.Button0_p01)
        Me.GroupBox3.Controls.Add(Me.Button0_p005)
        Me.GroupBox3.Controls.Add(Me.Button0_m005)
        Me.GroupBox3.Controls.Add(Me.Button0_m01)
        Me.GroupBox3.Controls.Add(Me.Button0_m05)
        Me.GroupBox3.Controls.Add(Me.ButtonStop)
        Me.GroupBox3.Controls.Add(Me.ButtonPlay)
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 499)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(428, 150)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Main Control"
        '
        'RateEnabled
        '
        Me.RateEnabled.AutoSize = True
        Me.RateEnabled.Location = New System.Drawing.Point(290, 93)
        Me.RateEnabled.Name = "RateEnabled"
        Me.RateEnabled.Size = New System.Drawing.Size(45, 12)
        Me.RateEnabled.TabIndex = 22
        Me.RateEnabled.Text = "　　　　　"
        '
        'TimeTextBox0
        '
        Me.TimeTextBox0.BackColor = System.Drawing.Color.White
        Me.TimeTextBox0.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeTextBox0.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TimeTextBox0.Location = New System.Drawing.Point(180, 17)
        Me.TimeTextBox0.Name = "TimeTextBox0"
        Me.TimeTextBox0.ReadOnly = True
        Me.TimeTextBox0.Size = New System.Drawing.Size(85, 23)
        Me.TimeTextBox0.TabIndex = 21
        Me.TimeTextBox0.Text = "0"
        Me.TimeTextBox0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonSetStart
        '
        Me.ButtonSetStart.Cursor = System.Windows.Forms.Cursors.Default
        Me.ButtonSetStart.Location = New System.Drawing.Point(292, 18)
        Me.ButtonSetStart.Name = "ButtonSetStart"
        Me.ButtonSetStart.Size = New System.Drawing.Size(96, 23)
        Me.ButtonSetStart.TabIndex = 20
        Me.ButtonSetStart.Text = "Set Start Pos."
        Me.ButtonSetStart.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(292, 72)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(73, 16)
        Me.RadioButton2.TabIndex = 18
        Me.RadioButton2.Text = "1/2 スロー"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(292, 50)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(82, 16)
        Me.RadioButton1.TabIndex = 17
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "1/1 ノーマル"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Button0_p05
        '
        Me.Button0_p05.Location = New System.Drawing.Point(230, 115)
        Me.Button0_p05.Name = "Button0_p05"
        Me.Button0_p05.Size = New System.Drawing.Size(40, 23)
        Me.Button0_p05.TabIndex = 16
        Me.Button0_p05.Text = "+0.5"
        Me.Button0_p05.UseVisualStyleBackColor = True
        '
        'Button0_p01
        '
        Me.Button0_p01.Location = New System.Drawing.Point(189, 115)
        Me.Button0_p01.Name = "Button0_p01"
        Me.Button0_p01.Size = New System.Drawing.Size(40, 23)
        Me.Button0_p01.TabIndex = 15
        Me.Button0_p01.Text = "+0.1"
        Me.Button0_p01.UseVisualStyleBackColor = True
        '
        'Button0_p005
        '
        Me.Button0_p005.Location = New System.Drawing.Point(143, 115)
        Me.Button0_p005.Name = "Button0_p005"
        Me.Button0_p005.Size = New System.Drawing.Size(45, 23)
        Me.Button0_p005.TabIndex = 14
        Me.Button0_p005.Text = "+0.05"
        Me.Button0_p005.UseVisualStyleBackColor = True
        '
        'Button0_m005
        '
        Me.Button0_m005.Location = New System.Drawing.Point(88, 115)
        Me.Button0_m005.Name = "Button0_m005"
        Me.Button0_m005.Size = New System.Drawing.Size(45, 23)
        Me.Button0_m005.TabIndex = 13
        Me.Button0_m005.Text = "-0.05"
        Me.Button0_m005.UseVisualStyleBackColor = True
        '
        'Button0_m01
        '
        Me.Button0_m01.Location = New System.Drawing.Point(47, 115)
        Me.Button0_m01.Name = "Button0_m01"
        Me.Button0_m01.Size = New System.Drawing.Size(40, 23)
        Me.Button0_m01.TabIndex = 12
        Me.Button0_m01.Text = "-0.1"
        Me.Button0_m01.UseVisualStyleBackColor = True
        '
        'Button0_m05
        '
        Me.Button0_m05.Location = New System.Drawing.Point(6, 115)
        Me.Button0_m05.Name = "Button0_m05"
        Me.Button0_m05.Size = New System.Drawing.Size(40, 23)
        Me.Button0_m05.TabIndex = 11
        Me.Button0_m05.Text = "-0.5"
        Me.Button0_m05.UseVisualStyleBackColor = True
        '
        'ButtonStop
        '
        Me.ButtonStop.Location = New System.Drawing.Point(180, 50)
        Me.ButtonStop.Name = "ButtonStop"
        Me.ButtonStop.Size = New System.Drawing.Size(57, 54)
        Me.ButtonStop.TabIndex = 2
        Me.ButtonStop.Text = "STOP"
        Me.ButtonStop.UseVisualStyleBackColor = True
        '
        'ButtonPlay
        '
        Me.ButtonPlay.Location = New System.Drawing.Point(6, 50)
        Me.ButtonPlay.Name = "ButtonPlay"
        Me.ButtonPlay.Size = New System.Drawing.Size(165, 54)
        Me.ButtonPlay.TabIndex = 1
        Me.ButtonPlay.Text = "PLAY"
        Me.ButtonPlay.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.White
        Me.ComboBox1.DisplayMember = "1"
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"Sector 1", "Sector 2", "Sector 3", "Sector 4", "Sector 5", "Sector 6", "Sector 7", "Sector 8", "Sector 9", "Sector 10", "Sector 11", "Sector 12"})
        Me.ComboBox1.Location = New System.Drawing.Point(6, 18)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(165, 20)
        Me.ComboBox1.TabIndex = 1
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Panel2)
        Me.GroupBox4.Location = New System.Drawing.Point(446, 499)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(428, 150)
        Me.GroupBox4.TabIndex = 11
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Time"
        '
        'Panel2
        '
        Me.Panel2.AutoScroll = True
        Me.Panel2.Controls.Add(Me.Label2_12)
        Me.Panel2.Controls.Add(Me.Label2_11)
        Me.Panel2.Controls.Add(Me.Label2_10)
        Me.Panel2.Controls.Add(Me.Label2_9)
        Me.Panel2.Controls.Add(Me.Label2_8)
        Me.Panel2.Controls.Add(Me.Label2_7)
        Me.Panel2.Controls.Add(Me.Label1_12)
        Me.Panel2.Controls.Add(Me.Label1_11)
        Me.Panel2.Controls.Add(Me.Label1_10)
        Me.Panel2.Controls.Add(Me.Label1_7)
        Me.Panel2.Controls.Add(Me.Label1_9)
        Me.Panel2.Controls.Add(Me.Label1_8)
        Me.Panel2.Controls.Add(Me.SecText2_12)
        Me.Panel2.Controls.Add(Me.SecText1_12)
        Me.Panel2.Controls.Add(Me.SecText2_11)
        Me.Panel2.Controls.Add(Me.SecText1_11)
        Me.Panel2.Controls.Add(Me.SecText2_10)
        Me.Panel2.Controls.Add(Me.SecText2_9)
        Me.Panel2.Controls.Add(Me.SecText2_8)
        Me.Panel2.Controls.Add(Me.SecText2_7)
        Me.Panel2.Controls.Add(Me.SecText1_10)
        Me.Panel2.Controls.Add(Me.SecText1_9)
        Me.Panel2.Controls.Add(Me.SecText1_8)
        Me.Panel2.Controls.Add(Me.SecText1_7)
        Me.Panel2.Controls.Add(Me.Label2_6)
        Me.Panel2.Controls.Add(Me.Label2_5)
        Me.Panel2.Controls.Add(Me.Label2_4)
        Me.Panel2.Controls.Add(Me.Label2_3)
        Me.Panel2.Controls.Add(Me.Label2_2)
        Me.Panel2.Controls.Add(Me.Label2_1)
        Me.Panel2.Controls.Add(Me.Label1_6)
        Me.Panel2.Controls.Add(Me.Label1_5)
        Me.Panel2.Controls.Add(Me.Label1_4)
        Me.Panel2.Controls.Add(Me.Label1_1)
        Me.Panel2.Controls.Add(Me.Label1_3)
        Me.Panel2.Controls.Add(Me.Label1_2)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.Label14)
        Me.Panel2.Controls.Add(Me.Label15)
        Me.Panel2.Controls.Add(Me.Label16)
        Me.Panel2.Controls.Add(Me.Label17)
        Me.Panel2.Controls.Add(Me.Label18)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.SecText2_6)
        Me.Panel2.Controls.Add(Me.SecText2_5)
        Me.Panel2.Controls.Add(Me.SecText2_4)
        Me.Panel2.Controls.Add(Me.SecText2_3)
        Me.Panel2.Controls.Add(Me.SecText2_2)
        Me.Panel2.Controls.Add(Me.SecText2_1)
        Me.Panel2.Controls.Add(Me.SecText2_0)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.SecText1_6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.SecText1_5)
        Me.Panel2.Controls.Add(Me.SecText1_4)
        Me.Panel2.Controls.Add(Me.SecText1_3)
        Me.Panel2.Controls.Add(Me.SecText1_2)
        Me.Panel2.Controls.Add(Me.SecText1_1)
        Me.Panel2.Controls.Add(Me.SecText1_0)
        Me.Panel2.Location = New System.Drawing.Point(6, 10)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(416, 134)
        Me.Panel2.TabIndex = 0
        '
        'Label2_12
        '
        Me.Label2_12.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2_12.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label2_12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_12.Location = New System.Drawing.Point(297, 236)
        Me.Label2_12.Name = "Label2_12"
        Me.Label2_12.Size = New System.Drawing.Size(58, 16)
        Me.Label2_12.TabIndex = 149
        Me.Label2_12.Text = "Sector 12"
        Me.Label2_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_12.UseWaitCursor = True
        '
        'Label2_11
        '
        Me.Label2_11.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2_11.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label2_11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_11.Location = New System.Drawing.Point(297, 217)
        Me.Label2_11.Name = "Label2_11"
        Me.Label2_11.Size = New System.Drawing.Size(58, 16)
        Me.Label2_11.TabIndex = 148
        Me.Label2_11.Text = "Sector 11"
        Me.Label2_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_11.UseWaitCursor = True
        '
        'Label2_10
        '
        Me.Label2_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2_10.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label2_10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_10.Location = New System.Drawing.Point(297, 199)
        Me.Label2_10.Name = "Label2_10"
        Me.Label2_10.Size = New System.Drawing.Size(58, 16)
        Me.Label2_10.TabIndex = 147
        Me.Label2_10.Text = "Sector 10"
        Me.Label2_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_10.UseWaitCursor = True
        '
        'Label2_9
        '
        Me.Label2_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2_9.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label2_9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_9.Location = New System.Drawing.Point(297, 180)
        Me.Label2_9.Name = "Label2_9"
        Me.Label2_9.Size = New System.Drawing.Size(58, 16)
        Me.Label2_9.TabIndex = 146
        Me.Label2_9.Text = "Sector 9"
        Me.Label2_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_9.UseWaitCursor = True
        '
        'Label2_8
        '
        Me.Label2_8.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2_8.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label2_8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_8.Location = New System.Drawing.Point(297, 162)
        Me.Label2_8.Name = "Label2_8"
        Me.Label2_8.Size = New System.Drawing.Size(58, 16)
        Me.Label2_8.TabIndex = 145
        Me.Label2_8.Text = "Sector 8"
        Me.Label2_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_8.UseWaitCursor = True
        '
        'Label2_7
        '
        Me.Label2_7.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2_7.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label2_7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_7.Location = New System.Drawing.Point(297, 144)
        Me.Label2_7.Name = "Label2_7"
        Me.Label2_7.Size = New System.Drawing.Size(58, 16)
        Me.Label2_7.TabIndex = 144
        Me.Label2_7.Text = "Sector 7"
        Me.Label2_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_7.UseWaitCursor = True
        '
        'Label1_12
        '
        Me.Label1_12.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_12.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label1_12.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_12.Location = New System.Drawing.Point(234, 236)
        Me.Label1_12.Name = "Label1_12"
        Me.Label1_12.Size = New System.Drawing.Size(58, 16)
        Me.Label1_12.TabIndex = 143
        Me.Label1_12.Text = "Sector 12"
        Me.Label1_12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_12.UseWaitCursor = True
        '
        'Label1_11
        '
        Me.Label1_11.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_11.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label1_11.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_11.Location = New System.Drawing.Point(234, 217)
        Me.Label1_11.Name = "Label1_11"
        Me.Label1_11.Size = New System.Drawing.Size(58, 16)
        Me.Label1_11.TabIndex = 142
        Me.Label1_11.Text = "Sector 11"
        Me.Label1_11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_11.UseWaitCursor = True
        '
        'Label1_10
        '
        Me.Label1_10.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_10.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label1_10.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_10.Location = New System.Drawing.Point(234, 199)
        Me.Label1_10.Name = "Label1_10"
        Me.Label1_10.Size = New System.Drawing.Size(58, 16)
        Me.Label1_10.TabIndex = 141
        Me.Label1_10.Text = "Sector 10"
        Me.Label1_10.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_10.UseWaitCursor = True
        '
        'Label1_7
        '
        Me.Label1_7.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_7.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label1_7.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_7.Location = New System.Drawing.Point(234, 144)
        Me.Label1_7.Name = "Label1_7"
        Me.Label1_7.Size = New System.Drawing.Size(58, 16)
        Me.Label1_7.TabIndex = 138
        Me.Label1_7.Text = "Sector 7"
        Me.Label1_7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_7.UseWaitCursor = True
        '
        'Label1_9
        '
        Me.Label1_9.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_9.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label1_9.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_9.Location = New System.Drawing.Point(234, 180)
        Me.Label1_9.Name = "Label1_9"
        Me.Label1_9.Size = New System.Drawing.Size(58, 16)
        Me.Label1_9.TabIndex = 140
        Me.Label1_9.Text = "Sector 9"
        Me.Label1_9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_9.UseWaitCursor = True
        '
        'Label1_8
        '
        Me.Label1_8.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_8.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label1_8.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_8.Location = New System.Drawing.Point(234, 162)
        Me.Label1_8.Name = "Label1_8"
        Me.Label1_8.Size = New System.Drawing.Size(58, 16)
        Me.Label1_8.TabIndex = 139
        Me.Label1_8.Text = "Sector 8"
        Me.Label1_8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_8.UseWaitCursor = True
        '
        'SecText2_12
        '
        Me.SecText2_12.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText2_12.Location = New System.Drawing.Point(159, 240)
        Me.SecText2_12.Name = "SecText2_12"
        Me.SecText2_12.Size = New System.Drawing.Size(63, 19)
        Me.SecText2_12.TabIndex = 137
        Me.SecText2_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText2_12.UseWaitCursor = True
        '
        'SecText1_12
        '
        Me.SecText1_12.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText1_12.Location = New System.Drawing.Point(93, 240)
        Me.SecText1_12.Name = "SecText1_12"
        Me.SecText1_12.Size = New System.Drawing.Size(63, 19)
        Me.SecText1_12.TabIndex = 136
        Me.SecText1_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText1_12.UseWaitCursor = True
        '
        'SecText2_11
        '
        Me.SecText2_11.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText2_11.Location = New System.Drawing.Point(159, 222)
        Me.SecText2_11.Name = "SecText2_11"
        Me.SecText2_11.Size = New System.Drawing.Size(63, 19)
        Me.SecText2_11.TabIndex = 135
        Me.SecText2_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText2_11.UseWaitCursor = True
        '
        'SecText1_11
        '
        Me.SecText1_11.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText1_11.Location = New System.Drawing.Point(93, 222)
        Me.SecText1_11.Name = "SecText1_11"
        Me.SecText1_11.Size = New System.Drawing.Size(63, 19)
        Me.SecText1_11.TabIndex = 134
        Me.SecText1_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText1_11.UseWaitCursor = True
        '
        'SecText2_10
        '
        Me.SecText2_10.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText2_10.Location = New System.Drawing.Point(159, 204)
        Me.SecText2_10.Name = "SecText2_10"
        Me.SecText2_10.Size = New System.Drawing.Size(63, 19)
        Me.SecText2_10.TabIndex = 133
        Me.SecText2_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText2_10.UseWaitCursor = True
        '
        'SecText2_9
        '
        Me.SecText2_9.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText2_9.Location = New System.Drawing.Point(159, 186)
        Me.SecText2_9.Name = "SecText2_9"
        Me.SecText2_9.Size = New System.Drawing.Size(63, 19)
        Me.SecText2_9.TabIndex = 132
        Me.SecText2_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText2_9.UseWaitCursor = True
        '
        'SecText2_8
        '
        Me.SecText2_8.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText2_8.Location = New System.Drawing.Point(159, 168)
        Me.SecText2_8.Name = "SecText2_8"
        Me.SecText2_8.Size = New System.Drawing.Size(63, 19)
        Me.SecText2_8.TabIndex = 131
        Me.SecText2_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText2_8.UseWaitCursor = True
        '
        'SecText2_7
        '
        Me.SecText2_7.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText2_7.Location = New System.Drawing.Point(159, 150)
        Me.SecText2_7.Name = "SecText2_7"
        Me.SecText2_7.Size = New System.Drawing.Size(63, 19)
        Me.SecText2_7.TabIndex = 130
        Me.SecText2_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText2_7.UseWaitCursor = True
        '
        'SecText1_10
        '
        Me.SecText1_10.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText1_10.Location = New System.Drawing.Point(93, 204)
        Me.SecText1_10.Name = "SecText1_10"
        Me.SecText1_10.Size = New System.Drawing.Size(63, 19)
        Me.SecText1_10.TabIndex = 129
        Me.SecText1_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText1_10.UseWaitCursor = True
        '
        'SecText1_9
        '
        Me.SecText1_9.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText1_9.Location = New System.Drawing.Point(93, 186)
        Me.SecText1_9.Name = "SecText1_9"
        Me.SecText1_9.Size = New System.Drawing.Size(63, 19)
        Me.SecText1_9.TabIndex = 128
        Me.SecText1_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText1_9.UseWaitCursor = True
        '
        'SecText1_8
        '
        Me.SecText1_8.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText1_8.Location = New System.Drawing.Point(93, 168)
        Me.SecText1_8.Name = "SecText1_8"
        Me.SecText1_8.Size = New System.Drawing.Size(63, 19)
        Me.SecText1_8.TabIndex = 127
        Me.SecText1_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText1_8.UseWaitCursor = True
        '
        'SecText1_7
        '
        Me.SecText1_7.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText1_7.Location = New System.Drawing.Point(93, 150)
        Me.SecText1_7.Name = "SecText1_7"
        Me.SecText1_7.Size = New System.Drawing.Size(63, 19)
        Me.SecText1_7.TabIndex = 126
        Me.SecText1_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText1_7.UseWaitCursor = True
        '
        'Label2_6
        '
        Me.Label2_6.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2_6.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label2_6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_6.Location = New System.Drawing.Point(297, 126)
        Me.Label2_6.Name = "Label2_6"
        Me.Label2_6.Size = New System.Drawing.Size(58, 16)
        Me.Label2_6.TabIndex = 119
        Me.Label2_6.Text = "Sector 6"
        Me.Label2_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_6.UseWaitCursor = True
        '
        'Label2_5
        '
        Me.Label2_5.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2_5.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label2_5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_5.Location = New System.Drawing.Point(297, 107)
        Me.Label2_5.Name = "Label2_5"
        Me.Label2_5.Size = New System.Drawing.Size(58, 16)
        Me.Label2_5.TabIndex = 118
        Me.Label2_5.Text = "Sector 5"
        Me.Label2_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_5.UseWaitCursor = True
        '
        'Label2_4
        '
        Me.Label2_4.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2_4.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label2_4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_4.Location = New System.Drawing.Point(297, 89)
        Me.Label2_4.Name = "Label2_4"
        Me.Label2_4.Size = New System.Drawing.Size(58, 16)
        Me.Label2_4.TabIndex = 117
        Me.Label2_4.Text = "Sector 4"
        Me.Label2_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_4.UseWaitCursor = True
        '
        'Label2_3
        '
        Me.Label2_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2_3.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label2_3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_3.Location = New System.Drawing.Point(297, 70)
        Me.Label2_3.Name = "Label2_3"
        Me.Label2_3.Size = New System.Drawing.Size(58, 16)
        Me.Label2_3.TabIndex = 116
        Me.Label2_3.Text = "Sector 3"
        Me.Label2_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_3.UseWaitCursor = True
        '
        'Label2_2
        '
        Me.Label2_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2_2.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label2_2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_2.Location = New System.Drawing.Point(297, 52)
        Me.Label2_2.Name = "Label2_2"
        Me.Label2_2.Size = New System.Drawing.Size(58, 16)
        Me.Label2_2.TabIndex = 115
        Me.Label2_2.Text = "Sector 2"
        Me.Label2_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_2.UseWaitCursor = True
        '
        'Label2_1
        '
        Me.Label2_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label2_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2_1.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label2_1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_1.Location = New System.Drawing.Point(297, 34)
        Me.Label2_1.Name = "Label2_1"
        Me.Label2_1.Size = New System.Drawing.Size(58, 16)
        Me.Label2_1.TabIndex = 114
        Me.Label2_1.Text = "Sector 1"
        Me.Label2_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label2_1.UseWaitCursor = True
        '
        'Label1_6
        '
        Me.Label1_6.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_6.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label1_6.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_6.Location = New System.Drawing.Point(234, 126)
        Me.Label1_6.Name = "Label1_6"
        Me.Label1_6.Size = New System.Drawing.Size(58, 16)
        Me.Label1_6.TabIndex = 113
        Me.Label1_6.Text = "Sector 6"
        Me.Label1_6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_6.UseWaitCursor = True
        '
        'Label1_5
        '
        Me.Label1_5.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_5.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label1_5.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_5.Location = New System.Drawing.Point(234, 107)
        Me.Label1_5.Name = "Label1_5"
        Me.Label1_5.Size = New System.Drawing.Size(58, 16)
        Me.Label1_5.TabIndex = 112
        Me.Label1_5.Text = "Sector 5"
        Me.Label1_5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_5.UseWaitCursor = True
        '
        'Label1_4
        '
        Me.Label1_4.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_4.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label1_4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_4.Location = New System.Drawing.Point(234, 89)
        Me.Label1_4.Name = "Label1_4"
        Me.Label1_4.Size = New System.Drawing.Size(58, 16)
        Me.Label1_4.TabIndex = 111
        Me.Label1_4.Text = "Sector 4"
        Me.Label1_4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_4.UseWaitCursor = True
        '
        'Label1_1
        '
        Me.Label1_1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_1.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label1_1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_1.Location = New System.Drawing.Point(234, 34)
        Me.Label1_1.Name = "Label1_1"
        Me.Label1_1.Size = New System.Drawing.Size(58, 16)
        Me.Label1_1.TabIndex = 108
        Me.Label1_1.Text = "Sector 1"
        Me.Label1_1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_1.UseWaitCursor = True
        '
        'Label1_3
        '
        Me.Label1_3.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_3.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label1_3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_3.Location = New System.Drawing.Point(234, 70)
        Me.Label1_3.Name = "Label1_3"
        Me.Label1_3.Size = New System.Drawing.Size(58, 16)
        Me.Label1_3.TabIndex = 110
        Me.Label1_3.Text = "Sector 3"
        Me.Label1_3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_3.UseWaitCursor = True
        '
        'Label1_2
        '
        Me.Label1_2.BackColor = System.Drawing.SystemColors.Control
        Me.Label1_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1_2.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label1_2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_2.Location = New System.Drawing.Point(234, 52)
        Me.Label1_2.Name = "Label1_2"
        Me.Label1_2.Size = New System.Drawing.Size(58, 16)
        Me.Label1_2.TabIndex = 109
        Me.Label1_2.Text = "Sector 2"
        Me.Label1_2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label1_2.UseWaitCursor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label13.Location = New System.Drawing.Point(33, 238)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(54, 12)
        Me.Label13.TabIndex = 125
        Me.Label13.Text = "Sector 12"
        Me.Label13.UseWaitCursor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label14.Location = New System.Drawing.Point(33, 219)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(54, 12)
        Me.Label14.TabIndex = 124
        Me.Label14.Text = "Sector 11"
        Me.Label14.UseWaitCursor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label15.Location = New System.Drawing.Point(33, 201)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(54, 12)
        Me.Label15.TabIndex = 123
        Me.Label15.Text = "Sector 10"
        Me.Label15.UseWaitCursor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label16.Location = New System.Drawing.Point(33, 182)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(48, 12)
        Me.Label16.TabIndex = 122
        Me.Label16.Text = "Sector 9"
        Me.Label16.UseWaitCursor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label17.Location = New System.Drawing.Point(33, 164)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 12)
        Me.Label17.TabIndex = 121
        Me.Label17.Text = "Sector 8"
        Me.Label17.UseWaitCursor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label18.Location = New System.Drawing.Point(33, 146)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 12)
        Me.Label18.TabIndex = 120
        Me.Label18.Text = "Sector 7"
        Me.Label18.UseWaitCursor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label12.Location = New System.Drawing.Point(268, 7)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(56, 12)
        Me.Label12.TabIndex = 107
        Me.Label12.Text = "区間タイム"
        Me.Label12.UseWaitCursor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label11.Location = New System.Drawing.Point(33, 128)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 12)
        Me.Label11.TabIndex = 106
        Me.Label11.Text = "Sector 6"
        Me.Label11.UseWaitCursor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label10.Location = New System.Drawing.Point(33, 109)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(48, 12)
        Me.Label10.TabIndex = 105
        Me.Label10.Text = "Sector 5"
        Me.Label10.UseWaitCursor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label9.Location = New System.Drawing.Point(33, 91)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(48, 12)
        Me.Label9.TabIndex = 104
        Me.Label9.Text = "Sector 4"
        Me.Label9.UseWaitCursor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label8.Location = New System.Drawing.Point(33, 72)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 12)
        Me.Label8.TabIndex = 103
        Me.Label8.Text = "Sector 3"
        Me.Label8.UseWaitCursor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label7.Location = New System.Drawing.Point(33, 54)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(48, 12)
        Me.Label7.TabIndex = 102
        Me.Label7.Text = "Sector 2"
        Me.Label7.UseWaitCursor = True
        '
        'SecText2_6
        '
        Me.SecText2_6.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText2_6.Location = New System.Drawing.Point(159, 132)
        Me.SecText2_6.Name = "SecText2_6"
        Me.SecText2_6.Size = New System.Drawing.Size(63, 19)
        Me.SecText2_6.TabIndex = 101
        Me.SecText2_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText2_6.UseWaitCursor = True
        '
        'SecText2_5
        '
        Me.SecText2_5.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText2_5.Location = New System.Drawing.Point(159, 114)
        Me.SecText2_5.Name = "SecText2_5"
        Me.SecText2_5.Size = New System.Drawing.Size(63, 19)
        Me.SecText2_5.TabIndex = 100
        Me.SecText2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText2_5.UseWaitCursor = True
        '
        'SecText2_4
        '
        Me.SecText2_4.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText2_4.Location = New System.Drawing.Point(159, 96)
        Me.SecText2_4.Name = "SecText2_4"
        Me.SecText2_4.Size = New System.Drawing.Size(63, 19)
        Me.SecText2_4.TabIndex = 99
        Me.SecText2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText2_4.UseWaitCursor = True
        '
        'SecText2_3
        '
        Me.SecText2_3.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText2_3.Location = New System.Drawing.Point(159, 78)
        Me.SecText2_3.Name = "SecText2_3"
        Me.SecText2_3.Size = New System.Drawing.Size(63, 19)
        Me.SecText2_3.TabIndex = 98
        Me.SecText2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText2_3.UseWaitCursor = True
        '
        'SecText2_2
        '
        Me.SecText2_2.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText2_2.Location = New System.Drawing.Point(159, 60)
        Me.SecText2_2.Name = "SecText2_2"
        Me.SecText2_2.Size = New System.Drawing.Size(63, 19)
        Me.SecText2_2.TabIndex = 97
        Me.SecText2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText2_2.UseWaitCursor = True
        '
        'SecText2_1
        '
        Me.SecText2_1.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText2_1.Location = New System.Drawing.Point(159, 42)
        Me.SecText2_1.Name = "SecText2_1"
        Me.SecText2_1.Size = New System.Drawing.Size(63, 19)
        Me.SecText2_1.TabIndex = 96
        Me.SecText2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText2_1.UseWaitCursor = True
        '
        'SecText2_0
        '
        Me.SecText2_0.BackColor = System.Drawing.Color.White
        Me.SecText2_0.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText2_0.ForeColor = System.Drawing.Color.Black
        Me.SecText2_0.Location = New System.Drawing.Point(159, 24)
        Me.SecText2_0.Name = "SecText2_0"
        Me.SecText2_0.ReadOnly = True
        Me.SecText2_0.Size = New System.Drawing.Size(63, 19)
        Me.SecText2_0.TabIndex = 95
        Me.SecText2_0.Text = "0"
        Me.SecText2_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText2_0.UseWaitCursor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label6.Location = New System.Drawing.Point(33, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(48, 12)
        Me.Label6.TabIndex = 94
        Me.Label6.Text = "Sector 1"
        Me.Label6.UseWaitCursor = True
        '
        'SecText1_6
        '
        Me.SecText1_6.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText1_6.Location = New System.Drawing.Point(93, 132)
        Me.SecText1_6.Name = "SecText1_6"
        Me.SecText1_6.Size = New System.Drawing.Size(63, 19)
        Me.SecText1_6.TabIndex = 93
        Me.SecText1_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText1_6.UseWaitCursor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Label5.Location = New System.Drawing.Point(129, 7)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 12)
        Me.Label5.TabIndex = 92
        Me.Label5.Text = "通過タイム"
        Me.Label5.UseWaitCursor = True
        '
        'SecText1_5
        '
        Me.SecText1_5.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText1_5.Location = New System.Drawing.Point(93, 114)
        Me.SecText1_5.Name = "SecText1_5"
        Me.SecText1_5.Size = New System.Drawing.Size(63, 19)
        Me.SecText1_5.TabIndex = 91
        Me.SecText1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText1_5.UseWaitCursor = True
        '
        'SecText1_4
        '
        Me.SecText1_4.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText1_4.Location = New System.Drawing.Point(93, 96)
        Me.SecText1_4.Name = "SecText1_4"
        Me.SecText1_4.Size = New System.Drawing.Size(63, 19)
        Me.SecText1_4.TabIndex = 90
        Me.SecText1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText1_4.UseWaitCursor = True
        '
        'SecText1_3
        '
        Me.SecText1_3.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText1_3.Location = New System.Drawing.Point(93, 78)
        Me.SecText1_3.Name = "SecText1_3"
        Me.SecText1_3.Size = New System.Drawing.Size(63, 19)
        Me.SecText1_3.TabIndex = 89
        Me.SecText1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText1_3.UseWaitCursor = True
        '
        'SecText1_2
        '
        Me.SecText1_2.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText1_2.Location = New System.Drawing.Point(93, 60)
        Me.SecText1_2.Name = "SecText1_2"
        Me.SecText1_2.Size = New System.Drawing.Size(63, 19)
        Me.SecText1_2.TabIndex = 88
        Me.SecText1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText1_2.UseWaitCursor = True
        '
        'SecText1_1
        '
        Me.SecText1_1.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText1_1.Location = New System.Drawing.Point(93, 42)
        Me.SecText1_1.Name = "SecText1_1"
        Me.SecText1_1.Size = New System.Drawing.Size(63, 19)
        Me.SecText1_1.TabIndex = 87
        Me.SecText1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText1_1.UseWaitCursor = True
        '
        'SecText1_0
        '
        Me.SecText1_0.BackColor = System.Drawing.Color.White
        Me.SecText1_0.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.SecText1_0.ForeColor = System.Drawing.Color.Black
        Me.SecText1_0.Location = New System.Drawing.Point(93, 24)
        Me.SecText1_0.Name = "SecText1_0"
        Me.SecText1_0.ReadOnly = True
        Me.SecText1_0.Size = New System.Drawing.Size(63, 19)
        Me.SecText1_0.TabIndex = 86
        Me.SecText1_0.Text = "0"
        Me.SecText1_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.SecText1_0.UseWaitCursor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.AxWindowsMediaPlayer2)
        Me.GroupBox2.Controls.Add(Me.TimeTextBox2)
        Me.GroupBox2.Controls.Add(Me.ButtonOpenFile2)
        Me.GroupBox2.Controls.Add(Me.SetSector2)
        Me.GroupBox2.Controls.Add(Me.Button2_p05)
        Me.GroupBox2.Controls.Add(Me.Button2_p01)
        Me.GroupBox2.Controls.Add(Me.Button2_p005)
        Me.GroupBox2.Controls.Add(Me.Button2_m005)
        Me.GroupBox2.Controls.Add(Me.Button2_m01)
        Me.GroupBox2.Controls.Add(Me.Button2_m05)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Location = New System.Drawing.Point(446, 27)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(428, 467)
        Me.GroupBox2.TabIndex = 12
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Control2"
        '
        'AxWindowsMediaPlayer2
        '
        Me.AxWindowsMediaPlayer2.AllowDrop = True
        Me.AxWindowsMediaPlayer2.Enabled = True
        Me.AxWindowsMediaPlayer2.Location = New System.Drawing.Point(7, 15)
        Me.AxWindowsMediaPlayer2.Name = "AxWindowsMediaPlayer2"
        Me.AxWindowsMediaPlayer2.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer2.Size = New System.Drawing.Size(415, 388)
        Me.AxWindowsMediaPlayer2.TabIndex = 1
        '
        'TimeTextBox2
        '
        Me.TimeTextBox2.BackColor = System.Drawing.Color.White
        Me.TimeTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TimeTextBox2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TimeTextBox2.Location = New System.Drawing.Point(86, 437)
        Me.TimeTextBox2.Name = "TimeTextBox2"
        Me.TimeTextBox2.ReadOnly = True
        Me.TimeTextBox2.Size = New System.Drawing.Size(85, 23)
        Me.TimeTextBox2.TabIndex = 22
        Me.TimeTextBox2.Text = "0"
        Me.TimeTextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ButtonOpenFile2
        '
        Me.ButtonOpenFile2.Location = New System.Drawing.Point(366, 438)
        Me.ButtonOpenFile2.Name = "ButtonOpenFile2"
        Me.ButtonOpenFile2.Size = New System.Drawing.Size(48, 23)
        Me.ButtonOpenFile2.TabIndex = 12
        Me.ButtonOpenFile2.Text = "File"
        Me.ButtonOpenFile2.UseVisualStyleBackColor = True
        '
        'SetSector2
        '
        Me.SetSector2.Location = New System.Drawing.Point(230, 438)
        Me.SetSector2.Name = "SetSector2"
        Me.SetSector2.Size = New System.Drawing.Size(106, 23)
        Me.SetSector2.TabIndex = 11
        Me.SetSector2.Text = "Set Sector Time"
        Me.SetSector2.UseVisualStyleBackColor = True
        '
        'Button2_p05
        '
        Me.Button2_p05.Location = New System.Drawing.Point(317, 409)
        Me.Button2_p05.Name = "Button2_p05"
        Me.Button2_p05.Size = New System.Drawing.Size(40, 23)
        Me.Button2_p05.TabIndex = 10
        Me.Button2_p05.Text = "+0.5"
        Me.Button2_p05.UseVisualStyleBackColor = True
        '
        'Button2_p01
        '
        Me.Button2_p01.Location = New System.Drawing.Point(276, 409)
        Me.Button2_p01.Name = "Button2_p01"
        Me.Button2_p01.Size = New System.Drawing.Size(40, 23)
        Me.Button2_p01.TabIndex = 9
        Me.Button2_p01.Text = "+0.1"
        Me.Button2_p01.UseVisualStyleBackColor = True
        '
        'Button2_p005
        '
        Me.Button2_p005.Location = New System.Drawing.Point(230, 409)
        Me.Button2_p005.Name = "Button2_p005"
        Me.Button2_p005.Size = New System.Drawing.Size(45, 23)
        Me.Button2_p005.TabIndex = 8
        Me.Button2_p005.Text = "+0.05"
        Me.Button2_p005.UseVisualStyleBackColor = True
        '
        'Button2_m005
        '
        Me.Button2_m005.Location = New System.Drawing.Point(168, 409)
        Me.Button2_m005.Name = "Button2_m005"
        Me.Button2_m005.Size = New System.Drawing.Size(45, 23)
        Me.Button2_m005.TabIndex = 7
        Me.Button2_m005.Text = "-0.05"
        Me.Button2_m005.UseVisualStyleBackColor = True
        '
        'Button2_m01
        '
        Me.Button2_m01.Location = New System.Drawing.Point(127, 409)
        Me.Button2_m01.Name = "Button2_m01"
        Me.Button2_m01.Size = New System.Drawing.Size(40, 23)
        Me.Button2_m01.TabIndex = 6
        Me.Button2_m01.Text = "-0.1"
        Me.Button2_m01.UseVisualStyleBackColor = True
        '
        'Button2_m05
        '
        Me.Button2_m05.Location = New System.Drawing.Point(86, 409)
        Me.Button2_m05.Name = "Button2_m05"
        Me.Button2_m05.Size = New System.Drawing.Size(40, 23)
        Me.Button2_m05.TabIndex = 5
        Me.Button2_m05.Text = "-0.5"
        Me.Button2_m05.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(9, 443)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "通過タイム"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 414)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(42, 12)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "コマ送り"
        '
        'FSXForm
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(884, 661)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FSXForm"
        Me.Text = "FSX"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.AxWindowsMediaPlayer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
