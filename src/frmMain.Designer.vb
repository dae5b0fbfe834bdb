Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tpMain = New System.Windows.Forms.TabPage()
        Me.Panel13 = New System.Windows.Forms.Panel()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Panel12 = New System.Windows.Forms.Panel()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Panel10 = New System.Windows.Forms.Panel()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.tpTemizle = New System.Windows.Forms.TabPage()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tpSansurcu = New System.Windows.Forms.TabPage()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.HScrollBar1 = New System.Windows.Forms.HScrollBar()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tpKilit = New System.Windows.Forms.TabPage()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.tpUrunler = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.lbKOnlineVersion = New System.Windows.Forms.Label()
        Me.lbKUOnlineVersion = New System.Windows.Forms.Label()
        Me.lbPTOnlineVersion = New System.Windows.Forms.Label()
        Me.lbKVersion = New System.Windows.Forms.Label()
        Me.lbPTVersion = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.tpSYSInfo = New System.Windows.Forms.TabPage()
        Me.Label20 = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.lbVirtRAM = New System.Windows.Forms.Label()
        Me.lbPhyMem = New System.Windows.Forms.Label()
        Me.lbOSPlatform = New System.Windows.Forms.Label()
        Me.lbOSVersion = New System.Windows.Forms.Label()
        Me.lbOS = New System.Windows.Forms.Label()
        Me.tpShortcut = New System.Windows.Forms.TabPage()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.tpInternet = New System.Windows.Forms.TabPage()
        Me.Panel11 = New System.Windows.Forms.Panel()
        Me.ProgressBar3 = New System.Windows.Forms.PictureBox()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.tpSettings = New System.Windows.Forms.TabPage()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.tpTTS = New System.Windows.Forms.TabPage()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Panel7 = New System.Windows.Forms.Panel()
        Me.lbVersion = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.tpMain.SuspendLayout()
        Me.Panel13.SuspendLayout()
        Me.Panel12.SuspendLayout()
        Me.Panel10.SuspendLayout()
        Me.Panel9.SuspendLayout()
        Me.tpTemizle.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpSansurcu.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpKilit.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpUrunler.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.tpSYSInfo.SuspendLayout()
        Me.tpShortcut.SuspendLayout()
        Me.tpInternet.SuspendLayout()
        Me.Panel11.SuspendLayout()
        CType(Me.ProgressBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpSettings.SuspendLayout()
        Me.tpTTS.SuspendLayout()
        Me.Panel7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(4, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(200, 100)
        Me.Panel1.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(198, 98)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Clean"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label2)
        Me.Panel2.Location = New System.Drawing.Point(208, 26)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(200, 100)
        Me.Panel2.TabIndex = 0
        '
        'Label2
        '
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(198, 98)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Panel"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.Label3)
        Me.Panel3.Location = New System.Drawing.Point(414, 27)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(200, 100)
        Me.Panel3.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(198, 98)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Locker"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel4
        '
        Me.Panel4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel4.Controls.Add(Me.Label4)
        Me.Panel4.Location = New System.Drawing.Point(208, 134)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(200, 100)
        Me.Panel4.TabIndex = 0
        '
        'Label4
        '
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label4.Location = New System.Drawing.Point(0, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(198, 98)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "System Information"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel6
        '
        Me.Panel6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel6.Controls.Add(Me.Label5)
        Me.Panel6.Controls.Add(Me.Label6)
        Me.Panel6.Location = New System.Drawing.Point(414, 135)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(200, 100)
        Me.Panel6.TabIndex = 0
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.Label5.Location = New System.Drawing.Point(3, 1)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(25, 31)
        Me.Label5.TabIndex = 1
        Me.Label5.Text = "*"
        Me.Label5.Visible = False
        '
        'Label6
        '
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label6.Location = New System.Drawing.Point(0, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(198, 98)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Products,Website && Source Codes"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'TabControl1
        '
        Me.TabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabControl1.Controls.Add(Me.tpMain)
        Me.TabControl1.Controls.Add(Me.tpTemizle)
        Me.TabControl1.Controls.Add(Me.tpSansurcu)
        Me.TabControl1.Controls.Add(Me.tpKilit)
        Me.TabControl1.Controls.Add(Me.tpUrunler)
        Me.TabControl1.Controls.Add(Me.tpSYSInfo)
        Me.TabControl1.Controls.Add(Me.tpShortcut)
        Me.TabControl1.Controls.Add(Me.tpInternet)
        Me.TabControl1.Controls.Add(Me.tpSettings)
        Me.TabControl1.Controls.Add(Me.tpTTS)
        Me.TabControl1.Location = New System.Drawing.Point(-6, 6)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1040, 474)
        Me.TabControl1.TabIndex = 1
        '
        'tpMain
        '
        Me.tpMain.AutoScroll = True
        Me.tpMain.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.tpMain.Controls.Add(Me.Panel13)
        Me.tpMain.Controls.Add(Me.Panel12)
        Me.tpMain.Controls.Add(Me.Panel10)
        Me.tpMain.Controls.Add(Me.Panel9)
        Me.tpMain.Controls.Add(Me.Panel1)
        Me.tpMain.Controls.Add(Me.Panel6)
        Me.tpMain.Controls.Add(Me.Panel2)
        Me.tpMain.Controls.Add(Me.Panel3)
        Me.tpMain.Controls.Add(Me.Panel4)
        Me.tpMain.ForeColor = System.Drawing.Color.White
        Me.tpMain.Location = New System.Drawing.Point(4, 22)
        Me.tpMain.Name = "tpMain"
        Me.tpMain.Padding = New System.Windows.Forms.Padding(3)
        Me.tpMain.Size = New System.Drawing.Size(1032, 448)
        Me.tpMain.TabIndex = 0
        Me.tpMain.Text = "Main"
        '
        'Panel13
        '
        Me.Panel13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel13.Controls.Add(Me.Label49)
        Me.Panel13.Location = New System.Drawing.Point(4, 133)
        Me.Panel13.Name = "Panel13"
        Me.Panel13.Size = New System.Drawing.Size(200, 100)
        Me.Panel13.TabIndex = 1
        '
        'Label49
        '
        Me.Label49.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label49.Image = CType(resources.GetObject("Label49.Image"), System.Drawing.Image)
        Me.Label49.Location = New System.Drawing.Point(0, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(198, 98)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Text-To-Speech"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel12
        '
        Me.Panel12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel12.Controls.Add(Me.Label44)
        Me.Panel12.Location = New System.Drawing.Point(620, 136)
        Me.Panel12.Name = "Panel12"
        Me.Panel12.Size = New System.Drawing.Size(200, 100)
        Me.Panel12.TabIndex = 1
        '
        'Label44
        '
        Me.Label44.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label44.Image = CType(resources.GetObject("Label44.Image"), System.Drawing.Image)
        Me.Label44.Location = New System.Drawing.Point(0, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(198, 98)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "Settings"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel10
        '
        Me.Panel10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel10.Controls.Add(Me.Label36)
        Me.Panel10.Location = New System.Drawing.Point(619, 27)
        Me.Panel10.Name = "Panel10"
        Me.Panel10.Size = New System.Drawing.Size(200, 100)
        Me.Panel10.TabIndex = 1
        '
        'Label36
        '
        Me.Label36.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label36.Image = CType(resources.GetObject("Label36.Image"), System.Drawing.Image)
        Me.Label36.Location = New System.Drawing.Point(0, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(198, 98)
        Me.Label36.TabIndex = 0
        Me.Label36.Text = "Shortcut Creator"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Panel9
        '
        Me.Panel9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel9.Controls.Add(Me.Label26)
        Me.Panel9.Location = New System.Drawing.Point(825, 28)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(200, 100)
        Me.Panel9.TabIndex = 1
        '
        'Label26
        '
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.Image = CType(resources.GetObject("Label26.Image"), System.Drawing.Image)
        Me.Label26.Location = New System.Drawing.Point(0, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(198, 98)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "Internet Utilities"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'tpTemizle
        '
        Me.tpTemizle.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.tpTemizle.Controls.Add(Me.TextBox3)
        Me.tpTemizle.Controls.Add(Me.Button9)
        Me.tpTemizle.Controls.Add(Me.PictureBox6)
        Me.tpTemizle.Controls.Add(Me.Label18)
        Me.tpTemizle.ForeColor = System.Drawing.Color.White
        Me.tpTemizle.Location = New System.Drawing.Point(4, 22)
        Me.tpTemizle.Name = "tpTemizle"
        Me.tpTemizle.Padding = New System.Windows.Forms.Padding(3)
        Me.tpTemizle.Size = New System.Drawing.Size(1032, 448)
        Me.tpTemizle.TabIndex = 1
        Me.tpTemizle.Text = "Clean"
        '
        'TextBox3
        '
        Me.TextBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TextBox3.BackColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.TextBox3.ForeColor = System.Drawing.Color.White
        Me.TextBox3.Location = New System.Drawing.Point(14, 49)
        Me.TextBox3.MaxLength = 99999999
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(1004, 377)
        Me.TextBox3.TabIndex = 3
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(14, 10)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 2
        Me.Button9.Text = "Clean"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(14, 10)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(75, 23)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox6.TabIndex = 1
        Me.PictureBox6.TabStop = False
        Me.PictureBox6.Visible = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(100, 16)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(192, 13)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Press ""Clean"" to Clean Temporary Files"
        '
        'tpSansurcu
        '
        Me.tpSansurcu.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.tpSansurcu.Controls.Add(Me.Label8)
        Me.tpSansurcu.Controls.Add(Me.Label9)
        Me.tpSansurcu.Controls.Add(Me.HScrollBar1)
        Me.tpSansurcu.Controls.Add(Me.CheckBox1)
        Me.tpSansurcu.Controls.Add(Me.Button5)
        Me.tpSansurcu.Controls.Add(Me.Button6)
        Me.tpSansurcu.Controls.Add(Me.PictureBox2)
        Me.tpSansurcu.Controls.Add(Me.Label11)
        Me.tpSansurcu.Controls.Add(Me.Label12)
        Me.tpSansurcu.ForeColor = System.Drawing.Color.White
        Me.tpSansurcu.Location = New System.Drawing.Point(4, 22)
        Me.tpSansurcu.Name = "tpSansurcu"
        Me.tpSansurcu.Size = New System.Drawing.Size(1032, 448)
        Me.tpSansurcu.TabIndex = 2
        Me.tpSansurcu.Text = "Panel"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(575, 23)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(25, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "100"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(600, 23)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(15, 13)
        Me.Label9.TabIndex = 17
        Me.Label9.Text = "%"
        '
        'HScrollBar1
        '
        Me.HScrollBar1.Location = New System.Drawing.Point(325, 21)
        Me.HScrollBar1.Name = "HScrollBar1"
        Me.HScrollBar1.Size = New System.Drawing.Size(247, 17)
        Me.HScrollBar1.TabIndex = 15
        Me.HScrollBar1.Value = 100
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(163, 20)
        Me.CheckBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(92, 17)
        Me.CheckBox1.TabIndex = 14
        Me.CheckBox1.Text = "Always on top"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(943, 20)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(78, 23)
        Me.Button5.TabIndex = 13
        Me.Button5.Text = "Kill All"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(861, 20)
        Me.Button6.Margin = New System.Windows.Forms.Padding(2)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(78, 23)
        Me.Button6.TabIndex = 11
        Me.Button6.Text = "Generate"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(117, 19)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(25, 23)
        Me.PictureBox2.TabIndex = 10
        Me.PictureBox2.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(271, 21)
        Me.Label11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(52, 13)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Opacity : "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(13, 20)
        Me.Label12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(101, 13)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Background Color : "
        '
        'tpKilit
        '
        Me.tpKilit.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.tpKilit.Controls.Add(Me.Button8)
        Me.tpKilit.Controls.Add(Me.PictureBox5)
        Me.tpKilit.Controls.Add(Me.PictureBox4)
        Me.tpKilit.Controls.Add(Me.RadioButton2)
        Me.tpKilit.Controls.Add(Me.RadioButton1)
        Me.tpKilit.Controls.Add(Me.Label16)
        Me.tpKilit.Controls.Add(Me.Label17)
        Me.tpKilit.Controls.Add(Me.Label15)
        Me.tpKilit.Controls.Add(Me.Label14)
        Me.tpKilit.Controls.Add(Me.PictureBox3)
        Me.tpKilit.Controls.Add(Me.Label13)
        Me.tpKilit.Controls.Add(Me.TextBox2)
        Me.tpKilit.Controls.Add(Me.TextBox1)
        Me.tpKilit.Controls.Add(Me.Label10)
        Me.tpKilit.Controls.Add(Me.Button7)
        Me.tpKilit.ForeColor = System.Drawing.Color.White
        Me.tpKilit.Location = New System.Drawing.Point(4, 22)
        Me.tpKilit.Name = "tpKilit"
        Me.tpKilit.Size = New System.Drawing.Size(1032, 448)
        Me.tpKilit.TabIndex = 3
        Me.tpKilit.Text = "Lock"
        '
        'Button8
        '
        Me.Button8.Enabled = False
        Me.Button8.Location = New System.Drawing.Point(667, 42)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(25, 23)
        Me.Button8.TabIndex = 9
        Me.Button8.Text = "..."
        Me.Button8.UseVisualStyleBackColor = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.White
        Me.PictureBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox5.Location = New System.Drawing.Point(762, 41)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(26, 23)
        Me.PictureBox5.TabIndex = 8
        Me.PictureBox5.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Black
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.Location = New System.Drawing.Point(109, 43)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(26, 23)
        Me.PictureBox4.TabIndex = 8
        Me.PictureBox4.TabStop = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(313, 46)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(70, 17)
        Me.RadioButton2.TabIndex = 7
        Me.RadioButton2.Text = "From File:"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(256, 46)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(51, 17)
        Me.RadioButton1.TabIndex = 7
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "None"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(147, 47)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 13)
        Me.Label16.TabIndex = 6
        Me.Label16.Text = "Background Image:"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(698, 46)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(58, 13)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Text Color:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(7, 47)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(95, 13)
        Me.Label15.TabIndex = 6
        Me.Label15.Text = "Background Color:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Black
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(14, 82)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(164, 13)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "TEST[-----------------------------------------]"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(10, 72)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(1008, 354)
        Me.PictureBox3.TabIndex = 4
        Me.PictureBox3.TabStop = False
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(454, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(34, 13)
        Me.Label13.TabIndex = 3
        Me.Label13.Text = "Show"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.TextBox2.Enabled = False
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(389, 43)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(272, 20)
        Me.TextBox2.TabIndex = 2
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(150, 15)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(298, 20)
        Me.TextBox1.TabIndex = 2
        Me.TextBox1.UseSystemPasswordChar = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(85, 15)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(59, 13)
        Me.Label10.TabIndex = 1
        Me.Label10.Text = "Password :"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(4, 10)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 0
        Me.Button7.Text = "Lock"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'tpUrunler
        '
        Me.tpUrunler.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.tpUrunler.Controls.Add(Me.GroupBox1)
        Me.tpUrunler.Controls.Add(Me.LinkLabel1)
        Me.tpUrunler.Controls.Add(Me.Button10)
        Me.tpUrunler.Controls.Add(Me.lbKOnlineVersion)
        Me.tpUrunler.Controls.Add(Me.lbKUOnlineVersion)
        Me.tpUrunler.Controls.Add(Me.lbPTOnlineVersion)
        Me.tpUrunler.Controls.Add(Me.lbKVersion)
        Me.tpUrunler.Controls.Add(Me.lbPTVersion)
        Me.tpUrunler.Controls.Add(Me.Label30)
        Me.tpUrunler.Controls.Add(Me.Label29)
        Me.tpUrunler.Controls.Add(Me.Label33)
        Me.tpUrunler.Controls.Add(Me.Label24)
        Me.tpUrunler.Controls.Add(Me.Label23)
        Me.tpUrunler.Controls.Add(Me.Label28)
        Me.tpUrunler.Controls.Add(Me.Label27)
        Me.tpUrunler.Controls.Add(Me.Label22)
        Me.tpUrunler.ForeColor = System.Drawing.Color.White
        Me.tpUrunler.Location = New System.Drawing.Point(4, 22)
        Me.tpUrunler.Name = "tpUrunler"
        Me.tpUrunler.Size = New System.Drawing.Size(1032, 448)
        Me.tpUrunler.TabIndex = 4
        Me.tpUrunler.Text = "Programs"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Button18)
        Me.GroupBox1.Controls.Add(Me.Button17)
        Me.GroupBox1.Controls.Add(Me.Button23)
        Me.GroupBox1.Controls.Add(Me.Button16)
        Me.GroupBox1.Controls.Add(Me.Button24)
        Me.GroupBox1.Controls.Add(Me.Button14)
        Me.GroupBox1.Controls.Add(Me.Button13)
        Me.GroupBox1.Controls.Add(Me.Button11)
        Me.GroupBox1.Controls.Add(Me.Button26)
        Me.GroupBox1.Controls.Add(Me.Button28)
        Me.GroupBox1.Controls.Add(Me.Button25)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.Label50)
        Me.GroupBox1.Controls.Add(Me.Label45)
        Me.GroupBox1.Controls.Add(Me.Label42)
        Me.GroupBox1.Controls.Add(Me.Label35)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Label32)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(18, 180)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1000, 141)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Source Code"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(263, 86)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(126, 23)
        Me.Button18.TabIndex = 20
        Me.Button18.Text = "Getting Computer Info"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(161, 86)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(96, 23)
        Me.Button17.TabIndex = 18
        Me.Button17.Text = "Getting Drives"
        Me.Button17.UseVisualStyleBackColor = False
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(242, 44)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(107, 23)
        Me.Button23.TabIndex = 17
        Me.Button23.Text = "Creating Shortcut"
        Me.Button23.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(17, 86)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(138, 23)
        Me.Button16.TabIndex = 16
        Me.Button16.Text = "Getting Video Controllers"
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(678, 44)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(238, 23)
        Me.Button24.TabIndex = 15
        Me.Button24.Text = "Closing All Forms without touching Main Form"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(564, 44)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(108, 23)
        Me.Button14.TabIndex = 14
        Me.Button14.Text = "Sizeable Flat Form"
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(465, 44)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(97, 23)
        Me.Button13.TabIndex = 13
        Me.Button13.Text = "Spawning a Form"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(131, 44)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(107, 23)
        Me.Button11.TabIndex = 12
        Me.Button11.Text = "Always-on-top Form"
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(537, 86)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(174, 23)
        Me.Button26.TabIndex = 19
        Me.Button26.Text = "Benchmark Internet Connection"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(354, 44)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(107, 23)
        Me.Button28.TabIndex = 11
        Me.Button28.Text = "Text-To-Speech"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(393, 86)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(138, 23)
        Me.Button25.TabIndex = 10
        Me.Button25.Text = "Get Codes of a Website"
        Me.Button25.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(17, 44)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(107, 23)
        Me.Button4.TabIndex = 9
        Me.Button4.Text = "Deleting Files"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(356, 28)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(84, 13)
        Me.Label50.TabIndex = 7
        Me.Label50.Text = "Text-To-Speech"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(395, 70)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(79, 13)
        Me.Label45.TabIndex = 6
        Me.Label45.Text = "Internet Utilities"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(244, 28)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(84, 13)
        Me.Label42.TabIndex = 5
        Me.Label42.Text = "Shortcut Creator"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(19, 70)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(96, 13)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "System Information"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(467, 28)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(34, 13)
        Me.Label34.TabIndex = 3
        Me.Label34.Text = "Panel"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(133, 28)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(40, 13)
        Me.Label32.TabIndex = 8
        Me.Label32.Text = "Locker"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(14, 28)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(43, 13)
        Me.Label31.TabIndex = 2
        Me.Label31.Text = "Cleaner"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.LinkArea = New System.Windows.Forms.LinkArea(0, 10)
        Me.LinkLabel1.LinkColor = System.Drawing.Color.Gray
        Me.LinkLabel1.Location = New System.Drawing.Point(736, 21)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(201, 17)
        Me.LinkLabel1.TabIndex = 2
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "Click here to go to TheGalsaria Website."
        Me.LinkLabel1.UseCompatibleTextRendering = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(943, 16)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 1
        Me.Button10.Text = "Update All"
        Me.Button10.UseVisualStyleBackColor = False
        Me.Button10.Visible = False
        '
        'lbKOnlineVersion
        '
        Me.lbKOnlineVersion.AutoSize = True
        Me.lbKOnlineVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.lbKOnlineVersion.Location = New System.Drawing.Point(234, 150)
        Me.lbKOnlineVersion.Name = "lbKOnlineVersion"
        Me.lbKOnlineVersion.Size = New System.Drawing.Size(87, 13)
        Me.lbKOnlineVersion.TabIndex = 0
        Me.lbKOnlineVersion.Text = "<konlineversion>"
        '
        'lbKUOnlineVersion
        '
        Me.lbKUOnlineVersion.AutoSize = True
        Me.lbKUOnlineVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.lbKUOnlineVersion.Location = New System.Drawing.Point(111, 96)
        Me.lbKUOnlineVersion.Name = "lbKUOnlineVersion"
        Me.lbKUOnlineVersion.Size = New System.Drawing.Size(93, 13)
        Me.lbKUOnlineVersion.TabIndex = 0
        Me.lbKUOnlineVersion.Text = "<kuonlineversion>"
        '
        'lbPTOnlineVersion
        '
        Me.lbPTOnlineVersion.AutoSize = True
        Me.lbPTOnlineVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.lbPTOnlineVersion.Location = New System.Drawing.Point(236, 40)
        Me.lbPTOnlineVersion.Name = "lbPTOnlineVersion"
        Me.lbPTOnlineVersion.Size = New System.Drawing.Size(90, 13)
        Me.lbPTOnlineVersion.TabIndex = 0
        Me.lbPTOnlineVersion.Text = "<ptonlineversion>"
        '
        'lbKVersion
        '
        Me.lbKVersion.AutoSize = True
        Me.lbKVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.lbKVersion.Location = New System.Drawing.Point(77, 150)
        Me.lbKVersion.Name = "lbKVersion"
        Me.lbKVersion.Size = New System.Drawing.Size(59, 13)
        Me.lbKVersion.TabIndex = 0
        Me.lbKVersion.Text = "<kversion>"
        '
        'lbPTVersion
        '
        Me.lbPTVersion.AutoSize = True
        Me.lbPTVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.lbPTVersion.Location = New System.Drawing.Point(79, 40)
        Me.lbPTVersion.Name = "lbPTVersion"
        Me.lbPTVersion.Size = New System.Drawing.Size(62, 13)
        Me.lbPTVersion.TabIndex = 0
        Me.lbPTVersion.Text = "<ptversion>"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label30.Location = New System.Drawing.Point(145, 150)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(83, 13)
        Me.Label30.TabIndex = 0
        Me.Label30.Text = "Latest Version : "
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label29.Location = New System.Drawing.Point(22, 96)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(83, 13)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "Latest Version : "
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label33.Location = New System.Drawing.Point(20, 150)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(51, 13)
        Me.Label33.TabIndex = 0
        Me.Label33.Text = "Version : "
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label24.Location = New System.Drawing.Point(147, 40)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(83, 13)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Latest Version : "
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!)
        Me.Label23.Location = New System.Drawing.Point(22, 40)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(51, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Version : "
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label28.Location = New System.Drawing.Point(14, 130)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(47, 20)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "Korot"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label27.Location = New System.Drawing.Point(14, 76)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(108, 20)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "TaltaNix"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!)
        Me.Label22.Location = New System.Drawing.Point(14, 20)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(64, 20)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "Playtroy"
        '
        'tpSYSInfo
        '
        Me.tpSYSInfo.AutoScroll = True
        Me.tpSYSInfo.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.tpSYSInfo.Controls.Add(Me.Label20)
        Me.tpSYSInfo.Controls.Add(Me.Label19)
        Me.tpSYSInfo.Controls.Add(Me.lbVirtRAM)
        Me.tpSYSInfo.Controls.Add(Me.lbPhyMem)
        Me.tpSYSInfo.Controls.Add(Me.lbOSPlatform)
        Me.tpSYSInfo.Controls.Add(Me.lbOSVersion)
        Me.tpSYSInfo.Controls.Add(Me.lbOS)
        Me.tpSYSInfo.ForeColor = System.Drawing.Color.White
        Me.tpSYSInfo.Location = New System.Drawing.Point(4, 22)
        Me.tpSYSInfo.Name = "tpSYSInfo"
        Me.tpSYSInfo.Size = New System.Drawing.Size(1032, 448)
        Me.tpSYSInfo.TabIndex = 6
        Me.tpSYSInfo.Text = "System Info"
        '
        'Label20
        '
        Me.Label20.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.Location = New System.Drawing.Point(17, 92)
        Me.Label20.MaxLength = 999999999
        Me.Label20.Multiline = True
        Me.Label20.Name = "Label20"
        Me.Label20.ReadOnly = True
        Me.Label20.Size = New System.Drawing.Size(1001, 334)
        Me.Label20.TabIndex = 1
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(14, 75)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(159, 13)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Graphics Card and Storage Info:"
        '
        'lbVirtRAM
        '
        Me.lbVirtRAM.AutoSize = True
        Me.lbVirtRAM.Location = New System.Drawing.Point(15, 62)
        Me.lbVirtRAM.Name = "lbVirtRAM"
        Me.lbVirtRAM.Size = New System.Drawing.Size(72, 13)
        Me.lbVirtRAM.TabIndex = 0
        Me.lbVirtRAM.Text = "Virtual RAM : "
        '
        'lbPhyMem
        '
        Me.lbPhyMem.AutoSize = True
        Me.lbPhyMem.Location = New System.Drawing.Point(15, 48)
        Me.lbPhyMem.Name = "lbPhyMem"
        Me.lbPhyMem.Size = New System.Drawing.Size(82, 13)
        Me.lbPhyMem.TabIndex = 0
        Me.lbPhyMem.Text = "Physical RAM : "
        '
        'lbOSPlatform
        '
        Me.lbOSPlatform.AutoSize = True
        Me.lbOSPlatform.Location = New System.Drawing.Point(15, 34)
        Me.lbOSPlatform.Name = "lbOSPlatform"
        Me.lbOSPlatform.Size = New System.Drawing.Size(72, 13)
        Me.lbOSPlatform.TabIndex = 0
        Me.lbOSPlatform.Text = "OS Platform : "
        '
        'lbOSVersion
        '
        Me.lbOSVersion.AutoSize = True
        Me.lbOSVersion.Location = New System.Drawing.Point(15, 21)
        Me.lbOSVersion.Name = "lbOSVersion"
        Me.lbOSVersion.Size = New System.Drawing.Size(69, 13)
        Me.lbOSVersion.TabIndex = 0
        Me.lbOSVersion.Text = "OS Version : "
        '
        'lbOS
        '
        Me.lbOS.AutoSize = True
        Me.lbOS.Location = New System.Drawing.Point(15, 8)
        Me.lbOS.Name = "lbOS"
        Me.lbOS.Size = New System.Drawing.Size(99, 13)
        Me.lbOS.TabIndex = 0
        Me.lbOS.Text = "Operating System : "
        '
        'tpShortcut
        '
        Me.tpShortcut.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.tpShortcut.Controls.Add(Me.Label41)
        Me.tpShortcut.Controls.Add(Me.Button22)
        Me.tpShortcut.Controls.Add(Me.Button21)
        Me.tpShortcut.Controls.Add(Me.Button20)
        Me.tpShortcut.Controls.Add(Me.Button19)
        Me.tpShortcut.Controls.Add(Me.Label40)
        Me.tpShortcut.Controls.Add(Me.Label39)
        Me.tpShortcut.Controls.Add(Me.Label38)
        Me.tpShortcut.Controls.Add(Me.Label37)
        Me.tpShortcut.Controls.Add(Me.TextBox7)
        Me.tpShortcut.Controls.Add(Me.TextBox6)
        Me.tpShortcut.Controls.Add(Me.TextBox5)
        Me.tpShortcut.Controls.Add(Me.TextBox4)
        Me.tpShortcut.Location = New System.Drawing.Point(4, 22)
        Me.tpShortcut.Name = "tpShortcut"
        Me.tpShortcut.Size = New System.Drawing.Size(1032, 448)
        Me.tpShortcut.TabIndex = 9
        Me.tpShortcut.Text = "Shortcut Creator"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(110, 132)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(197, 13)
        Me.Label41.TabIndex = 5
        Me.Label41.Text = "Click ""Generate"" to generate a shortcut."
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(28, 123)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(72, 23)
        Me.Button22.TabIndex = 4
        Me.Button22.Text = "Generate"
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(995, 65)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(31, 23)
        Me.Button21.TabIndex = 4
        Me.Button21.Text = "..."
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(995, 42)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(31, 23)
        Me.Button20.TabIndex = 3
        Me.Button20.Text = "..."
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(995, 14)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(31, 23)
        Me.Button19.TabIndex = 2
        Me.Button19.Text = "..."
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(25, 97)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(63, 13)
        Me.Label40.TabIndex = 1
        Me.Label40.Text = "Description:"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(25, 71)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(75, 13)
        Me.Label39.TabIndex = 1
        Me.Label39.Text = "Icon Location:"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(25, 45)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(79, 13)
        Me.Label38.TabIndex = 1
        Me.Label38.Text = "Save Location:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(25, 19)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(66, 13)
        Me.Label37.TabIndex = 1
        Me.Label37.Text = "Target Path:"
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.TextBox7.ForeColor = System.Drawing.Color.White
        Me.TextBox7.Location = New System.Drawing.Point(110, 94)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(916, 20)
        Me.TextBox7.TabIndex = 0
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.TextBox6.ForeColor = System.Drawing.Color.White
        Me.TextBox6.Location = New System.Drawing.Point(110, 68)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(879, 20)
        Me.TextBox6.TabIndex = 0
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.TextBox5.ForeColor = System.Drawing.Color.White
        Me.TextBox5.Location = New System.Drawing.Point(110, 42)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(879, 20)
        Me.TextBox5.TabIndex = 0
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.TextBox4.ForeColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(110, 16)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(879, 20)
        Me.TextBox4.TabIndex = 0
        '
        'tpInternet
        '
        Me.tpInternet.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.tpInternet.Controls.Add(Me.Panel11)
        Me.tpInternet.Controls.Add(Me.Button15)
        Me.tpInternet.Controls.Add(Me.TextBox9)
        Me.tpInternet.Controls.Add(Me.TextBox8)
        Me.tpInternet.Controls.Add(Me.Label48)
        Me.tpInternet.Controls.Add(Me.Label43)
        Me.tpInternet.Controls.Add(Me.Button12)
        Me.tpInternet.Location = New System.Drawing.Point(4, 22)
        Me.tpInternet.Name = "tpInternet"
        Me.tpInternet.Size = New System.Drawing.Size(1032, 448)
        Me.tpInternet.TabIndex = 8
        Me.tpInternet.Text = "Internet Utilities"
        '
        'Panel11
        '
        Me.Panel11.BackColor = System.Drawing.Color.Transparent
        Me.Panel11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel11.Controls.Add(Me.ProgressBar3)
        Me.Panel11.Location = New System.Drawing.Point(154, 26)
        Me.Panel11.Name = "Panel11"
        Me.Panel11.Size = New System.Drawing.Size(200, 16)
        Me.Panel11.TabIndex = 9
        Me.Panel11.Visible = False
        '
        'ProgressBar3
        '
        Me.ProgressBar3.BackColor = System.Drawing.Color.DodgerBlue
        Me.ProgressBar3.Dock = System.Windows.Forms.DockStyle.Left
        Me.ProgressBar3.Location = New System.Drawing.Point(0, 0)
        Me.ProgressBar3.Name = "ProgressBar3"
        Me.ProgressBar3.Size = New System.Drawing.Size(0, 14)
        Me.ProgressBar3.TabIndex = 0
        Me.ProgressBar3.TabStop = False
        '
        'Button15
        '
        Me.Button15.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button15.Location = New System.Drawing.Point(943, 54)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(75, 23)
        Me.Button15.TabIndex = 5
        Me.Button15.Text = "Read URI"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'TextBox9
        '
        Me.TextBox9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox9.BackColor = System.Drawing.Color.Black
        Me.TextBox9.ForeColor = System.Drawing.Color.White
        Me.TextBox9.Location = New System.Drawing.Point(76, 56)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(865, 20)
        Me.TextBox9.TabIndex = 4
        Me.TextBox9.Text = "http://thegalsaria.example"
        '
        'TextBox8
        '
        Me.TextBox8.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox8.BackColor = System.Drawing.Color.Black
        Me.TextBox8.ForeColor = System.Drawing.Color.White
        Me.TextBox8.Location = New System.Drawing.Point(15, 82)
        Me.TextBox8.Multiline = True
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(1003, 344)
        Me.TextBox8.TabIndex = 3
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(14, 59)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(62, 13)
        Me.Label48.TabIndex = 1
        Me.Label48.Text = "Read From:"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(97, 26)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(194, 13)
        Me.Label43.TabIndex = 1
        Me.Label43.Text = "Click ""Test"" to test Internet connection."
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(16, 21)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(75, 23)
        Me.Button12.TabIndex = 0
        Me.Button12.Text = "Test"
        Me.Button12.UseVisualStyleBackColor = False
        '
        'tpSettings
        '
        Me.tpSettings.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.tpSettings.Controls.Add(Me.Label47)
        Me.tpSettings.Controls.Add(Me.ComboBox1)
        Me.tpSettings.Controls.Add(Me.Label46)
        Me.tpSettings.Location = New System.Drawing.Point(4, 22)
        Me.tpSettings.Name = "tpSettings"
        Me.tpSettings.Size = New System.Drawing.Size(1032, 448)
        Me.tpSettings.TabIndex = 10
        Me.tpSettings.Text = "Settings"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.25!)
        Me.Label47.Location = New System.Drawing.Point(15, 46)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(144, 17)
        Me.Label47.TabIndex = 2
        Me.Label47.Tag = "Shows how much data will be downloaded when Benchmark is running.Will not affect " & _
            "current benchmark."
        Me.Label47.Text = "Benchmark File Size :"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ComboBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.25!)
        Me.ComboBox1.ForeColor = System.Drawing.Color.White
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"1 MB", "10 MB"})
        Me.ComboBox1.Location = New System.Drawing.Point(165, 46)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(75, 21)
        Me.ComboBox1.TabIndex = 1
        Me.ComboBox1.Tag = "1 MB file does the job fast but not much accurate than 10MB and 10MB takes longer" & _
            " due to it file size."
        Me.ComboBox1.Text = "1 MB"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.Label46.Location = New System.Drawing.Point(15, 17)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(143, 25)
        Me.Label46.TabIndex = 0
        Me.Label46.Text = "Internet Utilities"
        '
        'tpTTS
        '
        Me.tpTTS.BackColor = System.Drawing.Color.FromArgb(CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer), CType(CType(10, Byte), Integer))
        Me.tpTTS.Controls.Add(Me.Button27)
        Me.tpTTS.Controls.Add(Me.TextBox10)
        Me.tpTTS.Location = New System.Drawing.Point(4, 22)
        Me.tpTTS.Name = "tpTTS"
        Me.tpTTS.Size = New System.Drawing.Size(1032, 448)
        Me.tpTTS.TabIndex = 11
        Me.tpTTS.Text = "Text-To-Speech"
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(14, 16)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(75, 23)
        Me.Button27.TabIndex = 1
        Me.Button27.Text = "Speak"
        Me.Button27.UseVisualStyleBackColor = False
        '
        'TextBox10
        '
        Me.TextBox10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBox10.BackColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.TextBox10.ForeColor = System.Drawing.Color.White
        Me.TextBox10.Location = New System.Drawing.Point(94, 19)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(924, 20)
        Me.TextBox10.TabIndex = 0
        '
        'Panel7
        '
        Me.Panel7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer), CType(CType(17, Byte), Integer))
        Me.Panel7.Controls.Add(Me.lbVersion)
        Me.Panel7.Controls.Add(Me.Button3)
        Me.Panel7.Controls.Add(Me.Button2)
        Me.Panel7.Controls.Add(Me.Button1)
        Me.Panel7.Controls.Add(Me.Label7)
        Me.Panel7.Controls.Add(Me.PictureBox1)
        Me.Panel7.ForeColor = System.Drawing.Color.White
        Me.Panel7.Location = New System.Drawing.Point(1, 1)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(1029, 37)
        Me.Panel7.TabIndex = 2
        '
        'lbVersion
        '
        Me.lbVersion.AutoSize = True
        Me.lbVersion.Location = New System.Drawing.Point(216, 14)
        Me.lbVersion.Name = "lbVersion"
        Me.lbVersion.Size = New System.Drawing.Size(55, 13)
        Me.lbVersion.TabIndex = 0
        Me.lbVersion.Text = "VERSION"
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(967, 1)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(25, 34)
        Me.Button3.TabIndex = 2
        Me.Button3.Text = "_"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(998, 2)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(25, 34)
        Me.Button2.TabIndex = 2
        Me.Button2.Text = "x"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(1, 2)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(25, 34)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "<"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.0!)
        Me.Label7.Location = New System.Drawing.Point(76, 5)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(134, 25)
        Me.Label7.TabIndex = 1
        Me.Label7.Text = "TaltaNix"
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(32, 1)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(38, 30)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1028, 466)
        Me.Controls.Add(Me.Panel7)
        Me.Controls.Add(Me.TabControl1)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMain"
        Me.Text = "TaltaNix"
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.TabControl1.ResumeLayout(False)
        Me.tpMain.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.tpTemizle.ResumeLayout(False)
        Me.tpTemizle.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpSansurcu.ResumeLayout(False)
        Me.tpSansurcu.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpKilit.ResumeLayout(False)
        Me.tpKilit.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpUrunler.ResumeLayout(False)
        Me.tpUrunler.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.tpSYSInfo.ResumeLayout(False)
        Me.tpSYSInfo.PerformLayout()
        Me.tpShortcut.ResumeLayout(False)
        Me.tpShortcut.PerformLayout()
        Me.tpInternet.ResumeLayout(False)
        Me.tpInternet.PerformLayout()
        Me.Panel11.ResumeLayout(False)
        CType(Me.ProgressBar3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpSettings.ResumeLayout(False)
        Me.tpSettings.PerformLayout()
        Me.tpTTS.ResumeLayout(False)
        Me.tpTTS.PerformLayout()
        Me.Panel7.ResumeLayout(False)
        Me.Panel7.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Panel13 As System.Windows.Forms.Panel
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Panel9 As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Button17 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
