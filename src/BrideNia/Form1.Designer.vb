Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.tabAEGIS = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.btnDeleteProfile = New System.Windows.Forms.Button()
        Me.btnBeginNew = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbProfileList = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.chkBackup = New System.Windows.Forms.CheckBox()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.rbPassPrompt = New System.Windows.Forms.RadioButton()
        Me.rbNeither = New System.Windows.Forms.RadioButton()
        Me.txtEXEFilePath = New System.Windows.Forms.TextBox()
        Me.rbNumCode = New System.Windows.Forms.RadioButton()
        Me.rbBoth = New System.Windows.Forms.RadioButton()
        Me.btnChooseEXE = New System.Windows.Forms.Button()
        Me.btnDonePassword = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.btnBackspace = New System.Windows.Forms.Button()
        Me.txtNumCode = New System.Windows.Forms.TextBox()
        Me.btn0 = New System.Windows.Forms.Button()
        Me.btn9 = New System.Windows.Forms.Button()
        Me.btn8 = New System.Windows.Forms.Button()
        Me.btn7 = New System.Windows.Forms.Button()
        Me.btn6 = New System.Windows.Forms.Button()
        Me.btn5 = New System.Windows.Forms.Button()
        Me.btn4 = New System.Windows.Forms.Button()
        Me.btn3 = New System.Windows.Forms.Button()
        Me.btn2 = New System.Windows.Forms.Button()
        Me.btn1 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtPassword2 = New System.Windows.Forms.TextBox()
        Me.txtPassword1 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.rbRunNoPass = New System.Windows.Forms.RadioButton()
        Me.btnDoneTime = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.cmbEndAMPM = New System.Windows.Forms.ComboBox()
        Me.cmbStartAMPM = New System.Windows.Forms.ComboBox()
        Me.cmbEndMinute = New System.Windows.Forms.ComboBox()
        Me.cmbEndHour = New System.Windows.Forms.ComboBox()
        Me.cmbStartMinute = New System.Windows.Forms.ComboBox()
        Me.cmbStartHour = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.btnRemove = New System.Windows.Forms.Button()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.rbNoRun = New System.Windows.Forms.RadioButton()
        Me.rbRunPass = New System.Windows.Forms.RadioButton()
        Me.lstTimes = New System.Windows.Forms.ListBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.txtTimeout = New System.Windows.Forms.TextBox()
        Me.btnDoneOther = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.chkCaseSensitive = New System.Windows.Forms.CheckBox()
        Me.txtAttempts = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkUseSystemColor = New System.Windows.Forms.CheckBox()
        Me.chkRight = New System.Windows.Forms.CheckBox()
        Me.chkCenter = New System.Windows.Forms.CheckBox()
        Me.chkLeft = New System.Windows.Forms.CheckBox()
        Me.txtPromptText = New System.Windows.Forms.TextBox()
        Me.txtWindowTitle = New System.Windows.Forms.TextBox()
        Me.PicPassboxColor = New System.Windows.Forms.PictureBox()
        Me.picButtonColor = New System.Windows.Forms.PictureBox()
        Me.picTextColor = New System.Windows.Forms.PictureBox()
        Me.picBGColor = New System.Windows.Forms.PictureBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.txtNumCodeRemove = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.txtPasswordRemove2 = New System.Windows.Forms.TextBox()
        Me.txtPasswordRemove1 = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.txtEXEFilePathRemove = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.btnRemoveBrideNia = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.txtBrideNiaword2 = New System.Windows.Forms.TextBox()
        Me.txtBrideNiaword1 = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Button25 = New System.Windows.Forms.Button()
        Me.lblWebLink = New System.Windows.Forms.LinkLabel()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.PercentBar = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolTip = New System.Windows.Forms.ToolStripStatusLabel()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.DirectorySearcher1 = New System.DirectoryServices.DirectorySearcher()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.createnewdir = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.RegistrationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RegisterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tabAEGIS.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.PicPassboxColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picButtonColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTextColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBGColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tabAEGIS
        '
        Me.tabAEGIS.AllowDrop = True
        Me.tabAEGIS.Controls.Add(Me.TabPage1)
        Me.tabAEGIS.Controls.Add(Me.TabPage2)
        Me.tabAEGIS.Controls.Add(Me.TabPage3)
        Me.tabAEGIS.Controls.Add(Me.TabPage4)
        Me.tabAEGIS.Controls.Add(Me.TabPage6)
        Me.tabAEGIS.Controls.Add(Me.TabPage5)
        Me.tabAEGIS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabAEGIS.HotTrack = True
        Me.tabAEGIS.ImageList = Me.ImageList1
        Me.tabAEGIS.ItemSize = New System.Drawing.Size(140, 56)
        Me.tabAEGIS.Location = New System.Drawing.Point(2, 31)
        Me.tabAEGIS.Name = "tabAEGIS"
        Me.tabAEGIS.SelectedIndex = 0
        Me.tabAEGIS.ShowToolTips = True
        Me.tabAEGIS.Size = New System.Drawing.Size(603, 465)
        Me.tabAEGIS.SizeMode = System.Windows.Forms.TabSizeMode.Fixed
        Me.tabAEGIS.TabIndex = 1
        Me.tabAEGIS.Tag = ""
        '
        'TabPage1
        '
        Me.TabPage1.AllowDrop = True
        Me.TabPage1.BackColor = System.Drawing.Color.Transparent
        Me.TabPage1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TabPage1.Controls.Add(Me.btnDeleteProfile)
        Me.TabPage1.Controls.Add(Me.btnBeginNew)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.cmbProfileList)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.PictureBox3)
        Me.TabPage1.ImageKey = "Floppy.png"
        Me.TabPage1.Location = New System.Drawing.Point(4, 60)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(595, 401)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Profiles"
        Me.TabPage1.ToolTipText = "Open an Existing Program Profile, or Place a New Password"
        '
        'btnDeleteProfile
        '
        Me.btnDeleteProfile.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteProfile.Location = New System.Drawing.Point(527, 229)
        Me.btnDeleteProfile.Name = "btnDeleteProfile"
        Me.btnDeleteProfile.Size = New System.Drawing.Size(24, 24)
        Me.btnDeleteProfile.TabIndex = 4
        Me.btnDeleteProfile.Text = "X"
        Me.btnDeleteProfile.UseVisualStyleBackColor = True
        '
        'btnBeginNew
        '
        Me.btnBeginNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBeginNew.Location = New System.Drawing.Point(186, 308)
        Me.btnBeginNew.Name = "btnBeginNew"
        Me.btnBeginNew.Size = New System.Drawing.Size(230, 52)
        Me.btnBeginNew.TabIndex = 3
        Me.btnBeginNew.Text = "Start"
        Me.btnBeginNew.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(33, 271)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(316, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "... or click below to password protect a new program."
        '
        'cmbProfileList
        '
        Me.cmbProfileList.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmbProfileList.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbProfileList.FormattingEnabled = True
        Me.cmbProfileList.Items.AddRange(New Object() {"Select a Program Profile"})
        Me.cmbProfileList.Location = New System.Drawing.Point(36, 229)
        Me.cmbProfileList.Name = "cmbProfileList"
        Me.cmbProfileList.Size = New System.Drawing.Size(485, 24)
        Me.cmbProfileList.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(23, 204)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(312, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Open an existing program profile from the list below:"
        '
        'PictureBox3
        '
        Me.PictureBox3.ErrorImage = Nothing
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.InitialImage = Nothing
        Me.PictureBox3.Location = New System.Drawing.Point(-16, 6)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(637, 195)
        Me.PictureBox3.TabIndex = 6
        Me.PictureBox3.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TabPage2.Controls.Add(Me.chkBackup)
        Me.TabPage2.Controls.Add(Me.Button24)
        Me.TabPage2.Controls.Add(Me.rbPassPrompt)
        Me.TabPage2.Controls.Add(Me.rbNeither)
        Me.TabPage2.Controls.Add(Me.txtEXEFilePath)
        Me.TabPage2.Controls.Add(Me.rbNumCode)
        Me.TabPage2.Controls.Add(Me.rbBoth)
        Me.TabPage2.Controls.Add(Me.btnChooseEXE)
        Me.TabPage2.Controls.Add(Me.btnDonePassword)
        Me.TabPage2.Controls.Add(Me.GroupBox2)
        Me.TabPage2.Controls.Add(Me.GroupBox1)
        Me.TabPage2.Controls.Add(Me.PictureBox7)
        Me.TabPage2.ImageIndex = 0
        Me.TabPage2.Location = New System.Drawing.Point(4, 60)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(595, 401)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "New Password"
        Me.TabPage2.ToolTipText = "Choose a Program to Password Protect"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'chkBackup
        '
        Me.chkBackup.AutoSize = True
        Me.chkBackup.Location = New System.Drawing.Point(468, 375)
        Me.chkBackup.Name = "chkBackup"
        Me.chkBackup.Size = New System.Drawing.Size(110, 20)
        Me.chkBackup.TabIndex = 24
        Me.chkBackup.Text = "Make Backup"
        Me.chkBackup.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(482, 302)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(61, 26)
        Me.Button24.TabIndex = 28
        Me.Button24.Text = "Button24"
        Me.Button24.UseVisualStyleBackColor = True
        Me.Button24.Visible = False
        '
        'rbPassPrompt
        '
        Me.rbPassPrompt.AutoSize = True
        Me.rbPassPrompt.Checked = True
        Me.rbPassPrompt.Location = New System.Drawing.Point(446, 210)
        Me.rbPassPrompt.Name = "rbPassPrompt"
        Me.rbPassPrompt.Size = New System.Drawing.Size(132, 20)
        Me.rbPassPrompt.TabIndex = 26
        Me.rbPassPrompt.TabStop = True
        Me.rbPassPrompt.Text = "Password Prompt"
        Me.rbPassPrompt.UseVisualStyleBackColor = True
        '
        'rbNeither
        '
        Me.rbNeither.AutoSize = True
        Me.rbNeither.Location = New System.Drawing.Point(446, 279)
        Me.rbNeither.Name = "rbNeither"
        Me.rbNeither.Size = New System.Drawing.Size(97, 20)
        Me.rbNeither.TabIndex = 27
        Me.rbNeither.TabStop = True
        Me.rbNeither.Text = "Use Neither"
        Me.rbNeither.UseVisualStyleBackColor = True
        '
        'txtEXEFilePath
        '
        Me.txtEXEFilePath.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtEXEFilePath.Location = New System.Drawing.Point(224, 149)
        Me.txtEXEFilePath.Name = "txtEXEFilePath"
        Me.txtEXEFilePath.Size = New System.Drawing.Size(301, 22)
        Me.txtEXEFilePath.TabIndex = 13
        '
        'rbNumCode
        '
        Me.rbNumCode.AutoSize = True
        Me.rbNumCode.Location = New System.Drawing.Point(446, 233)
        Me.rbNumCode.Name = "rbNumCode"
        Me.rbNumCode.Size = New System.Drawing.Size(123, 20)
        Me.rbNumCode.TabIndex = 25
        Me.rbNumCode.TabStop = True
        Me.rbNumCode.Text = "Numerical Code"
        Me.rbNumCode.UseVisualStyleBackColor = True
        '
        'rbBoth
        '
        Me.rbBoth.AutoSize = True
        Me.rbBoth.Location = New System.Drawing.Point(446, 256)
        Me.rbBoth.Name = "rbBoth"
        Me.rbBoth.Size = New System.Drawing.Size(81, 20)
        Me.rbBoth.TabIndex = 24
        Me.rbBoth.TabStop = True
        Me.rbBoth.Text = "Use Both"
        Me.rbBoth.UseVisualStyleBackColor = True
        '
        'btnChooseEXE
        '
        Me.btnChooseEXE.Location = New System.Drawing.Point(528, 148)
        Me.btnChooseEXE.Name = "btnChooseEXE"
        Me.btnChooseEXE.Size = New System.Drawing.Size(29, 25)
        Me.btnChooseEXE.TabIndex = 14
        Me.btnChooseEXE.UseVisualStyleBackColor = True
        '
        'btnDonePassword
        '
        Me.btnDonePassword.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDonePassword.Location = New System.Drawing.Point(466, 327)
        Me.btnDonePassword.Name = "btnDonePassword"
        Me.btnDonePassword.Size = New System.Drawing.Size(96, 45)
        Me.btnDonePassword.TabIndex = 12
        Me.btnDonePassword.Text = "Done"
        Me.btnDonePassword.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnBackspace)
        Me.GroupBox2.Controls.Add(Me.txtNumCode)
        Me.GroupBox2.Controls.Add(Me.btn0)
        Me.GroupBox2.Controls.Add(Me.btn9)
        Me.GroupBox2.Controls.Add(Me.btn8)
        Me.GroupBox2.Controls.Add(Me.btn7)
        Me.GroupBox2.Controls.Add(Me.btn6)
        Me.GroupBox2.Controls.Add(Me.btn5)
        Me.GroupBox2.Controls.Add(Me.btn4)
        Me.GroupBox2.Controls.Add(Me.btn3)
        Me.GroupBox2.Controls.Add(Me.btn2)
        Me.GroupBox2.Controls.Add(Me.btn1)
        Me.GroupBox2.Location = New System.Drawing.Point(13, 256)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(418, 142)
        Me.GroupBox2.TabIndex = 10
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Numerical Code Protection"
        '
        'btnBackspace
        '
        Me.btnBackspace.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackspace.Location = New System.Drawing.Point(360, 93)
        Me.btnBackspace.Name = "btnBackspace"
        Me.btnBackspace.Size = New System.Drawing.Size(33, 33)
        Me.btnBackspace.TabIndex = 23
        Me.btnBackspace.Text = "<"
        Me.btnBackspace.UseVisualStyleBackColor = True
        '
        'txtNumCode
        '
        Me.txtNumCode.Location = New System.Drawing.Point(218, 65)
        Me.txtNumCode.Name = "txtNumCode"
        Me.txtNumCode.ShortcutsEnabled = False
        Me.txtNumCode.Size = New System.Drawing.Size(175, 22)
        Me.txtNumCode.TabIndex = 22
        '
        'btn0
        '
        Me.btn0.Location = New System.Drawing.Point(174, 104)
        Me.btn0.Name = "btn0"
        Me.btn0.Size = New System.Drawing.Size(33, 33)
        Me.btn0.TabIndex = 21
        Me.btn0.Text = "0"
        Me.btn0.UseVisualStyleBackColor = True
        '
        'btn9
        '
        Me.btn9.Location = New System.Drawing.Point(135, 104)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(33, 33)
        Me.btn9.TabIndex = 20
        Me.btn9.Text = "9"
        Me.btn9.UseVisualStyleBackColor = True
        '
        'btn8
        '
        Me.btn8.Location = New System.Drawing.Point(96, 104)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(33, 33)
        Me.btn8.TabIndex = 19
        Me.btn8.Text = "8"
        Me.btn8.UseVisualStyleBackColor = True
        '
        'btn7
        '
        Me.btn7.Location = New System.Drawing.Point(57, 104)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(33, 33)
        Me.btn7.TabIndex = 18
        Me.btn7.Text = "7"
        Me.btn7.UseVisualStyleBackColor = True
        '
        'btn6
        '
        Me.btn6.Location = New System.Drawing.Point(135, 65)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(33, 33)
        Me.btn6.TabIndex = 17
        Me.btn6.Text = "6"
        Me.btn6.UseVisualStyleBackColor = True
        '
        'btn5
        '
        Me.btn5.Location = New System.Drawing.Point(96, 65)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(33, 33)
        Me.btn5.TabIndex = 16
        Me.btn5.Text = "5"
        Me.btn5.UseVisualStyleBackColor = True
        '
        'btn4
        '
        Me.btn4.Location = New System.Drawing.Point(57, 65)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(33, 33)
        Me.btn4.TabIndex = 15
        Me.btn4.Text = "4"
        Me.btn4.UseVisualStyleBackColor = True
        '
        'btn3
        '
        Me.btn3.Location = New System.Drawing.Point(135, 26)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(33, 33)
        Me.btn3.TabIndex = 14
        Me.btn3.Text = "3"
        Me.btn3.UseVisualStyleBackColor = True
        '
        'btn2
        '
        Me.btn2.Location = New System.Drawing.Point(96, 26)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(33, 33)
        Me.btn2.TabIndex = 13
        Me.btn2.Text = "2"
        Me.btn2.UseVisualStyleBackColor = True
        '
        'btn1
        '
        Me.btn1.Location = New System.Drawing.Point(57, 26)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(33, 33)
        Me.btn1.TabIndex = 12
        Me.btn1.Text = "1"
        Me.btn1.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtPassword2)
        Me.GroupBox1.Controls.Add(Me.txtPassword1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(61, 177)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(370, 79)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Password Protection"
        '
        'txtPassword2
        '
        Me.txtPassword2.Location = New System.Drawing.Point(170, 48)
        Me.txtPassword2.MaxLength = 64
        Me.txtPassword2.Name = "txtPassword2"
        Me.txtPassword2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword2.ShortcutsEnabled = False
        Me.txtPassword2.Size = New System.Drawing.Size(175, 22)
        Me.txtPassword2.TabIndex = 15
        '
        'txtPassword1
        '
        Me.txtPassword1.Location = New System.Drawing.Point(170, 23)
        Me.txtPassword1.MaxLength = 64
        Me.txtPassword1.Name = "txtPassword1"
        Me.txtPassword1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPassword1.ShortcutsEnabled = False
        Me.txtPassword1.Size = New System.Drawing.Size(175, 22)
        Me.txtPassword1.TabIndex = 14
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(89, 48)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(56, 16)
        Me.Label10.TabIndex = 13
        Me.Label10.Text = "Repeat:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(35, 26)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 16)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "Password to use:"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'PictureBox7
        '
        Me.PictureBox7.ErrorImage = Nothing
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(-15, 7)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(665, 190)
        Me.PictureBox7.TabIndex = 17
        Me.PictureBox7.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.ListBox2)
        Me.TabPage3.Controls.Add(Me.ListBox1)
        Me.TabPage3.Controls.Add(Me.Button26)
        Me.TabPage3.Controls.Add(Me.rbRunNoPass)
        Me.TabPage3.Controls.Add(Me.btnDoneTime)
        Me.TabPage3.Controls.Add(Me.Label7)
        Me.TabPage3.Controls.Add(Me.cmbEndAMPM)
        Me.TabPage3.Controls.Add(Me.cmbStartAMPM)
        Me.TabPage3.Controls.Add(Me.cmbEndMinute)
        Me.TabPage3.Controls.Add(Me.cmbEndHour)
        Me.TabPage3.Controls.Add(Me.cmbStartMinute)
        Me.TabPage3.Controls.Add(Me.cmbStartHour)
        Me.TabPage3.Controls.Add(Me.Label4)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.btnRemove)
        Me.TabPage3.Controls.Add(Me.btnAdd)
        Me.TabPage3.Controls.Add(Me.rbNoRun)
        Me.TabPage3.Controls.Add(Me.rbRunPass)
        Me.TabPage3.Controls.Add(Me.lstTimes)
        Me.TabPage3.Controls.Add(Me.PictureBox4)
        Me.TabPage3.ImageKey = "Calendar (4).ico"
        Me.TabPage3.Location = New System.Drawing.Point(4, 60)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(595, 401)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Time Control"
        Me.TabPage3.ToolTipText = "Add or Remove Time Limits"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Location = New System.Drawing.Point(466, 253)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(110, 68)
        Me.ListBox2.TabIndex = 22
        Me.ListBox2.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(438, 160)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(151, 68)
        Me.ListBox1.TabIndex = 21
        Me.ListBox1.Visible = False
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(521, 229)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(68, 25)
        Me.Button26.TabIndex = 20
        Me.Button26.Text = "Button26"
        Me.Button26.UseVisualStyleBackColor = True
        Me.Button26.Visible = False
        '
        'rbRunNoPass
        '
        Me.rbRunNoPass.AutoSize = True
        Me.rbRunNoPass.Location = New System.Drawing.Point(266, 253)
        Me.rbRunNoPass.Name = "rbRunNoPass"
        Me.rbRunNoPass.Size = New System.Drawing.Size(160, 20)
        Me.rbRunNoPass.TabIndex = 19
        Me.rbRunNoPass.TabStop = True
        Me.rbRunNoPass.Text = "Run Without Password"
        Me.rbRunNoPass.UseVisualStyleBackColor = True
        '
        'btnDoneTime
        '
        Me.btnDoneTime.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDoneTime.Location = New System.Drawing.Point(466, 327)
        Me.btnDoneTime.Name = "btnDoneTime"
        Me.btnDoneTime.Size = New System.Drawing.Size(96, 45)
        Me.btnDoneTime.TabIndex = 13
        Me.btnDoneTime.Text = "Continue"
        Me.btnDoneTime.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(219, 205)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(11, 16)
        Me.Label7.TabIndex = 17
        Me.Label7.Text = ":"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(219, 174)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(11, 16)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = ":"
        '
        'cmbEndAMPM
        '
        Me.cmbEndAMPM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmbEndAMPM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEndAMPM.FormattingEnabled = True
        Me.cmbEndAMPM.Items.AddRange(New Object() {"AM", "PM"})
        Me.cmbEndAMPM.Location = New System.Drawing.Point(346, 202)
        Me.cmbEndAMPM.MaxLength = 2
        Me.cmbEndAMPM.Name = "cmbEndAMPM"
        Me.cmbEndAMPM.Size = New System.Drawing.Size(43, 24)
        Me.cmbEndAMPM.TabIndex = 15
        '
        'cmbStartAMPM
        '
        Me.cmbStartAMPM.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmbStartAMPM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStartAMPM.FormattingEnabled = True
        Me.cmbStartAMPM.Items.AddRange(New Object() {"AM", "PM"})
        Me.cmbStartAMPM.Location = New System.Drawing.Point(346, 170)
        Me.cmbStartAMPM.MaxLength = 2
        Me.cmbStartAMPM.Name = "cmbStartAMPM"
        Me.cmbStartAMPM.Size = New System.Drawing.Size(43, 24)
        Me.cmbStartAMPM.TabIndex = 14
        '
        'cmbEndMinute
        '
        Me.cmbEndMinute.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmbEndMinute.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEndMinute.FormattingEnabled = True
        Me.cmbEndMinute.Items.AddRange(New Object() {"End Minute", "00", "05", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "59"})
        Me.cmbEndMinute.Location = New System.Drawing.Point(235, 202)
        Me.cmbEndMinute.MaxDropDownItems = 13
        Me.cmbEndMinute.MaxLength = 2
        Me.cmbEndMinute.Name = "cmbEndMinute"
        Me.cmbEndMinute.Size = New System.Drawing.Size(105, 24)
        Me.cmbEndMinute.TabIndex = 13
        '
        'cmbEndHour
        '
        Me.cmbEndHour.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmbEndHour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbEndHour.FormattingEnabled = True
        Me.cmbEndHour.Items.AddRange(New Object() {"End Hour", "12", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11"})
        Me.cmbEndHour.Location = New System.Drawing.Point(120, 202)
        Me.cmbEndHour.MaxDropDownItems = 13
        Me.cmbEndHour.MaxLength = 2
        Me.cmbEndHour.Name = "cmbEndHour"
        Me.cmbEndHour.Size = New System.Drawing.Size(93, 24)
        Me.cmbEndHour.TabIndex = 12
        '
        'cmbStartMinute
        '
        Me.cmbStartMinute.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmbStartMinute.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStartMinute.FormattingEnabled = True
        Me.cmbStartMinute.Items.AddRange(New Object() {"Start Minute", "00", "05", "10", "15", "20", "25", "30", "35", "40", "45", "50", "55", "59"})
        Me.cmbStartMinute.Location = New System.Drawing.Point(235, 170)
        Me.cmbStartMinute.MaxDropDownItems = 13
        Me.cmbStartMinute.MaxLength = 2
        Me.cmbStartMinute.Name = "cmbStartMinute"
        Me.cmbStartMinute.Size = New System.Drawing.Size(105, 24)
        Me.cmbStartMinute.TabIndex = 11
        '
        'cmbStartHour
        '
        Me.cmbStartHour.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cmbStartHour.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbStartHour.FormattingEnabled = True
        Me.cmbStartHour.Items.AddRange(New Object() {"Start Hour", "12", "01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11"})
        Me.cmbStartHour.Location = New System.Drawing.Point(120, 170)
        Me.cmbStartHour.MaxDropDownItems = 13
        Me.cmbStartHour.MaxLength = 2
        Me.cmbStartHour.Name = "cmbStartHour"
        Me.cmbStartHour.Size = New System.Drawing.Size(93, 24)
        Me.cmbStartHour.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(61, 207)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(28, 16)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "To:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(61, 174)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(42, 16)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "From:"
        '
        'btnRemove
        '
        Me.btnRemove.Location = New System.Drawing.Point(54, 365)
        Me.btnRemove.Name = "btnRemove"
        Me.btnRemove.Size = New System.Drawing.Size(90, 23)
        Me.btnRemove.TabIndex = 6
        Me.btnRemove.Text = "Remove"
        Me.btnRemove.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Location = New System.Drawing.Point(344, 364)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(91, 24)
        Me.btnAdd.TabIndex = 5
        Me.btnAdd.Text = "Add"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'rbNoRun
        '
        Me.rbNoRun.AutoSize = True
        Me.rbNoRun.Location = New System.Drawing.Point(64, 253)
        Me.rbNoRun.Name = "rbNoRun"
        Me.rbNoRun.Size = New System.Drawing.Size(173, 20)
        Me.rbNoRun.TabIndex = 4
        Me.rbNoRun.Text = "Disallow Program to Run"
        Me.rbNoRun.UseVisualStyleBackColor = True
        '
        'rbRunPass
        '
        Me.rbRunPass.AutoSize = True
        Me.rbRunPass.Checked = True
        Me.rbRunPass.Location = New System.Drawing.Point(64, 231)
        Me.rbRunPass.Name = "rbRunPass"
        Me.rbRunPass.Size = New System.Drawing.Size(138, 20)
        Me.rbRunPass.TabIndex = 3
        Me.rbRunPass.TabStop = True
        Me.rbRunPass.Text = "Run with Password"
        Me.rbRunPass.UseVisualStyleBackColor = True
        '
        'lstTimes
        '
        Me.lstTimes.FormattingEnabled = True
        Me.lstTimes.ItemHeight = 16
        Me.lstTimes.Location = New System.Drawing.Point(42, 275)
        Me.lstTimes.Name = "lstTimes"
        Me.lstTimes.Size = New System.Drawing.Size(404, 84)
        Me.lstTimes.TabIndex = 2
        '
        'PictureBox4
        '
        Me.PictureBox4.ErrorImage = Nothing
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(-15, 7)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(665, 192)
        Me.PictureBox4.TabIndex = 23
        Me.PictureBox4.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.txtTimeout)
        Me.TabPage4.Controls.Add(Me.btnDoneOther)
        Me.TabPage4.Controls.Add(Me.Label18)
        Me.TabPage4.Controls.Add(Me.chkCaseSensitive)
        Me.TabPage4.Controls.Add(Me.txtAttempts)
        Me.TabPage4.Controls.Add(Me.GroupBox3)
        Me.TabPage4.Controls.Add(Me.Label19)
        Me.TabPage4.Controls.Add(Me.PictureBox5)
        Me.TabPage4.ImageIndex = 2
        Me.TabPage4.Location = New System.Drawing.Point(4, 60)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(595, 401)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Other Options"
        Me.TabPage4.ToolTipText = "Other Security Settings, and Visual Customization"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'txtTimeout
        '
        Me.txtTimeout.Location = New System.Drawing.Point(494, 217)
        Me.txtTimeout.Name = "txtTimeout"
        Me.txtTimeout.Size = New System.Drawing.Size(81, 22)
        Me.txtTimeout.TabIndex = 18
        Me.txtTimeout.Text = "3"
        Me.txtTimeout.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnDoneOther
        '
        Me.btnDoneOther.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDoneOther.Location = New System.Drawing.Point(493, 321)
        Me.btnDoneOther.Name = "btnDoneOther"
        Me.btnDoneOther.Size = New System.Drawing.Size(96, 45)
        Me.btnDoneOther.TabIndex = 15
        Me.btnDoneOther.Text = "Continue"
        Me.btnDoneOther.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(475, 194)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(87, 16)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Delays (sec):"
        '
        'chkCaseSensitive
        '
        Me.chkCaseSensitive.AutoSize = True
        Me.chkCaseSensitive.Location = New System.Drawing.Point(478, 295)
        Me.chkCaseSensitive.Name = "chkCaseSensitive"
        Me.chkCaseSensitive.Size = New System.Drawing.Size(117, 20)
        Me.chkCaseSensitive.TabIndex = 4
        Me.chkCaseSensitive.Text = "Case Sensitive"
        Me.chkCaseSensitive.UseVisualStyleBackColor = True
        '
        'txtAttempts
        '
        Me.txtAttempts.Location = New System.Drawing.Point(494, 265)
        Me.txtAttempts.Name = "txtAttempts"
        Me.txtAttempts.Size = New System.Drawing.Size(81, 22)
        Me.txtAttempts.TabIndex = 2
        Me.txtAttempts.Text = "3"
        Me.txtAttempts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.chkUseSystemColor)
        Me.GroupBox3.Controls.Add(Me.chkRight)
        Me.GroupBox3.Controls.Add(Me.chkCenter)
        Me.GroupBox3.Controls.Add(Me.chkLeft)
        Me.GroupBox3.Controls.Add(Me.txtPromptText)
        Me.GroupBox3.Controls.Add(Me.txtWindowTitle)
        Me.GroupBox3.Controls.Add(Me.PicPassboxColor)
        Me.GroupBox3.Controls.Add(Me.picButtonColor)
        Me.GroupBox3.Controls.Add(Me.picTextColor)
        Me.GroupBox3.Controls.Add(Me.picBGColor)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Location = New System.Drawing.Point(52, 176)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(420, 218)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Custom Interface Design"
        '
        'chkUseSystemColor
        '
        Me.chkUseSystemColor.AutoSize = True
        Me.chkUseSystemColor.Checked = True
        Me.chkUseSystemColor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkUseSystemColor.Location = New System.Drawing.Point(177, 94)
        Me.chkUseSystemColor.Name = "chkUseSystemColor"
        Me.chkUseSystemColor.Size = New System.Drawing.Size(180, 20)
        Me.chkUseSystemColor.TabIndex = 16
        Me.chkUseSystemColor.Text = "Use Default System Color"
        Me.chkUseSystemColor.UseVisualStyleBackColor = True
        '
        'chkRight
        '
        Me.chkRight.AutoSize = True
        Me.chkRight.Location = New System.Drawing.Point(303, 197)
        Me.chkRight.Name = "chkRight"
        Me.chkRight.Size = New System.Drawing.Size(58, 20)
        Me.chkRight.TabIndex = 14
        Me.chkRight.Text = "Right"
        Me.chkRight.UseVisualStyleBackColor = True
        '
        'chkCenter
        '
        Me.chkCenter.AutoSize = True
        Me.chkCenter.Checked = True
        Me.chkCenter.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkCenter.Enabled = False
        Me.chkCenter.Location = New System.Drawing.Point(202, 196)
        Me.chkCenter.Name = "chkCenter"
        Me.chkCenter.Size = New System.Drawing.Size(66, 20)
        Me.chkCenter.TabIndex = 13
        Me.chkCenter.Text = "Center"
        Me.chkCenter.UseVisualStyleBackColor = True
        '
        'chkLeft
        '
        Me.chkLeft.AutoSize = True
        Me.chkLeft.Location = New System.Drawing.Point(111, 196)
        Me.chkLeft.Name = "chkLeft"
        Me.chkLeft.Size = New System.Drawing.Size(48, 20)
        Me.chkLeft.TabIndex = 12
        Me.chkLeft.Text = "Left"
        Me.chkLeft.UseVisualStyleBackColor = True
        '
        'txtPromptText
        '
        Me.txtPromptText.AcceptsReturn = True
        Me.txtPromptText.AcceptsTab = True
        Me.txtPromptText.Location = New System.Drawing.Point(111, 149)
        Me.txtPromptText.Multiline = True
        Me.txtPromptText.Name = "txtPromptText"
        Me.txtPromptText.Size = New System.Drawing.Size(250, 42)
        Me.txtPromptText.TabIndex = 11
        Me.txtPromptText.Text = "Please enter password" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "or digital pass code to continue."
        Me.txtPromptText.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWindowTitle
        '
        Me.txtWindowTitle.Location = New System.Drawing.Point(111, 121)
        Me.txtWindowTitle.MaxLength = 333
        Me.txtWindowTitle.Name = "txtWindowTitle"
        Me.txtWindowTitle.Size = New System.Drawing.Size(250, 22)
        Me.txtWindowTitle.TabIndex = 10
        Me.txtWindowTitle.Text = "AEGIS Security Prompt"
        '
        'PicPassboxColor
        '
        Me.PicPassboxColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PicPassboxColor.Location = New System.Drawing.Point(371, 57)
        Me.PicPassboxColor.Name = "PicPassboxColor"
        Me.PicPassboxColor.Size = New System.Drawing.Size(31, 30)
        Me.PicPassboxColor.TabIndex = 9
        Me.PicPassboxColor.TabStop = False
        '
        'picButtonColor
        '
        Me.picButtonColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picButtonColor.Location = New System.Drawing.Point(371, 21)
        Me.picButtonColor.Name = "picButtonColor"
        Me.picButtonColor.Size = New System.Drawing.Size(31, 30)
        Me.picButtonColor.TabIndex = 8
        Me.picButtonColor.TabStop = False
        '
        'picTextColor
        '
        Me.picTextColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picTextColor.Location = New System.Drawing.Point(177, 57)
        Me.picTextColor.Name = "picTextColor"
        Me.picTextColor.Size = New System.Drawing.Size(31, 30)
        Me.picTextColor.TabIndex = 7
        Me.picTextColor.TabStop = False
        '
        'picBGColor
        '
        Me.picBGColor.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.picBGColor.Location = New System.Drawing.Point(177, 21)
        Me.picBGColor.Name = "picBGColor"
        Me.picBGColor.Size = New System.Drawing.Size(31, 30)
        Me.picBGColor.TabIndex = 6
        Me.picBGColor.TabStop = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 124)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(88, 16)
        Me.Label17.TabIndex = 5
        Me.Label17.Text = "Window Title:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(11, 145)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(83, 16)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "Prompt Text:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(229, 66)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(132, 16)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Password Box Color:"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(229, 32)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(83, 16)
        Me.Label14.TabIndex = 2
        Me.Label14.Text = "Button Color:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(44, 66)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 16)
        Me.Label13.TabIndex = 1
        Me.Label13.Text = "Text Color:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(44, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(119, 16)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Background Color:"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(475, 246)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(88, 16)
        Me.Label19.TabIndex = 1
        Me.Label19.Text = "Fail Attempts:"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(-15, 7)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(811, 198)
        Me.PictureBox5.TabIndex = 2
        Me.PictureBox5.TabStop = False
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.txtNumCodeRemove)
        Me.TabPage6.Controls.Add(Me.Label31)
        Me.TabPage6.Controls.Add(Me.txtPasswordRemove2)
        Me.TabPage6.Controls.Add(Me.txtPasswordRemove1)
        Me.TabPage6.Controls.Add(Me.Label29)
        Me.TabPage6.Controls.Add(Me.Label30)
        Me.TabPage6.Controls.Add(Me.Button23)
        Me.TabPage6.Controls.Add(Me.txtEXEFilePathRemove)
        Me.TabPage6.Controls.Add(Me.Label28)
        Me.TabPage6.Controls.Add(Me.Label27)
        Me.TabPage6.Controls.Add(Me.Button22)
        Me.TabPage6.Controls.Add(Me.PictureBox2)
        Me.TabPage6.ImageIndex = 0
        Me.TabPage6.Location = New System.Drawing.Point(4, 60)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(595, 401)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Remove Password"
        Me.TabPage6.ToolTipText = "Remove a Password from a Protected Program"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'txtNumCodeRemove
        '
        Me.txtNumCodeRemove.Location = New System.Drawing.Point(244, 342)
        Me.txtNumCodeRemove.MaxLength = 64
        Me.txtNumCodeRemove.Name = "txtNumCodeRemove"
        Me.txtNumCodeRemove.ShortcutsEnabled = False
        Me.txtNumCodeRemove.Size = New System.Drawing.Size(175, 22)
        Me.txtNumCodeRemove.TabIndex = 21
        Me.txtNumCodeRemove.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(122, 345)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(108, 16)
        Me.Label31.TabIndex = 20
        Me.Label31.Text = "Numerical Code:"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'txtPasswordRemove2
        '
        Me.txtPasswordRemove2.Location = New System.Drawing.Point(244, 307)
        Me.txtPasswordRemove2.MaxLength = 64
        Me.txtPasswordRemove2.Name = "txtPasswordRemove2"
        Me.txtPasswordRemove2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPasswordRemove2.ShortcutsEnabled = False
        Me.txtPasswordRemove2.Size = New System.Drawing.Size(175, 22)
        Me.txtPasswordRemove2.TabIndex = 19
        '
        'txtPasswordRemove1
        '
        Me.txtPasswordRemove1.Location = New System.Drawing.Point(244, 270)
        Me.txtPasswordRemove1.MaxLength = 64
        Me.txtPasswordRemove1.Name = "txtPasswordRemove1"
        Me.txtPasswordRemove1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtPasswordRemove1.ShortcutsEnabled = False
        Me.txtPasswordRemove1.Size = New System.Drawing.Size(175, 22)
        Me.txtPasswordRemove1.TabIndex = 18
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(174, 313)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(56, 16)
        Me.Label29.TabIndex = 17
        Me.Label29.Text = "Repeat:"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(159, 276)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(71, 16)
        Me.Label30.TabIndex = 16
        Me.Label30.Text = "Password:"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(528, 148)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(29, 25)
        Me.Button23.TabIndex = 15
        Me.Button23.UseVisualStyleBackColor = True
        '
        'txtEXEFilePathRemove
        '
        Me.txtEXEFilePathRemove.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(148, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.txtEXEFilePathRemove.Location = New System.Drawing.Point(224, 149)
        Me.txtEXEFilePathRemove.Name = "txtEXEFilePathRemove"
        Me.txtEXEFilePathRemove.Size = New System.Drawing.Size(301, 22)
        Me.txtEXEFilePathRemove.TabIndex = 6
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(110, 152)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(63, 16)
        Me.Label28.TabIndex = 5
        Me.Label28.Text = "File Path:"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(64, 212)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(412, 32)
        Me.Label27.TabIndex = 4
        Me.Label27.Text = "To remove a password from an existing program, locate the file path " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and enter the password and/or numerical" & _
            " code below."
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(444, 326)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(136, 62)
        Me.Button22.TabIndex = 0
        Me.Button22.Text = "Remove"
        Me.Button22.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(-15, 7)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(751, 192)
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.Label26)
        Me.TabPage5.Controls.Add(Me.btnRemoveBrideNia)
        Me.TabPage5.Controls.Add(Me.Button20)
        Me.TabPage5.Controls.Add(Me.txtBrideNiaword2)
        Me.TabPage5.Controls.Add(Me.txtBrideNiaword1)
        Me.TabPage5.Controls.Add(Me.Label25)
        Me.TabPage5.Controls.Add(Me.Label24)
        Me.TabPage5.Controls.Add(Me.Label23)
        Me.TabPage5.Controls.Add(Me.PictureBox1)
        Me.TabPage5.ImageIndex = 2
        Me.TabPage5.Location = New System.Drawing.Point(4, 60)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(595, 401)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Misc."
        Me.TabPage5.ToolTipText = "Password Protect AEGIS"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(422, 316)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(20, 16)
        Me.Label26.TabIndex = 16
        Me.Label26.Text = "or"
        '
        'btnRemoveBrideNia
        '
        Me.btnRemoveBrideNia.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRemoveBrideNia.Location = New System.Drawing.Point(456, 302)
        Me.btnRemoveBrideNia.Name = "btnRemoveBrideNia"
        Me.btnRemoveBrideNia.Size = New System.Drawing.Size(96, 45)
        Me.btnRemoveBrideNia.TabIndex = 15
        Me.btnRemoveBrideNia.Text = "Remove"
        Me.btnRemoveBrideNia.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button20.Location = New System.Drawing.Point(310, 301)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(96, 45)
        Me.Button20.TabIndex = 13
        Me.Button20.Text = "Done"
        Me.Button20.UseVisualStyleBackColor = True
        '
        'txtBrideNiaword2
        '
        Me.txtBrideNiaword2.Location = New System.Drawing.Point(120, 329)
        Me.txtBrideNiaword2.Name = "txtBrideNiaword2"
        Me.txtBrideNiaword2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtBrideNiaword2.Size = New System.Drawing.Size(170, 22)
        Me.txtBrideNiaword2.TabIndex = 4
        '
        'txtBrideNiaword1
        '
        Me.txtBrideNiaword1.Location = New System.Drawing.Point(120, 295)
        Me.txtBrideNiaword1.Name = "txtBrideNiaword1"
        Me.txtBrideNiaword1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtBrideNiaword1.Size = New System.Drawing.Size(170, 22)
        Me.txtBrideNiaword1.TabIndex = 3
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(45, 334)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 16)
        Me.Label25.TabIndex = 2
        Me.Label25.Text = "Repeat:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(30, 301)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(71, 16)
        Me.Label24.TabIndex = 1
        Me.Label24.Text = "Password:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(74, 222)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(448, 48)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "You can also put a personal password on AEGIS Security Suite as well." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "This wil" & _
            "l cause a password prompt to appear whenever this software is run."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(-15, 7)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(626, 191)
        Me.PictureBox1.TabIndex = 14
        Me.PictureBox1.TabStop = False
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Computer Lock.png")
        Me.ImageList1.Images.SetKeyName(1, "Floppy.png")
        Me.ImageList1.Images.SetKeyName(2, "Settings (13).ico")
        Me.ImageList1.Images.SetKeyName(3, "Calendar (4).ico")
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(805, 59)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(77, 26)
        Me.Button25.TabIndex = 17
        Me.Button25.Text = "Button25"
        Me.Button25.UseVisualStyleBackColor = True
        '
        'lblWebLink
        '
        Me.lblWebLink.AutoSize = True
        Me.lblWebLink.BackColor = System.Drawing.Color.Transparent
        Me.lblWebLink.LinkArea = New System.Windows.Forms.LinkArea(0, 16)
        Me.lblWebLink.Location = New System.Drawing.Point(501, 12)
        Me.lblWebLink.Name = "lblWebLink"
        Me.lblWebLink.Size = New System.Drawing.Size(98, 13)
        Me.lblWebLink.TabIndex = 2
        Me.lblWebLink.TabStop = True
        Me.lblWebLink.Text = "AEGIS on the Web"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PercentBar, Me.ToolTip})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 497)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(604, 22)
        Me.StatusStrip1.TabIndex = 3
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'PercentBar
        '
        Me.PercentBar.Name = "PercentBar"
        Me.PercentBar.Size = New System.Drawing.Size(100, 16)
        Me.PercentBar.Step = 4
        Me.PercentBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        '
        'ToolTip
        '
        Me.ToolTip.Name = "ToolTip"
        Me.ToolTip.Size = New System.Drawing.Size(223, 17)
        Me.ToolTip.Text = "Hover over an item for more information"
        '
        'DirectorySearcher1
        '
        Me.DirectorySearcher1.ClientTimeout = System.TimeSpan.Parse("-00:00:01")
        Me.DirectorySearcher1.ServerPageTimeLimit = System.TimeSpan.Parse("-00:00:01")
        Me.DirectorySearcher1.ServerTimeLimit = System.TimeSpan.Parse("-00:00:01")
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Executable Program (*.exe)|*.exe"
        Me.OpenFileDialog1.RestoreDirectory = True
        Me.OpenFileDialog1.Title = "Please select an .EXE file to password protect."
        '
        'ColorDialog1
        '
        Me.ColorDialog1.AnyColor = True
        Me.ColorDialog1.FullOpen = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(40, 10)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(418, 16)
        Me.Label20.TabIndex = 19
        Me.Label20.Text = "AEGIS Security Suite - Executable File Password Protection"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(632, 152)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(159, 20)
        Me.TextBox1.TabIndex = 20
        Me.TextBox1.Text = "AEGIS"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(634, 234)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 29)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(632, 182)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(158, 20)
        Me.TextBox2.TabIndex = 22
        Me.TextBox2.Text = "RegName"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(632, 208)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(158, 20)
        Me.TextBox3.TabIndex = 23
        Me.TextBox3.Text = "Pat Sample"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(715, 237)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(48, 27)
        Me.Button2.TabIndex = 24
        Me.Button2.Text = "crypt"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(632, 272)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 30)
        Me.Button3.TabIndex = 25
        Me.Button3.Text = "Button3"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(634, 308)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(73, 27)
        Me.Button4.TabIndex = 26
        Me.Button4.Text = "Button4"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(715, 272)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 30)
        Me.Button5.TabIndex = 27
        Me.Button5.Text = "Button5"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(611, 17)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(45, 13)
        Me.Label21.TabIndex = 28
        Me.Label21.Text = "Label21"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(658, 106)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(98, 27)
        Me.Button6.TabIndex = 29
        Me.Button6.Text = "labels update"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(611, 66)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(45, 13)
        Me.Label22.TabIndex = 30
        Me.Label22.Text = "Label22"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(795, 172)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(74, 46)
        Me.Button7.TabIndex = 31
        Me.Button7.Text = "debug add 11pm-1am"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(795, 91)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(85, 73)
        Me.Button8.TabIndex = 32
        Me.Button8.Text = "debug check selected new time"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(718, 308)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(73, 27)
        Me.Button9.TabIndex = 33
        Me.Button9.Text = "Button9"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(634, 341)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(73, 27)
        Me.Button10.TabIndex = 34
        Me.Button10.Text = "Button10"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(6, 2)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(26, 28)
        Me.PictureBox9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox9.TabIndex = 18
        Me.PictureBox9.TabStop = False
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(718, 341)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(67, 42)
        Me.Button11.TabIndex = 35
        Me.Button11.Text = "change MZ"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'createnewdir
        '
        Me.createnewdir.Location = New System.Drawing.Point(614, 391)
        Me.createnewdir.Name = "createnewdir"
        Me.createnewdir.Size = New System.Drawing.Size(93, 30)
        Me.createnewdir.TabIndex = 36
        Me.createnewdir.Text = "xcreatenewdir"
        Me.createnewdir.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(614, 427)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(93, 25)
        Me.Button13.TabIndex = 37
        Me.Button13.Text = "createnewkey"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(614, 458)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(93, 21)
        Me.Button14.TabIndex = 38
        Me.Button14.Text = "checkexists"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(713, 391)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(67, 30)
        Me.Button15.TabIndex = 39
        Me.Button15.Text = "deletedir"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(713, 427)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(67, 25)
        Me.Button16.TabIndex = 40
        Me.Button16.Text = "deletekey"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(711, 454)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(74, 25)
        Me.Button12.TabIndex = 41
        Me.Button12.Text = "edit key"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(795, 391)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(74, 47)
        Me.Button17.TabIndex = 42
        Me.Button17.Text = "xget key value"
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(797, 443)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(74, 47)
        Me.Button18.TabIndex = 43
        Me.Button18.Text = "number of vals"
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(791, 317)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(75, 30)
        Me.Button19.TabIndex = 44
        Me.Button19.Text = "Button19"
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(817, 224)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(75, 30)
        Me.Button21.TabIndex = 45
        Me.Button21.Text = "aes crypt"
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(769, 224)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(48, 27)
        Me.Button27.TabIndex = 46
        Me.Button27.Text = "crypt"
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(805, 10)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(63, 20)
        Me.Button28.TabIndex = 47
        Me.Button28.Text = "file crypt"
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(805, 34)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(87, 19)
        Me.Button29.TabIndex = 48
        Me.Button29.Text = "file decrypt"
        Me.Button29.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegistrationToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(604, 24)
        Me.MenuStrip1.TabIndex = 49
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'RegistrationToolStripMenuItem
        '
        Me.RegistrationToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RegisterToolStripMenuItem})
        Me.RegistrationToolStripMenuItem.Name = "RegistrationToolStripMenuItem"
        Me.RegistrationToolStripMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.RegistrationToolStripMenuItem.Text = "Registration"
        Me.RegistrationToolStripMenuItem.Visible = False
        '
        'RegisterToolStripMenuItem
        '
        Me.RegisterToolStripMenuItem.Name = "RegisterToolStripMenuItem"
        Me.RegisterToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Alt) _
                    Or System.Windows.Forms.Keys.J), System.Windows.Forms.Keys)
        Me.RegisterToolStripMenuItem.Size = New System.Drawing.Size(177, 22)
        Me.RegisterToolStripMenuItem.Text = "Register"
        Me.RegisterToolStripMenuItem.Visible = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(604, 519)
        Me.Controls.Add(Me.Button29)
        Me.Controls.Add(Me.Button28)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.Button25)
        Me.Controls.Add(Me.Button21)
        Me.Controls.Add(Me.Button19)
        Me.Controls.Add(Me.Button18)
        Me.Controls.Add(Me.Button17)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button16)
        Me.Controls.Add(Me.Button15)
        Me.Controls.Add(Me.Button14)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.createnewdir)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.PictureBox9)
        Me.Controls.Add(Me.lblWebLink)
        Me.Controls.Add(Me.tabAEGIS)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.MenuStrip1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AEGIS Security Suite"
        Me.tabAEGIS.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.PicPassboxColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picButtonColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picTextColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBGColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
