<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class wfb_fuse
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(wfb_fuse))
        Me.WlistBox = New System.Windows.Forms.Button()
        Me.ListItemsBox = New System.Windows.Forms.Panel()
        Me.Lnederlands = New System.Windows.Forms.Button()
        Me.Ldeutsch = New System.Windows.Forms.Button()
        Me.Lenglish = New System.Windows.Forms.Button()
        Me.WizardSteps = New System.Windows.Forms.FlowLayoutPanel()
        Me.Wizard1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.autoName = New System.Windows.Forms.LinkLabel()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Username = New System.Windows.Forms.TextBox()
        Me.Wheader1 = New System.Windows.Forms.Label()
        Me.Wizard2 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Wslide4 = New System.Windows.Forms.RadioButton()
        Me.Wslide3 = New System.Windows.Forms.RadioButton()
        Me.Wslide2 = New System.Windows.Forms.RadioButton()
        Me.Wslide1 = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Wheader2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Wizard3 = New System.Windows.Forms.Panel()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Wheader3 = New System.Windows.Forms.Label()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Generatorbutton = New System.Windows.Forms.Button()
        Me.Wizard4 = New System.Windows.Forms.Panel()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.MinutesLoad = New System.Windows.Forms.Label()
        Me.W3step4 = New System.Windows.Forms.Button()
        Me.progtext = New System.Windows.Forms.Label()
        Me.W3step3 = New System.Windows.Forms.Button()
        Me.W3step2 = New System.Windows.Forms.Button()
        Me.Wheader4 = New System.Windows.Forms.Label()
        Me.W3step1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.wfbButtonbox = New System.Windows.Forms.FlowLayoutPanel()
        Me.Wnext = New System.Windows.Forms.Button()
        Me.Wcancel = New System.Windows.Forms.Button()
        Me.GenerateTrigger = New System.Windows.Forms.Timer(Me.components)
        Me.slotsxml = New System.Windows.Forms.Timer(Me.components)
        Me.LanguageTrigger = New System.Windows.Forms.Timer(Me.components)
        Me.ListItemsBox.SuspendLayout()
        Me.WizardSteps.SuspendLayout()
        Me.Wizard1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Wizard2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Wizard3.SuspendLayout()
        Me.Wizard4.SuspendLayout()
        Me.wfbButtonbox.SuspendLayout()
        Me.SuspendLayout()
        '
        'WlistBox
        '
        Me.WlistBox.BackColor = System.Drawing.Color.Silver
        Me.WlistBox.FlatAppearance.BorderSize = 0
        Me.WlistBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.WlistBox.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WlistBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.WlistBox.Image = CType(resources.GetObject("WlistBox.Image"), System.Drawing.Image)
        Me.WlistBox.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.WlistBox.Location = New System.Drawing.Point(291, 145)
        Me.WlistBox.Name = "WlistBox"
        Me.WlistBox.Padding = New System.Windows.Forms.Padding(8)
        Me.WlistBox.Size = New System.Drawing.Size(163, 40)
        Me.WlistBox.TabIndex = 6
        Me.WlistBox.Text = "Language"
        Me.WlistBox.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.WlistBox.UseVisualStyleBackColor = False
        '
        'ListItemsBox
        '
        Me.ListItemsBox.BackColor = System.Drawing.Color.Silver
        Me.ListItemsBox.Controls.Add(Me.Lnederlands)
        Me.ListItemsBox.Controls.Add(Me.Ldeutsch)
        Me.ListItemsBox.Controls.Add(Me.Lenglish)
        Me.ListItemsBox.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ListItemsBox.Location = New System.Drawing.Point(291, 186)
        Me.ListItemsBox.Name = "ListItemsBox"
        Me.ListItemsBox.Size = New System.Drawing.Size(163, 129)
        Me.ListItemsBox.TabIndex = 8
        Me.ListItemsBox.Visible = False
        '
        'Lnederlands
        '
        Me.Lnederlands.BackColor = System.Drawing.Color.Transparent
        Me.Lnederlands.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lnederlands.FlatAppearance.BorderSize = 0
        Me.Lnederlands.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lnederlands.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lnederlands.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Lnederlands.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lnederlands.Location = New System.Drawing.Point(0, 80)
        Me.Lnederlands.Name = "Lnederlands"
        Me.Lnederlands.Padding = New System.Windows.Forms.Padding(8)
        Me.Lnederlands.Size = New System.Drawing.Size(163, 40)
        Me.Lnederlands.TabIndex = 9
        Me.Lnederlands.Text = "Nederlands"
        Me.Lnederlands.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lnederlands.UseVisualStyleBackColor = False
        '
        'Ldeutsch
        '
        Me.Ldeutsch.BackColor = System.Drawing.Color.Transparent
        Me.Ldeutsch.Dock = System.Windows.Forms.DockStyle.Top
        Me.Ldeutsch.FlatAppearance.BorderSize = 0
        Me.Ldeutsch.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ldeutsch.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ldeutsch.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Ldeutsch.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Ldeutsch.Location = New System.Drawing.Point(0, 40)
        Me.Ldeutsch.Name = "Ldeutsch"
        Me.Ldeutsch.Padding = New System.Windows.Forms.Padding(8)
        Me.Ldeutsch.Size = New System.Drawing.Size(163, 40)
        Me.Ldeutsch.TabIndex = 8
        Me.Ldeutsch.Text = "Deutsch"
        Me.Ldeutsch.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Ldeutsch.UseVisualStyleBackColor = False
        '
        'Lenglish
        '
        Me.Lenglish.BackColor = System.Drawing.Color.Transparent
        Me.Lenglish.Dock = System.Windows.Forms.DockStyle.Top
        Me.Lenglish.FlatAppearance.BorderSize = 0
        Me.Lenglish.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Lenglish.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lenglish.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Lenglish.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Lenglish.Location = New System.Drawing.Point(0, 0)
        Me.Lenglish.Name = "Lenglish"
        Me.Lenglish.Padding = New System.Windows.Forms.Padding(8)
        Me.Lenglish.Size = New System.Drawing.Size(163, 40)
        Me.Lenglish.TabIndex = 7
        Me.Lenglish.Text = "English"
        Me.Lenglish.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Lenglish.UseVisualStyleBackColor = False
        '
        'WizardSteps
        '
        Me.WizardSteps.BackColor = System.Drawing.Color.White
        Me.WizardSteps.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.WizardSteps.Controls.Add(Me.Wizard1)
        Me.WizardSteps.Controls.Add(Me.Wizard2)
        Me.WizardSteps.Controls.Add(Me.Wizard3)
        Me.WizardSteps.Controls.Add(Me.Wizard4)
        Me.WizardSteps.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WizardSteps.Location = New System.Drawing.Point(0, 0)
        Me.WizardSteps.Margin = New System.Windows.Forms.Padding(0)
        Me.WizardSteps.Name = "WizardSteps"
        Me.WizardSteps.Padding = New System.Windows.Forms.Padding(10)
        Me.WizardSteps.Size = New System.Drawing.Size(784, 430)
        Me.WizardSteps.TabIndex = 16
        '
        'Wizard1
        '
        Me.Wizard1.BackColor = System.Drawing.Color.Transparent
        Me.Wizard1.Controls.Add(Me.ListItemsBox)
        Me.Wizard1.Controls.Add(Me.Button1)
        Me.Wizard1.Controls.Add(Me.autoName)
        Me.Wizard1.Controls.Add(Me.Panel3)
        Me.Wizard1.Controls.Add(Me.Wheader1)
        Me.Wizard1.Controls.Add(Me.WlistBox)
        Me.Wizard1.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wizard1.Location = New System.Drawing.Point(10, 10)
        Me.Wizard1.Margin = New System.Windows.Forms.Padding(0)
        Me.Wizard1.Name = "Wizard1"
        Me.Wizard1.Size = New System.Drawing.Size(151, 85)
        Me.Wizard1.TabIndex = 0
        Me.Wizard1.Visible = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button1.Location = New System.Drawing.Point(35, 139)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(33, 27)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "x"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'autoName
        '
        Me.autoName.AutoSize = True
        Me.autoName.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.autoName.DisabledLinkColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.autoName.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.autoName.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.autoName.LinkColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.autoName.Location = New System.Drawing.Point(35, 166)
        Me.autoName.Margin = New System.Windows.Forms.Padding(0)
        Me.autoName.Name = "autoName"
        Me.autoName.Padding = New System.Windows.Forms.Padding(5, 5, 5, 10)
        Me.autoName.Size = New System.Drawing.Size(136, 31)
        Me.autoName.TabIndex = 11
        Me.autoName.TabStop = True
        Me.autoName.Text = "Windows Logon name"
        Me.autoName.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.autoName.VisitedLinkColor = System.Drawing.Color.White
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Username)
        Me.Panel3.Location = New System.Drawing.Point(291, 191)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(163, 39)
        Me.Panel3.TabIndex = 10
        '
        'Username
        '
        Me.Username.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Username.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Username.Location = New System.Drawing.Point(10, 13)
        Me.Username.Name = "Username"
        Me.Username.Size = New System.Drawing.Size(145, 14)
        Me.Username.TabIndex = 9
        Me.Username.Text = "Name"
        '
        'Wheader1
        '
        Me.Wheader1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Wheader1.Font = New System.Drawing.Font("Microsoft YaHei UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wheader1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Wheader1.Location = New System.Drawing.Point(2, 32)
        Me.Wheader1.Name = "Wheader1"
        Me.Wheader1.Size = New System.Drawing.Size(146, 21)
        Me.Wheader1.TabIndex = 5
        Me.Wheader1.Text = "[headerLabel1]"
        Me.Wheader1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Wizard2
        '
        Me.Wizard2.BackColor = System.Drawing.Color.FromArgb(CType(CType(102, Byte), Integer), CType(CType(153, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.Wizard2.Controls.Add(Me.Label2)
        Me.Wizard2.Controls.Add(Me.Wslide4)
        Me.Wizard2.Controls.Add(Me.Wslide3)
        Me.Wizard2.Controls.Add(Me.Wslide2)
        Me.Wizard2.Controls.Add(Me.Wslide1)
        Me.Wizard2.Controls.Add(Me.PictureBox1)
        Me.Wizard2.Controls.Add(Me.Wheader2)
        Me.Wizard2.Controls.Add(Me.Label1)
        Me.Wizard2.Location = New System.Drawing.Point(161, 10)
        Me.Wizard2.Margin = New System.Windows.Forms.Padding(0)
        Me.Wizard2.Name = "Wizard2"
        Me.Wizard2.Size = New System.Drawing.Size(98, 85)
        Me.Wizard2.TabIndex = 1
        Me.Wizard2.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(151, 341)
        Me.Label2.Name = "Label2"
        Me.Label2.Padding = New System.Windows.Forms.Padding(0, 5, 0, 5)
        Me.Label2.Size = New System.Drawing.Size(84, 49)
        Me.Label2.TabIndex = 25
        Me.Label2.Text = "Stats and many more"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Wslide4
        '
        Me.Wslide4.AutoSize = True
        Me.Wslide4.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Wslide4.FlatAppearance.BorderSize = 0
        Me.Wslide4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Wslide4.Location = New System.Drawing.Point(384, 393)
        Me.Wslide4.Name = "Wslide4"
        Me.Wslide4.Size = New System.Drawing.Size(13, 12)
        Me.Wslide4.TabIndex = 24
        Me.Wslide4.TabStop = True
        Me.Wslide4.UseVisualStyleBackColor = True
        '
        'Wslide3
        '
        Me.Wslide3.AutoSize = True
        Me.Wslide3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Wslide3.FlatAppearance.BorderSize = 0
        Me.Wslide3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Wslide3.Location = New System.Drawing.Point(365, 393)
        Me.Wslide3.Name = "Wslide3"
        Me.Wslide3.Size = New System.Drawing.Size(13, 12)
        Me.Wslide3.TabIndex = 23
        Me.Wslide3.TabStop = True
        Me.Wslide3.UseVisualStyleBackColor = True
        '
        'Wslide2
        '
        Me.Wslide2.AutoSize = True
        Me.Wslide2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Wslide2.FlatAppearance.BorderSize = 0
        Me.Wslide2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Wslide2.Location = New System.Drawing.Point(346, 393)
        Me.Wslide2.Name = "Wslide2"
        Me.Wslide2.Size = New System.Drawing.Size(13, 12)
        Me.Wslide2.TabIndex = 22
        Me.Wslide2.TabStop = True
        Me.Wslide2.UseVisualStyleBackColor = True
        '
        'Wslide1
        '
        Me.Wslide1.AutoSize = True
        Me.Wslide1.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Wslide1.FlatAppearance.BorderSize = 0
        Me.Wslide1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Wslide1.Location = New System.Drawing.Point(327, 393)
        Me.Wslide1.Name = "Wslide1"
        Me.Wslide1.Size = New System.Drawing.Size(13, 12)
        Me.Wslide1.TabIndex = 21
        Me.Wslide1.TabStop = True
        Me.Wslide1.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(151, 76)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(405, 262)
        Me.PictureBox1.TabIndex = 20
        Me.PictureBox1.TabStop = False
        '
        'Wheader2
        '
        Me.Wheader2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Wheader2.Font = New System.Drawing.Font("Microsoft YaHei UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wheader2.ForeColor = System.Drawing.Color.White
        Me.Wheader2.Location = New System.Drawing.Point(3, 32)
        Me.Wheader2.Name = "Wheader2"
        Me.Wheader2.Size = New System.Drawing.Size(95, 21)
        Me.Wheader2.TabIndex = 19
        Me.Wheader2.Text = "[headerLabel2]"
        Me.Wheader2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Microsoft YaHei UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(352, 21)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Hi <name> "
        '
        'Wizard3
        '
        Me.Wizard3.Controls.Add(Me.RadioButton2)
        Me.Wizard3.Controls.Add(Me.RadioButton1)
        Me.Wizard3.Controls.Add(Me.Label3)
        Me.Wizard3.Controls.Add(Me.Wheader3)
        Me.Wizard3.Controls.Add(Me.Button3)
        Me.Wizard3.Controls.Add(Me.Button2)
        Me.Wizard3.Controls.Add(Me.Generatorbutton)
        Me.Wizard3.Location = New System.Drawing.Point(259, 10)
        Me.Wizard3.Margin = New System.Windows.Forms.Padding(0)
        Me.Wizard3.Name = "Wizard3"
        Me.Wizard3.Size = New System.Drawing.Size(137, 85)
        Me.Wizard3.TabIndex = 3
        Me.Wizard3.Visible = False
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(465, 256)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton2.TabIndex = 23
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(284, 256)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton1.TabIndex = 22
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Gray
        Me.Label3.Location = New System.Drawing.Point(298, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Where is the game Installed ?"
        '
        'Wheader3
        '
        Me.Wheader3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Wheader3.Font = New System.Drawing.Font("Microsoft YaHei UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wheader3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Wheader3.Location = New System.Drawing.Point(3, 32)
        Me.Wheader3.Name = "Wheader3"
        Me.Wheader3.Size = New System.Drawing.Size(134, 21)
        Me.Wheader3.TabIndex = 21
        Me.Wheader3.Text = "[headerLabel3]"
        Me.Wheader3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.White
        Me.Button3.Image = CType(resources.GetObject("Button3.Image"), System.Drawing.Image)
        Me.Button3.Location = New System.Drawing.Point(382, 97)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(175, 187)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Other location"
        Me.Button3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Image = CType(resources.GetObject("Button2.Image"), System.Drawing.Image)
        Me.Button2.Location = New System.Drawing.Point(204, 97)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(175, 187)
        Me.Button2.TabIndex = 4
        Me.Button2.Text = "I'm here with the game"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Generatorbutton
        '
        Me.Generatorbutton.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.Generatorbutton.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.Generatorbutton.FlatAppearance.BorderSize = 0
        Me.Generatorbutton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Generatorbutton.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Generatorbutton.ForeColor = System.Drawing.Color.White
        Me.Generatorbutton.Location = New System.Drawing.Point(271, 302)
        Me.Generatorbutton.Name = "Generatorbutton"
        Me.Generatorbutton.Size = New System.Drawing.Size(219, 48)
        Me.Generatorbutton.TabIndex = 8
        Me.Generatorbutton.Text = "Start Generator"
        Me.Generatorbutton.UseVisualStyleBackColor = False
        '
        'Wizard4
        '
        Me.Wizard4.Controls.Add(Me.ProgressBar1)
        Me.Wizard4.Controls.Add(Me.MinutesLoad)
        Me.Wizard4.Controls.Add(Me.W3step4)
        Me.Wizard4.Controls.Add(Me.progtext)
        Me.Wizard4.Controls.Add(Me.W3step3)
        Me.Wizard4.Controls.Add(Me.W3step2)
        Me.Wizard4.Controls.Add(Me.Wheader4)
        Me.Wizard4.Controls.Add(Me.W3step1)
        Me.Wizard4.Location = New System.Drawing.Point(396, 10)
        Me.Wizard4.Margin = New System.Windows.Forms.Padding(0)
        Me.Wizard4.Name = "Wizard4"
        Me.Wizard4.Size = New System.Drawing.Size(199, 85)
        Me.Wizard4.TabIndex = 2
        Me.Wizard4.Visible = False
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(190, 307)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(400, 17)
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Marquee
        Me.ProgressBar1.TabIndex = 28
        '
        'MinutesLoad
        '
        Me.MinutesLoad.AutoSize = True
        Me.MinutesLoad.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MinutesLoad.ForeColor = System.Drawing.Color.Black
        Me.MinutesLoad.Location = New System.Drawing.Point(553, 327)
        Me.MinutesLoad.Name = "MinutesLoad"
        Me.MinutesLoad.Size = New System.Drawing.Size(37, 16)
        Me.MinutesLoad.TabIndex = 27
        Me.MinutesLoad.Text = "[info]"
        Me.MinutesLoad.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'W3step4
        '
        Me.W3step4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.W3step4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.W3step4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.W3step4.FlatAppearance.BorderSize = 0
        Me.W3step4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.W3step4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.W3step4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.W3step4.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.W3step4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.W3step4.Image = CType(resources.GetObject("W3step4.Image"), System.Drawing.Image)
        Me.W3step4.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.W3step4.Location = New System.Drawing.Point(190, 241)
        Me.W3step4.Name = "W3step4"
        Me.W3step4.Padding = New System.Windows.Forms.Padding(5)
        Me.W3step4.Size = New System.Drawing.Size(400, 51)
        Me.W3step4.TabIndex = 25
        Me.W3step4.Text = "Generate Bank account"
        Me.W3step4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.W3step4.UseVisualStyleBackColor = False
        '
        'progtext
        '
        Me.progtext.AutoSize = True
        Me.progtext.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.progtext.ForeColor = System.Drawing.Color.Black
        Me.progtext.Location = New System.Drawing.Point(192, 327)
        Me.progtext.Name = "progtext"
        Me.progtext.Size = New System.Drawing.Size(61, 16)
        Me.progtext.TabIndex = 0
        Me.progtext.Text = "[Progtext]"
        '
        'W3step3
        '
        Me.W3step3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.W3step3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.W3step3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.W3step3.FlatAppearance.BorderSize = 0
        Me.W3step3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.W3step3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.W3step3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.W3step3.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.W3step3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.W3step3.Image = CType(resources.GetObject("W3step3.Image"), System.Drawing.Image)
        Me.W3step3.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.W3step3.Location = New System.Drawing.Point(190, 189)
        Me.W3step3.Name = "W3step3"
        Me.W3step3.Padding = New System.Windows.Forms.Padding(5)
        Me.W3step3.Size = New System.Drawing.Size(400, 51)
        Me.W3step3.TabIndex = 24
        Me.W3step3.Text = "Search for savegame slots"
        Me.W3step3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.W3step3.UseVisualStyleBackColor = False
        '
        'W3step2
        '
        Me.W3step2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.W3step2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.W3step2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.W3step2.FlatAppearance.BorderSize = 0
        Me.W3step2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.W3step2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.W3step2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.W3step2.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.W3step2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.W3step2.Image = CType(resources.GetObject("W3step2.Image"), System.Drawing.Image)
        Me.W3step2.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.W3step2.Location = New System.Drawing.Point(190, 137)
        Me.W3step2.Name = "W3step2"
        Me.W3step2.Padding = New System.Windows.Forms.Padding(5)
        Me.W3step2.Size = New System.Drawing.Size(400, 51)
        Me.W3step2.TabIndex = 23
        Me.W3step2.Text = "Check if the game Directory Exists"
        Me.W3step2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.W3step2.UseVisualStyleBackColor = False
        '
        'Wheader4
        '
        Me.Wheader4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Wheader4.Font = New System.Drawing.Font("Microsoft YaHei UI Light", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wheader4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Wheader4.Location = New System.Drawing.Point(0, 32)
        Me.Wheader4.Name = "Wheader4"
        Me.Wheader4.Size = New System.Drawing.Size(199, 21)
        Me.Wheader4.TabIndex = 20
        Me.Wheader4.Text = "[headerLabel4]"
        Me.Wheader4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'W3step1
        '
        Me.W3step1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.W3step1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.W3step1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(51, Byte), Integer), CType(CType(102, Byte), Integer))
        Me.W3step1.FlatAppearance.BorderSize = 0
        Me.W3step1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.White
        Me.W3step1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.W3step1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.W3step1.Font = New System.Drawing.Font("Microsoft YaHei UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.W3step1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.W3step1.Image = CType(resources.GetObject("W3step1.Image"), System.Drawing.Image)
        Me.W3step1.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.W3step1.Location = New System.Drawing.Point(190, 85)
        Me.W3step1.Name = "W3step1"
        Me.W3step1.Padding = New System.Windows.Forms.Padding(5)
        Me.W3step1.Size = New System.Drawing.Size(400, 51)
        Me.W3step1.TabIndex = 22
        Me.W3step1.Text = "Create new path"
        Me.W3step1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.W3step1.UseVisualStyleBackColor = False
        '
        'Button4
        '
        Me.Button4.AutoSize = True
        Me.Button4.BackColor = System.Drawing.Color.IndianRed
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Button4.Location = New System.Drawing.Point(320, 63)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Padding = New System.Windows.Forms.Padding(5)
        Me.Button4.Size = New System.Drawing.Size(160, 50)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Restart Farming Bank"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.Visible = False
        '
        'wfbButtonbox
        '
        Me.wfbButtonbox.BackColor = System.Drawing.Color.White
        Me.wfbButtonbox.Controls.Add(Me.Wnext)
        Me.wfbButtonbox.Controls.Add(Me.Button4)
        Me.wfbButtonbox.Controls.Add(Me.Wcancel)
        Me.wfbButtonbox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.wfbButtonbox.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.wfbButtonbox.Location = New System.Drawing.Point(0, 430)
        Me.wfbButtonbox.Margin = New System.Windows.Forms.Padding(0)
        Me.wfbButtonbox.Name = "wfbButtonbox"
        Me.wfbButtonbox.Padding = New System.Windows.Forms.Padding(320, 10, 0, 10)
        Me.wfbButtonbox.Size = New System.Drawing.Size(784, 131)
        Me.wfbButtonbox.TabIndex = 17
        '
        'Wnext
        '
        Me.Wnext.AutoSize = True
        Me.Wnext.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.Wnext.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.Wnext.FlatAppearance.BorderSize = 0
        Me.Wnext.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Wnext.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wnext.ForeColor = System.Drawing.Color.White
        Me.Wnext.Image = CType(resources.GetObject("Wnext.Image"), System.Drawing.Image)
        Me.Wnext.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Wnext.Location = New System.Drawing.Point(320, 10)
        Me.Wnext.Margin = New System.Windows.Forms.Padding(0, 0, 0, 3)
        Me.Wnext.Name = "Wnext"
        Me.Wnext.Padding = New System.Windows.Forms.Padding(5)
        Me.Wnext.Size = New System.Drawing.Size(150, 50)
        Me.Wnext.TabIndex = 5
        Me.Wnext.Text = "[Btn2]"
        Me.Wnext.UseVisualStyleBackColor = False
        Me.Wnext.Visible = False
        '
        'Wcancel
        '
        Me.Wcancel.AutoSize = True
        Me.Wcancel.BackColor = System.Drawing.Color.Silver
        Me.Wcancel.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(104, Byte), Integer), CType(CType(201, Byte), Integer))
        Me.Wcancel.FlatAppearance.BorderSize = 0
        Me.Wcancel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Wcancel.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wcancel.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Wcancel.Location = New System.Drawing.Point(480, 10)
        Me.Wcancel.Margin = New System.Windows.Forms.Padding(0)
        Me.Wcancel.Name = "Wcancel"
        Me.Wcancel.Padding = New System.Windows.Forms.Padding(5)
        Me.Wcancel.Size = New System.Drawing.Size(150, 50)
        Me.Wcancel.TabIndex = 2
        Me.Wcancel.Text = "[Btn3]"
        Me.Wcancel.UseVisualStyleBackColor = False
        '
        'GenerateTrigger
        '
        Me.GenerateTrigger.Interval = 5000
        '
        'slotsxml
        '
        Me.slotsxml.Interval = 2000
        '
        'wfb_fuse
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(784, 561)
        Me.Controls.Add(Me.WizardSteps)
        Me.Controls.Add(Me.wfbButtonbox)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "wfb_fuse"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "[Wizard]"
        Me.ListItemsBox.ResumeLayout(False)
        Me.WizardSteps.ResumeLayout(False)
        Me.Wizard1.ResumeLayout(False)
        Me.Wizard1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Wizard2.ResumeLayout(False)
        Me.Wizard2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Wizard3.ResumeLayout(False)
        Me.Wizard3.PerformLayout()
        Me.Wizard4.ResumeLayout(False)
        Me.Wizard4.PerformLayout()
        Me.wfbButtonbox.ResumeLayout(False)
        Me.wfbButtonbox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents WlistBox As Button
    Friend WithEvents ListItemsBox As Panel
    Friend WithEvents Lnederlands As Button
    Friend WithEvents Ldeutsch As Button
    Friend WithEvents Lenglish As Button
    Friend WithEvents WizardSteps As FlowLayoutPanel
    Friend WithEvents Wizard1 As Panel
    Friend WithEvents Wizard2 As Panel
    Friend WithEvents wfbButtonbox As FlowLayoutPanel
    Friend WithEvents Wcancel As Button
    Friend WithEvents autoName As LinkLabel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Username As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Wnext As Button
    Friend WithEvents Wizard4 As Panel
    Friend WithEvents Wheader4 As Label
    Friend WithEvents Wheader1 As Label
    Friend WithEvents Wheader2 As Label
    Friend WithEvents W3step3 As Button
    Friend WithEvents W3step1 As Button
    Friend WithEvents W3step2 As Button
    Friend WithEvents W3step4 As Button
    Friend WithEvents progtext As Label
    Friend WithEvents GenerateTrigger As Timer
    Friend WithEvents MinutesLoad As Label
    Friend WithEvents slotsxml As Timer
    Friend WithEvents Wizard3 As Panel
    Friend WithEvents Label3 As Label
    Friend WithEvents Button2 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Generatorbutton As Button
    Friend WithEvents Wheader3 As Label
    Friend WithEvents LanguageTrigger As Timer
    Friend WithEvents Button1 As Button
    Friend WithEvents RadioButton2 As RadioButton
    Friend WithEvents RadioButton1 As RadioButton
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents Button4 As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Wslide4 As RadioButton
    Friend WithEvents Wslide3 As RadioButton
    Friend WithEvents Wslide2 As RadioButton
    Friend WithEvents Wslide1 As RadioButton
    Friend WithEvents Label2 As Label
End Class
