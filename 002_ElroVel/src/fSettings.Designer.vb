<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSettings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fSettings))
        Me.X = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.bSave = New System.Windows.Forms.Button
        Me.bclose = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.bHelp = New System.Windows.Forms.Button
        Me.bCan = New System.Windows.Forms.Button
        Me.TabImages = New System.Windows.Forms.ImageList(Me.components)
        Me.TabC = New System.Windows.Forms.TabControl
        Me.TabClock = New System.Windows.Forms.TabPage
        Me.bClockDefault = New System.Windows.Forms.Button
        Me.lTime = New System.Windows.Forms.Label
        Me.nmTheme = New System.Windows.Forms.NumericUpDown
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.bFont = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.bCenter = New System.Windows.Forms.Button
        Me.BRight = New System.Windows.Forms.Button
        Me.bLeft = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.bkc = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.bk1 = New System.Windows.Forms.Button
        Me.bk2 = New System.Windows.Forms.Button
        Me.bk3 = New System.Windows.Forms.Button
        Me.bk4 = New System.Windows.Forms.Button
        Me.bk5 = New System.Windows.Forms.Button
        Me.bkt = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.BSelect = New System.Windows.Forms.Button
        Me.Bcc = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.lAlarm = New System.Windows.Forms.Label
        Me.bc8 = New System.Windows.Forms.Button
        Me.bc7 = New System.Windows.Forms.Button
        Me.bc6 = New System.Windows.Forms.Button
        Me.bc5 = New System.Windows.Forms.Button
        Me.bc4 = New System.Windows.Forms.Button
        Me.bc3 = New System.Windows.Forms.Button
        Me.bc2 = New System.Windows.Forms.Button
        Me.bc1 = New System.Windows.Forms.Button
        Me.TabAlarm = New System.Windows.Forms.TabPage
        Me.bAlarmDefault = New System.Windows.Forms.Button
        Me.chkFullAlarm = New System.Windows.Forms.CheckBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.chkPre = New System.Windows.Forms.CheckBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.bSChange = New System.Windows.Forms.Button
        Me.tname = New System.Windows.Forms.TextBox
        Me.tSPath = New System.Windows.Forms.TextBox
        Me.rbEvery = New System.Windows.Forms.RadioButton
        Me.cmbSound = New System.Windows.Forms.ComboBox
        Me.rbOnce = New System.Windows.Forms.RadioButton
        Me.Label7 = New System.Windows.Forms.Label
        Me.TabTimer = New System.Windows.Forms.TabPage
        Me.bTimerDefault = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.nmSS = New System.Windows.Forms.NumericUpDown
        Me.nmMM = New System.Windows.Forms.NumericUpDown
        Me.nmHH = New System.Windows.Forms.NumericUpDown
        Me.chkPre2 = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.BTChange = New System.Windows.Forms.Button
        Me.tTPath = New System.Windows.Forms.TextBox
        Me.cmbTSound = New System.Windows.Forms.ComboBox
        Me.TabSchedule = New System.Windows.Forms.TabPage
        Me.bScheduleDefault = New System.Windows.Forms.Button
        Me.nmDays = New System.Windows.Forms.NumericUpDown
        Me.Label17 = New System.Windows.Forms.Label
        Me.chkOldTasks = New System.Windows.Forms.CheckBox
        Me.TabCal = New System.Windows.Forms.TabPage
        Me.ChkCalVis = New System.Windows.Forms.CheckBox
        Me.lSample = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.nmCalOP = New System.Windows.Forms.NumericUpDown
        Me.Label22 = New System.Windows.Forms.Label
        Me.bCalDefault = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.bCalFont = New System.Windows.Forms.Button
        Me.cmbFday = New System.Windows.Forms.ComboBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Button3 = New System.Windows.Forms.Button
        Me.bcf = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.bcb = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.TabGeneral = New System.Windows.Forms.TabPage
        Me.bGenDefault = New System.Windows.Forms.Button
        Me.chkWhtsNew = New System.Windows.Forms.CheckBox
        Me.chkGetStart = New System.Windows.Forms.CheckBox
        Me.chkHide = New System.Windows.Forms.CheckBox
        Me.clrD = New System.Windows.Forms.ColorDialog
        Me.FontD = New System.Windows.Forms.FontDialog
        Me.OpenD = New System.Windows.Forms.OpenFileDialog
        Me.Button5 = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bDefault = New System.Windows.Forms.Button
        Me.TabC.SuspendLayout()
        Me.TabClock.SuspendLayout()
        CType(Me.nmTheme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabAlarm.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabTimer.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.nmSS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmHH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabSchedule.SuspendLayout()
        CType(Me.nmDays, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabCal.SuspendLayout()
        CType(Me.nmCalOP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.TabGeneral.SuspendLayout()
        Me.SuspendLayout()
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(281, 3)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 58
        Me.X.Text = "0"
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(340, 3)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 57
        Me.Y.Text = "0"
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Enabled = False
        Me.sys.Location = New System.Drawing.Point(235, 3)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 56
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'bSave
        '
        Me.bSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bSave.Location = New System.Drawing.Point(481, 385)
        Me.bSave.Name = "bSave"
        Me.bSave.Size = New System.Drawing.Size(75, 23)
        Me.bSave.TabIndex = 1
        Me.bSave.Text = "Save"
        Me.ToolTip.SetToolTip(Me.bSave, "Save settings")
        Me.bSave.UseVisualStyleBackColor = True
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = My.Resources.Resources.bClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(534, 3)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(23, 23)
        Me.bclose.TabIndex = 5
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(206, 16)
        Me.Label1.TabIndex = 55
        Me.Label1.Text = "Settings panel : ElroVel"
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(4, 385)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(75, 23)
        Me.bHelp.TabIndex = 3
        Me.bHelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bHelp, "Get the help")
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'bCan
        '
        Me.bCan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCan.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bCan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bCan.Location = New System.Drawing.Point(403, 385)
        Me.bCan.Name = "bCan"
        Me.bCan.Size = New System.Drawing.Size(75, 23)
        Me.bCan.TabIndex = 2
        Me.bCan.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.bCan, "Cancel")
        Me.bCan.UseVisualStyleBackColor = True
        '
        'TabImages
        '
        Me.TabImages.ImageStream = CType(resources.GetObject("TabImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.TabImages.TransparentColor = System.Drawing.Color.Transparent
        Me.TabImages.Images.SetKeyName(0, "Round.ico")
        Me.TabImages.Images.SetKeyName(1, "Alarm.ico")
        Me.TabImages.Images.SetKeyName(2, "Timer.ico")
        Me.TabImages.Images.SetKeyName(3, "Shedule.ico")
        Me.TabImages.Images.SetKeyName(4, "Calender.ico")
        Me.TabImages.Images.SetKeyName(5, "Settings.ico")
        '
        'TabC
        '
        Me.TabC.Controls.Add(Me.TabClock)
        Me.TabC.Controls.Add(Me.TabAlarm)
        Me.TabC.Controls.Add(Me.TabTimer)
        Me.TabC.Controls.Add(Me.TabSchedule)
        Me.TabC.Controls.Add(Me.TabCal)
        Me.TabC.Controls.Add(Me.TabGeneral)
        Me.TabC.ImageList = Me.TabImages
        Me.TabC.Location = New System.Drawing.Point(4, 40)
        Me.TabC.Name = "TabC"
        Me.TabC.Padding = New System.Drawing.Point(10, 6)
        Me.TabC.SelectedIndex = 0
        Me.TabC.Size = New System.Drawing.Size(552, 310)
        Me.TabC.TabIndex = 32
        Me.ToolTip.SetToolTip(Me.TabC, "Load defaults")
        '
        'TabClock
        '
        Me.TabClock.Controls.Add(Me.bClockDefault)
        Me.TabClock.Controls.Add(Me.lTime)
        Me.TabClock.Controls.Add(Me.nmTheme)
        Me.TabClock.Controls.Add(Me.GroupBox4)
        Me.TabClock.Controls.Add(Me.Label5)
        Me.TabClock.Controls.Add(Me.GroupBox3)
        Me.TabClock.Controls.Add(Me.GroupBox2)
        Me.TabClock.Controls.Add(Me.GroupBox1)
        Me.TabClock.ImageIndex = 0
        Me.TabClock.Location = New System.Drawing.Point(4, 29)
        Me.TabClock.Name = "TabClock"
        Me.TabClock.Padding = New System.Windows.Forms.Padding(3)
        Me.TabClock.Size = New System.Drawing.Size(544, 277)
        Me.TabClock.TabIndex = 0
        Me.TabClock.Text = "Clock"
        Me.TabClock.UseVisualStyleBackColor = True
        '
        'bClockDefault
        '
        Me.bClockDefault.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bClockDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bClockDefault.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bClockDefault.Location = New System.Drawing.Point(463, 248)
        Me.bClockDefault.Name = "bClockDefault"
        Me.bClockDefault.Size = New System.Drawing.Size(75, 23)
        Me.bClockDefault.TabIndex = 78
        Me.bClockDefault.Text = "Default"
        Me.ToolTip.SetToolTip(Me.bClockDefault, "Load defaults")
        Me.bClockDefault.UseVisualStyleBackColor = True
        '
        'lTime
        '
        Me.lTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lTime.BackColor = System.Drawing.Color.Transparent
        Me.lTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lTime.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lTime.Location = New System.Drawing.Point(382, 248)
        Me.lTime.Name = "lTime"
        Me.lTime.Size = New System.Drawing.Size(70, 21)
        Me.lTime.TabIndex = 63
        Me.lTime.Tag = ""
        Me.lTime.Text = "Timia..."
        Me.lTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lTime.Visible = False
        '
        'nmTheme
        '
        Me.nmTheme.Location = New System.Drawing.Point(321, 18)
        Me.nmTheme.Name = "nmTheme"
        Me.nmTheme.Size = New System.Drawing.Size(36, 20)
        Me.nmTheme.TabIndex = 65
        Me.nmTheme.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.bFont)
        Me.GroupBox4.Location = New System.Drawing.Point(382, 142)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(156, 92)
        Me.GroupBox4.TabIndex = 26
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Font"
        '
        'bFont
        '
        Me.bFont.BackColor = System.Drawing.Color.White
        Me.bFont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bFont.Location = New System.Drawing.Point(13, 18)
        Me.bFont.Name = "bFont"
        Me.bFont.Size = New System.Drawing.Size(137, 67)
        Me.bFont.TabIndex = 30
        Me.bFont.Text = "Sample"
        Me.ToolTip.SetToolTip(Me.bFont, "Select a font style")
        Me.bFont.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(6, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(298, 15)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "Click on a item to configure and preview the changes."
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.bCenter)
        Me.GroupBox3.Controls.Add(Me.BRight)
        Me.GroupBox3.Controls.Add(Me.bLeft)
        Me.GroupBox3.Location = New System.Drawing.Point(382, 44)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(156, 92)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Position"
        '
        'bCenter
        '
        Me.bCenter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCenter.Location = New System.Drawing.Point(43, 59)
        Me.bCenter.Name = "bCenter"
        Me.bCenter.Size = New System.Drawing.Size(74, 23)
        Me.bCenter.TabIndex = 25
        Me.bCenter.Text = "< Center >"
        Me.ToolTip.SetToolTip(Me.bCenter, "Center align")
        Me.bCenter.UseVisualStyleBackColor = False
        '
        'BRight
        '
        Me.BRight.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BRight.Location = New System.Drawing.Point(79, 30)
        Me.BRight.Name = "BRight"
        Me.BRight.Size = New System.Drawing.Size(74, 23)
        Me.BRight.TabIndex = 24
        Me.BRight.Text = "< Rignt"
        Me.BRight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.BRight, "Move right")
        Me.BRight.UseVisualStyleBackColor = False
        '
        'bLeft
        '
        Me.bLeft.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bLeft.Location = New System.Drawing.Point(3, 30)
        Me.bLeft.Name = "bLeft"
        Me.bLeft.Size = New System.Drawing.Size(74, 23)
        Me.bLeft.TabIndex = 23
        Me.bLeft.Text = "Left >"
        Me.bLeft.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.bLeft, "Move left")
        Me.bLeft.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.bkc)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.bk1)
        Me.GroupBox2.Controls.Add(Me.bk2)
        Me.GroupBox2.Controls.Add(Me.bk3)
        Me.GroupBox2.Controls.Add(Me.bk4)
        Me.GroupBox2.Controls.Add(Me.bk5)
        Me.GroupBox2.Controls.Add(Me.bkt)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(194, 44)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(182, 227)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Background"
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.Location = New System.Drawing.Point(138, 183)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(22, 23)
        Me.Button9.TabIndex = 28
        Me.Button9.Text = "..."
        Me.ToolTip.SetToolTip(Me.Button9, "Select a custom colour")
        Me.Button9.UseVisualStyleBackColor = False
        '
        'bkc
        '
        Me.bkc.BackColor = System.Drawing.Color.Black
        Me.bkc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bkc.Enabled = False
        Me.bkc.Location = New System.Drawing.Point(7, 183)
        Me.bkc.Name = "bkc"
        Me.bkc.Size = New System.Drawing.Size(125, 23)
        Me.bkc.TabIndex = 27
        Me.ToolTip.SetToolTip(Me.bkc, "Current custom colour")
        Me.bkc.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(6, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 15)
        Me.Label4.TabIndex = 26
        Me.Label4.Text = "Custome colours"
        '
        'bk1
        '
        Me.bk1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bk1.BackgroundImage = My.Resources.Resources.Bk1
        Me.bk1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bk1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bk1.Location = New System.Drawing.Point(89, 118)
        Me.bk1.Name = "bk1"
        Me.bk1.Size = New System.Drawing.Size(74, 33)
        Me.bk1.TabIndex = 25
        Me.ToolTip.SetToolTip(Me.bk1, "Select this theme")
        Me.bk1.UseVisualStyleBackColor = False
        '
        'bk2
        '
        Me.bk2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bk2.BackgroundImage = My.Resources.Resources.bk2
        Me.bk2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bk2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bk2.Location = New System.Drawing.Point(9, 118)
        Me.bk2.Name = "bk2"
        Me.bk2.Size = New System.Drawing.Size(74, 33)
        Me.bk2.TabIndex = 24
        Me.ToolTip.SetToolTip(Me.bk2, "Select this theme")
        Me.bk2.UseVisualStyleBackColor = False
        '
        'bk3
        '
        Me.bk3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bk3.BackgroundImage = My.Resources.Resources.bk3
        Me.bk3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bk3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bk3.Location = New System.Drawing.Point(89, 79)
        Me.bk3.Name = "bk3"
        Me.bk3.Size = New System.Drawing.Size(74, 33)
        Me.bk3.TabIndex = 23
        Me.ToolTip.SetToolTip(Me.bk3, "Select this theme")
        Me.bk3.UseVisualStyleBackColor = False
        '
        'bk4
        '
        Me.bk4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bk4.BackgroundImage = My.Resources.Resources.bk4
        Me.bk4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bk4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bk4.Location = New System.Drawing.Point(9, 79)
        Me.bk4.Name = "bk4"
        Me.bk4.Size = New System.Drawing.Size(74, 33)
        Me.bk4.TabIndex = 22
        Me.ToolTip.SetToolTip(Me.bk4, "Select this theme")
        Me.bk4.UseVisualStyleBackColor = False
        '
        'bk5
        '
        Me.bk5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bk5.BackgroundImage = My.Resources.Resources.bk5
        Me.bk5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bk5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bk5.Location = New System.Drawing.Point(89, 40)
        Me.bk5.Name = "bk5"
        Me.bk5.Size = New System.Drawing.Size(74, 33)
        Me.bk5.TabIndex = 21
        Me.ToolTip.SetToolTip(Me.bk5, "Select this theme")
        Me.bk5.UseVisualStyleBackColor = False
        '
        'bkt
        '
        Me.bkt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bkt.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bkt.Location = New System.Drawing.Point(9, 40)
        Me.bkt.Name = "bkt"
        Me.bkt.Size = New System.Drawing.Size(74, 33)
        Me.bkt.TabIndex = 20
        Me.bkt.Text = "Transparent"
        Me.ToolTip.SetToolTip(Me.bkt, "Select this theme")
        Me.bkt.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(6, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(89, 15)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Default themes"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BSelect)
        Me.GroupBox1.Controls.Add(Me.Bcc)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.lAlarm)
        Me.GroupBox1.Controls.Add(Me.bc8)
        Me.GroupBox1.Controls.Add(Me.bc7)
        Me.GroupBox1.Controls.Add(Me.bc6)
        Me.GroupBox1.Controls.Add(Me.bc5)
        Me.GroupBox1.Controls.Add(Me.bc4)
        Me.GroupBox1.Controls.Add(Me.bc3)
        Me.GroupBox1.Controls.Add(Me.bc2)
        Me.GroupBox1.Controls.Add(Me.bc1)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(182, 227)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Colour"
        '
        'BSelect
        '
        Me.BSelect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BSelect.Location = New System.Drawing.Point(138, 183)
        Me.BSelect.Name = "BSelect"
        Me.BSelect.Size = New System.Drawing.Size(22, 23)
        Me.BSelect.TabIndex = 18
        Me.BSelect.Text = "..."
        Me.ToolTip.SetToolTip(Me.BSelect, "Select a custom colour")
        Me.BSelect.UseVisualStyleBackColor = False
        '
        'Bcc
        '
        Me.Bcc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bcc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bcc.Enabled = False
        Me.Bcc.Location = New System.Drawing.Point(7, 183)
        Me.Bcc.Name = "Bcc"
        Me.Bcc.Size = New System.Drawing.Size(125, 23)
        Me.Bcc.TabIndex = 17
        Me.ToolTip.SetToolTip(Me.Bcc, "Current custom colour")
        Me.Bcc.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(6, 165)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 15)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Custome colours"
        '
        'lAlarm
        '
        Me.lAlarm.AutoSize = True
        Me.lAlarm.BackColor = System.Drawing.Color.Transparent
        Me.lAlarm.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAlarm.ForeColor = System.Drawing.Color.Black
        Me.lAlarm.Location = New System.Drawing.Point(4, 22)
        Me.lAlarm.Name = "lAlarm"
        Me.lAlarm.Size = New System.Drawing.Size(92, 15)
        Me.lAlarm.TabIndex = 15
        Me.lAlarm.Text = "Default colours"
        '
        'bc8
        '
        Me.bc8.BackColor = System.Drawing.Color.SeaShell
        Me.bc8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc8.Location = New System.Drawing.Point(86, 127)
        Me.bc8.Name = "bc8"
        Me.bc8.Size = New System.Drawing.Size(74, 23)
        Me.bc8.TabIndex = 7
        Me.ToolTip.SetToolTip(Me.bc8, "Select this colour")
        Me.bc8.UseVisualStyleBackColor = False
        '
        'bc7
        '
        Me.bc7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bc7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc7.Location = New System.Drawing.Point(6, 127)
        Me.bc7.Name = "bc7"
        Me.bc7.Size = New System.Drawing.Size(74, 23)
        Me.bc7.TabIndex = 6
        Me.ToolTip.SetToolTip(Me.bc7, "Select this colour")
        Me.bc7.UseVisualStyleBackColor = False
        '
        'bc6
        '
        Me.bc6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bc6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc6.Location = New System.Drawing.Point(86, 98)
        Me.bc6.Name = "bc6"
        Me.bc6.Size = New System.Drawing.Size(74, 23)
        Me.bc6.TabIndex = 5
        Me.ToolTip.SetToolTip(Me.bc6, "Select this colour")
        Me.bc6.UseVisualStyleBackColor = False
        '
        'bc5
        '
        Me.bc5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bc5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc5.Location = New System.Drawing.Point(6, 98)
        Me.bc5.Name = "bc5"
        Me.bc5.Size = New System.Drawing.Size(74, 23)
        Me.bc5.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.bc5, "Select this colour")
        Me.bc5.UseVisualStyleBackColor = False
        '
        'bc4
        '
        Me.bc4.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bc4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc4.Location = New System.Drawing.Point(86, 69)
        Me.bc4.Name = "bc4"
        Me.bc4.Size = New System.Drawing.Size(74, 23)
        Me.bc4.TabIndex = 3
        Me.ToolTip.SetToolTip(Me.bc4, "Select this colour")
        Me.bc4.UseVisualStyleBackColor = False
        '
        'bc3
        '
        Me.bc3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.bc3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc3.Location = New System.Drawing.Point(6, 69)
        Me.bc3.Name = "bc3"
        Me.bc3.Size = New System.Drawing.Size(74, 23)
        Me.bc3.TabIndex = 2
        Me.ToolTip.SetToolTip(Me.bc3, "Select this colour")
        Me.bc3.UseVisualStyleBackColor = False
        '
        'bc2
        '
        Me.bc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.bc2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc2.Location = New System.Drawing.Point(86, 40)
        Me.bc2.Name = "bc2"
        Me.bc2.Size = New System.Drawing.Size(74, 23)
        Me.bc2.TabIndex = 1
        Me.ToolTip.SetToolTip(Me.bc2, "Select this colour")
        Me.bc2.UseVisualStyleBackColor = False
        '
        'bc1
        '
        Me.bc1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.bc1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc1.Location = New System.Drawing.Point(6, 40)
        Me.bc1.Name = "bc1"
        Me.bc1.Size = New System.Drawing.Size(74, 23)
        Me.bc1.TabIndex = 0
        Me.ToolTip.SetToolTip(Me.bc1, "Select this colour")
        Me.bc1.UseVisualStyleBackColor = False
        '
        'TabAlarm
        '
        Me.TabAlarm.Controls.Add(Me.bAlarmDefault)
        Me.TabAlarm.Controls.Add(Me.chkFullAlarm)
        Me.TabAlarm.Controls.Add(Me.Label9)
        Me.TabAlarm.Controls.Add(Me.GroupBox5)
        Me.TabAlarm.ImageIndex = 1
        Me.TabAlarm.Location = New System.Drawing.Point(4, 29)
        Me.TabAlarm.Name = "TabAlarm"
        Me.TabAlarm.Padding = New System.Windows.Forms.Padding(3)
        Me.TabAlarm.Size = New System.Drawing.Size(544, 277)
        Me.TabAlarm.TabIndex = 1
        Me.TabAlarm.Text = "Alarm"
        Me.TabAlarm.UseVisualStyleBackColor = True
        '
        'bAlarmDefault
        '
        Me.bAlarmDefault.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bAlarmDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bAlarmDefault.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bAlarmDefault.Location = New System.Drawing.Point(463, 248)
        Me.bAlarmDefault.Name = "bAlarmDefault"
        Me.bAlarmDefault.Size = New System.Drawing.Size(75, 23)
        Me.bAlarmDefault.TabIndex = 77
        Me.bAlarmDefault.Text = "Default"
        Me.ToolTip.SetToolTip(Me.bAlarmDefault, "Load defaults")
        Me.bAlarmDefault.UseVisualStyleBackColor = True
        '
        'chkFullAlarm
        '
        Me.chkFullAlarm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkFullAlarm.AutoSize = True
        Me.chkFullAlarm.BackColor = System.Drawing.Color.Transparent
        Me.chkFullAlarm.Checked = True
        Me.chkFullAlarm.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkFullAlarm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkFullAlarm.Location = New System.Drawing.Point(6, 203)
        Me.chkFullAlarm.Name = "chkFullAlarm"
        Me.chkFullAlarm.Size = New System.Drawing.Size(155, 17)
        Me.chkFullAlarm.TabIndex = 76
        Me.chkFullAlarm.Text = "Show full screen alarm alert"
        Me.ToolTip.SetToolTip(Me.chkFullAlarm, "Alert will be displayed in a maximixed full window")
        Me.chkFullAlarm.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(6, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(277, 15)
        Me.Label9.TabIndex = 75
        Me.Label9.Text = "Here you can configure the default alarm settings"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.chkPre)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.bSChange)
        Me.GroupBox5.Controls.Add(Me.tname)
        Me.GroupBox5.Controls.Add(Me.tSPath)
        Me.GroupBox5.Controls.Add(Me.rbEvery)
        Me.GroupBox5.Controls.Add(Me.cmbSound)
        Me.GroupBox5.Controls.Add(Me.rbOnce)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 44)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(532, 147)
        Me.GroupBox5.TabIndex = 74
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Default Alarm"
        '
        'chkPre
        '
        Me.chkPre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkPre.AutoSize = True
        Me.chkPre.BackColor = System.Drawing.Color.Transparent
        Me.chkPre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPre.Location = New System.Drawing.Point(326, 80)
        Me.chkPre.Name = "chkPre"
        Me.chkPre.Size = New System.Drawing.Size(64, 17)
        Me.chkPre.TabIndex = 74
        Me.chkPre.Text = "Preview"
        Me.ToolTip.SetToolTip(Me.chkPre, "Sound preview")
        Me.chkPre.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 76)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(95, 18)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "Default sound"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 106)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(151, 18)
        Me.Label8.TabIndex = 73
        Me.Label8.Text = "Default custome sound"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(6, 21)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(130, 18)
        Me.Label28.TabIndex = 70
        Me.Label28.Text = "Default alarm name"
        '
        'bSChange
        '
        Me.bSChange.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bSChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bSChange.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bSChange.Location = New System.Drawing.Point(503, 104)
        Me.bSChange.Name = "bSChange"
        Me.bSChange.Size = New System.Drawing.Size(23, 23)
        Me.bSChange.TabIndex = 69
        Me.bSChange.Text = "..."
        Me.ToolTip.SetToolTip(Me.bSChange, "Select a custom sound")
        Me.bSChange.UseVisualStyleBackColor = True
        '
        'tname
        '
        Me.tname.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tname.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tname.Location = New System.Drawing.Point(163, 21)
        Me.tname.Name = "tname"
        Me.tname.Size = New System.Drawing.Size(363, 20)
        Me.tname.TabIndex = 64
        Me.tname.Text = "Alarm 1"
        Me.ToolTip.SetToolTip(Me.tname, "Alarm name")
        '
        'tSPath
        '
        Me.tSPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tSPath.BackColor = System.Drawing.Color.White
        Me.tSPath.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tSPath.Location = New System.Drawing.Point(163, 106)
        Me.tSPath.Name = "tSPath"
        Me.tSPath.ReadOnly = True
        Me.tSPath.Size = New System.Drawing.Size(334, 20)
        Me.tSPath.TabIndex = 68
        Me.tSPath.Text = "Sample sound"
        Me.ToolTip.SetToolTip(Me.tSPath, "Sound path")
        '
        'rbEvery
        '
        Me.rbEvery.AutoSize = True
        Me.rbEvery.BackColor = System.Drawing.Color.Transparent
        Me.rbEvery.Checked = True
        Me.rbEvery.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbEvery.Location = New System.Drawing.Point(163, 49)
        Me.rbEvery.Name = "rbEvery"
        Me.rbEvery.Size = New System.Drawing.Size(69, 17)
        Me.rbEvery.TabIndex = 65
        Me.rbEvery.TabStop = True
        Me.rbEvery.Text = "Everyday"
        Me.rbEvery.UseVisualStyleBackColor = False
        '
        'cmbSound
        '
        Me.cmbSound.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSound.FormattingEnabled = True
        Me.cmbSound.Items.AddRange(New Object() {"Ring", "Church", "Jungle", "Whistle", "Silent", "Custom..."})
        Me.cmbSound.Location = New System.Drawing.Point(163, 76)
        Me.cmbSound.Name = "cmbSound"
        Me.cmbSound.Size = New System.Drawing.Size(157, 21)
        Me.cmbSound.TabIndex = 67
        Me.ToolTip.SetToolTip(Me.cmbSound, "Select a sound here")
        '
        'rbOnce
        '
        Me.rbOnce.AutoSize = True
        Me.rbOnce.BackColor = System.Drawing.Color.Transparent
        Me.rbOnce.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbOnce.Location = New System.Drawing.Point(251, 49)
        Me.rbOnce.Name = "rbOnce"
        Me.rbOnce.Size = New System.Drawing.Size(73, 17)
        Me.rbOnce.TabIndex = 66
        Me.rbOnce.Text = "Only once"
        Me.rbOnce.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(120, 18)
        Me.Label7.TabIndex = 71
        Me.Label7.Text = "Default repetition"
        '
        'TabTimer
        '
        Me.TabTimer.Controls.Add(Me.bTimerDefault)
        Me.TabTimer.Controls.Add(Me.Label10)
        Me.TabTimer.Controls.Add(Me.GroupBox6)
        Me.TabTimer.ImageIndex = 2
        Me.TabTimer.Location = New System.Drawing.Point(4, 29)
        Me.TabTimer.Name = "TabTimer"
        Me.TabTimer.Padding = New System.Windows.Forms.Padding(3)
        Me.TabTimer.Size = New System.Drawing.Size(544, 277)
        Me.TabTimer.TabIndex = 2
        Me.TabTimer.Text = "Timer"
        Me.TabTimer.UseVisualStyleBackColor = True
        '
        'bTimerDefault
        '
        Me.bTimerDefault.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bTimerDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bTimerDefault.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bTimerDefault.Location = New System.Drawing.Point(463, 248)
        Me.bTimerDefault.Name = "bTimerDefault"
        Me.bTimerDefault.Size = New System.Drawing.Size(75, 23)
        Me.bTimerDefault.TabIndex = 81
        Me.bTimerDefault.Text = "Default"
        Me.ToolTip.SetToolTip(Me.bTimerDefault, "Load defaults")
        Me.bTimerDefault.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(6, 14)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(277, 15)
        Me.Label10.TabIndex = 77
        Me.Label10.Text = "Here you can configure the default alarm settings"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Controls.Add(Me.nmSS)
        Me.GroupBox6.Controls.Add(Me.nmMM)
        Me.GroupBox6.Controls.Add(Me.nmHH)
        Me.GroupBox6.Controls.Add(Me.chkPre2)
        Me.GroupBox6.Controls.Add(Me.Label11)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.Controls.Add(Me.BTChange)
        Me.GroupBox6.Controls.Add(Me.tTPath)
        Me.GroupBox6.Controls.Add(Me.cmbTSound)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 44)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(532, 164)
        Me.GroupBox6.TabIndex = 76
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Default Timer"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(291, 63)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(52, 15)
        Me.Label14.TabIndex = 80
        Me.Label14.Text = "Seconds"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(223, 63)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(56, 15)
        Me.Label15.TabIndex = 79
        Me.Label15.Text = "Minuites"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(168, 63)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(40, 15)
        Me.Label16.TabIndex = 78
        Me.Label16.Text = "Hours"
        '
        'nmSS
        '
        Me.nmSS.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmSS.Location = New System.Drawing.Point(289, 21)
        Me.nmSS.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nmSS.Name = "nmSS"
        Me.nmSS.Size = New System.Drawing.Size(57, 39)
        Me.nmSS.TabIndex = 77
        Me.nmSS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.nmSS, "Seconds")
        '
        'nmMM
        '
        Me.nmMM.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmMM.Location = New System.Drawing.Point(226, 21)
        Me.nmMM.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nmMM.Name = "nmMM"
        Me.nmMM.Size = New System.Drawing.Size(57, 39)
        Me.nmMM.TabIndex = 76
        Me.nmMM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.nmMM, "Minuits")
        Me.nmMM.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'nmHH
        '
        Me.nmHH.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmHH.Location = New System.Drawing.Point(163, 21)
        Me.nmHH.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nmHH.Name = "nmHH"
        Me.nmHH.Size = New System.Drawing.Size(57, 39)
        Me.nmHH.TabIndex = 75
        Me.nmHH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.nmHH, "Hours")
        '
        'chkPre2
        '
        Me.chkPre2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkPre2.AutoSize = True
        Me.chkPre2.BackColor = System.Drawing.Color.Transparent
        Me.chkPre2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPre2.Location = New System.Drawing.Point(326, 97)
        Me.chkPre2.Name = "chkPre2"
        Me.chkPre2.Size = New System.Drawing.Size(64, 17)
        Me.chkPre2.TabIndex = 74
        Me.chkPre2.Text = "Preview"
        Me.ToolTip.SetToolTip(Me.chkPre2, "Sound preview")
        Me.chkPre2.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 95)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(95, 18)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "Default sound"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 125)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(151, 18)
        Me.Label12.TabIndex = 73
        Me.Label12.Text = "Default custome sound"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 21)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(86, 18)
        Me.Label13.TabIndex = 70
        Me.Label13.Text = "Default time"
        '
        'BTChange
        '
        Me.BTChange.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BTChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BTChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BTChange.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BTChange.Location = New System.Drawing.Point(503, 123)
        Me.BTChange.Name = "BTChange"
        Me.BTChange.Size = New System.Drawing.Size(23, 23)
        Me.BTChange.TabIndex = 69
        Me.BTChange.Text = "..."
        Me.ToolTip.SetToolTip(Me.BTChange, "Select a custom sound")
        Me.BTChange.UseVisualStyleBackColor = True
        '
        'tTPath
        '
        Me.tTPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tTPath.BackColor = System.Drawing.Color.White
        Me.tTPath.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tTPath.Location = New System.Drawing.Point(163, 125)
        Me.tTPath.Name = "tTPath"
        Me.tTPath.ReadOnly = True
        Me.tTPath.Size = New System.Drawing.Size(334, 20)
        Me.tTPath.TabIndex = 68
        Me.tTPath.Text = "Sample sound"
        Me.ToolTip.SetToolTip(Me.tTPath, "Sound path")
        '
        'cmbTSound
        '
        Me.cmbTSound.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbTSound.FormattingEnabled = True
        Me.cmbTSound.Items.AddRange(New Object() {"Ring", "Church", "Jungle", "Whistle", "Silent", "Custom..."})
        Me.cmbTSound.Location = New System.Drawing.Point(163, 95)
        Me.cmbTSound.Name = "cmbTSound"
        Me.cmbTSound.Size = New System.Drawing.Size(157, 21)
        Me.cmbTSound.TabIndex = 67
        Me.ToolTip.SetToolTip(Me.cmbTSound, "Select a sound")
        '
        'TabSchedule
        '
        Me.TabSchedule.Controls.Add(Me.bScheduleDefault)
        Me.TabSchedule.Controls.Add(Me.nmDays)
        Me.TabSchedule.Controls.Add(Me.Label17)
        Me.TabSchedule.Controls.Add(Me.chkOldTasks)
        Me.TabSchedule.ImageIndex = 3
        Me.TabSchedule.Location = New System.Drawing.Point(4, 29)
        Me.TabSchedule.Name = "TabSchedule"
        Me.TabSchedule.Padding = New System.Windows.Forms.Padding(3)
        Me.TabSchedule.Size = New System.Drawing.Size(544, 277)
        Me.TabSchedule.TabIndex = 3
        Me.TabSchedule.Text = "Schedule tasks"
        Me.TabSchedule.UseVisualStyleBackColor = True
        '
        'bScheduleDefault
        '
        Me.bScheduleDefault.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bScheduleDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bScheduleDefault.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bScheduleDefault.Location = New System.Drawing.Point(463, 248)
        Me.bScheduleDefault.Name = "bScheduleDefault"
        Me.bScheduleDefault.Size = New System.Drawing.Size(75, 23)
        Me.bScheduleDefault.TabIndex = 80
        Me.bScheduleDefault.Text = "Default"
        Me.ToolTip.SetToolTip(Me.bScheduleDefault, "Load defaults")
        Me.bScheduleDefault.UseVisualStyleBackColor = True
        '
        'nmDays
        '
        Me.nmDays.Location = New System.Drawing.Point(115, 18)
        Me.nmDays.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.nmDays.Name = "nmDays"
        Me.nmDays.Size = New System.Drawing.Size(40, 20)
        Me.nmDays.TabIndex = 79
        Me.nmDays.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ToolTip.SetToolTip(Me.nmDays, "Number of pre-days to display the Schedule task alerts")
        Me.nmDays.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(4, 19)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(191, 15)
        Me.Label17.TabIndex = 78
        Me.Label17.Text = "Remind me before                    days"
        '
        'chkOldTasks
        '
        Me.chkOldTasks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkOldTasks.AutoSize = True
        Me.chkOldTasks.BackColor = System.Drawing.Color.Transparent
        Me.chkOldTasks.Checked = True
        Me.chkOldTasks.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOldTasks.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkOldTasks.Location = New System.Drawing.Point(7, 44)
        Me.chkOldTasks.Name = "chkOldTasks"
        Me.chkOldTasks.Size = New System.Drawing.Size(125, 17)
        Me.chkOldTasks.TabIndex = 77
        Me.chkOldTasks.Text = "Auto delete old tasks"
        Me.ToolTip.SetToolTip(Me.chkOldTasks, "Automatically deletes old tasks")
        Me.chkOldTasks.UseVisualStyleBackColor = False
        '
        'TabCal
        '
        Me.TabCal.Controls.Add(Me.ChkCalVis)
        Me.TabCal.Controls.Add(Me.lSample)
        Me.TabCal.Controls.Add(Me.Label23)
        Me.TabCal.Controls.Add(Me.nmCalOP)
        Me.TabCal.Controls.Add(Me.Label22)
        Me.TabCal.Controls.Add(Me.bCalDefault)
        Me.TabCal.Controls.Add(Me.GroupBox7)
        Me.TabCal.Controls.Add(Me.cmbFday)
        Me.TabCal.Controls.Add(Me.Label21)
        Me.TabCal.Controls.Add(Me.Button3)
        Me.TabCal.Controls.Add(Me.bcf)
        Me.TabCal.Controls.Add(Me.Label20)
        Me.TabCal.Controls.Add(Me.Label19)
        Me.TabCal.Controls.Add(Me.Button1)
        Me.TabCal.Controls.Add(Me.bcb)
        Me.TabCal.Controls.Add(Me.Label18)
        Me.TabCal.ImageIndex = 4
        Me.TabCal.Location = New System.Drawing.Point(4, 29)
        Me.TabCal.Name = "TabCal"
        Me.TabCal.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCal.Size = New System.Drawing.Size(544, 277)
        Me.TabCal.TabIndex = 4
        Me.TabCal.Text = "Calendar"
        Me.TabCal.UseVisualStyleBackColor = True
        '
        'ChkCalVis
        '
        Me.ChkCalVis.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ChkCalVis.AutoSize = True
        Me.ChkCalVis.BackColor = System.Drawing.Color.Transparent
        Me.ChkCalVis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ChkCalVis.Location = New System.Drawing.Point(210, 122)
        Me.ChkCalVis.Name = "ChkCalVis"
        Me.ChkCalVis.Size = New System.Drawing.Size(106, 17)
        Me.ChkCalVis.TabIndex = 84
        Me.ChkCalVis.Text = "Visible on startup"
        Me.ToolTip.SetToolTip(Me.ChkCalVis, "View calendar at startup")
        Me.ChkCalVis.UseVisualStyleBackColor = False
        '
        'lSample
        '
        Me.lSample.AutoSize = True
        Me.lSample.BackColor = System.Drawing.Color.Transparent
        Me.lSample.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSample.ForeColor = System.Drawing.Color.Black
        Me.lSample.Location = New System.Drawing.Point(8, 261)
        Me.lSample.Name = "lSample"
        Me.lSample.Size = New System.Drawing.Size(47, 15)
        Me.lSample.TabIndex = 83
        Me.lSample.Text = "Sample"
        Me.lSample.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(376, 90)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(16, 15)
        Me.Label23.TabIndex = 82
        Me.Label23.Text = "%"
        '
        'nmCalOP
        '
        Me.nmCalOP.Location = New System.Drawing.Point(332, 88)
        Me.nmCalOP.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.nmCalOP.Name = "nmCalOP"
        Me.nmCalOP.Size = New System.Drawing.Size(41, 20)
        Me.nmCalOP.TabIndex = 81
        Me.ToolTip.SetToolTip(Me.nmCalOP, "Opacity of the calendar")
        Me.nmCalOP.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(207, 89)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(82, 15)
        Me.Label22.TabIndex = 80
        Me.Label22.Text = "Transparency"
        '
        'bCalDefault
        '
        Me.bCalDefault.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCalDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCalDefault.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bCalDefault.Location = New System.Drawing.Point(463, 248)
        Me.bCalDefault.Name = "bCalDefault"
        Me.bCalDefault.Size = New System.Drawing.Size(75, 23)
        Me.bCalDefault.TabIndex = 79
        Me.bCalDefault.Text = "Default"
        Me.ToolTip.SetToolTip(Me.bCalDefault, "Load defaults")
        Me.bCalDefault.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.bCalFont)
        Me.GroupBox7.Location = New System.Drawing.Point(7, 157)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(153, 101)
        Me.GroupBox7.TabIndex = 71
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Caledar font"
        '
        'bCalFont
        '
        Me.bCalFont.BackColor = System.Drawing.Color.White
        Me.bCalFont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCalFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bCalFont.Location = New System.Drawing.Point(9, 19)
        Me.bCalFont.Name = "bCalFont"
        Me.bCalFont.Size = New System.Drawing.Size(138, 67)
        Me.bCalFont.TabIndex = 30
        Me.bCalFont.Text = "Sample"
        Me.ToolTip.SetToolTip(Me.bCalFont, "Select a font style")
        Me.bCalFont.UseVisualStyleBackColor = False
        '
        'cmbFday
        '
        Me.cmbFday.FormattingEnabled = True
        Me.cmbFday.Items.AddRange(New Object() {"(Default)", "Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday", "Sunday"})
        Me.cmbFday.Location = New System.Drawing.Point(332, 61)
        Me.cmbFday.Name = "cmbFday"
        Me.cmbFday.Size = New System.Drawing.Size(156, 21)
        Me.cmbFday.TabIndex = 70
        Me.ToolTip.SetToolTip(Me.cmbFday, "Select a day")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(207, 63)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(119, 15)
        Me.Label21.TabIndex = 69
        Me.Label21.Text = "First day of the week"
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(138, 118)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(22, 23)
        Me.Button3.TabIndex = 68
        Me.Button3.Text = "..."
        Me.ToolTip.SetToolTip(Me.Button3, "Select a custom colour")
        Me.Button3.UseVisualStyleBackColor = False
        '
        'bcf
        '
        Me.bcf.BackColor = System.Drawing.Color.Black
        Me.bcf.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bcf.Enabled = False
        Me.bcf.Location = New System.Drawing.Point(9, 118)
        Me.bcf.Name = "bcf"
        Me.bcf.Size = New System.Drawing.Size(125, 23)
        Me.bcf.TabIndex = 67
        Me.ToolTip.SetToolTip(Me.bcf, "Current custom colour")
        Me.bcf.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(8, 100)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(67, 15)
        Me.Label20.TabIndex = 66
        Me.Label20.Text = "Forecolour"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(6, 14)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(526, 15)
        Me.Label19.TabIndex = 65
        Me.Label19.Text = "Here you can customize the view of calendar. You can move calendar to any place o" & _
            "f the screen"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(138, 63)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(22, 23)
        Me.Button1.TabIndex = 21
        Me.Button1.Text = "..."
        Me.ToolTip.SetToolTip(Me.Button1, "Select a custom colour")
        Me.Button1.UseVisualStyleBackColor = False
        '
        'bcb
        '
        Me.bcb.BackColor = System.Drawing.Color.Orchid
        Me.bcb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bcb.Enabled = False
        Me.bcb.Location = New System.Drawing.Point(7, 63)
        Me.bcb.Name = "bcb"
        Me.bcb.Size = New System.Drawing.Size(125, 23)
        Me.bcb.TabIndex = 20
        Me.ToolTip.SetToolTip(Me.bcb, "Current custom colour")
        Me.bcb.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(6, 45)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(69, 15)
        Me.Label18.TabIndex = 19
        Me.Label18.Text = "Backcolour"
        '
        'TabGeneral
        '
        Me.TabGeneral.Controls.Add(Me.bGenDefault)
        Me.TabGeneral.Controls.Add(Me.chkWhtsNew)
        Me.TabGeneral.Controls.Add(Me.chkGetStart)
        Me.TabGeneral.Controls.Add(Me.chkHide)
        Me.TabGeneral.ImageIndex = 5
        Me.TabGeneral.Location = New System.Drawing.Point(4, 29)
        Me.TabGeneral.Name = "TabGeneral"
        Me.TabGeneral.Padding = New System.Windows.Forms.Padding(3)
        Me.TabGeneral.Size = New System.Drawing.Size(544, 277)
        Me.TabGeneral.TabIndex = 5
        Me.TabGeneral.Text = "General"
        Me.TabGeneral.UseVisualStyleBackColor = True
        '
        'bGenDefault
        '
        Me.bGenDefault.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bGenDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bGenDefault.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bGenDefault.Location = New System.Drawing.Point(463, 248)
        Me.bGenDefault.Name = "bGenDefault"
        Me.bGenDefault.Size = New System.Drawing.Size(75, 23)
        Me.bGenDefault.TabIndex = 88
        Me.bGenDefault.Text = "Default"
        Me.bGenDefault.UseVisualStyleBackColor = True
        '
        'chkWhtsNew
        '
        Me.chkWhtsNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkWhtsNew.AutoSize = True
        Me.chkWhtsNew.BackColor = System.Drawing.Color.Transparent
        Me.chkWhtsNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkWhtsNew.Location = New System.Drawing.Point(6, 63)
        Me.chkWhtsNew.Name = "chkWhtsNew"
        Me.chkWhtsNew.Size = New System.Drawing.Size(183, 17)
        Me.chkWhtsNew.TabIndex = 87
        Me.chkWhtsNew.Text = "Show what is new note at startup"
        Me.chkWhtsNew.UseVisualStyleBackColor = False
        '
        'chkGetStart
        '
        Me.chkGetStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkGetStart.AutoSize = True
        Me.chkGetStart.BackColor = System.Drawing.Color.Transparent
        Me.chkGetStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkGetStart.Location = New System.Drawing.Point(6, 40)
        Me.chkGetStart.Name = "chkGetStart"
        Me.chkGetStart.Size = New System.Drawing.Size(170, 17)
        Me.chkGetStart.TabIndex = 86
        Me.chkGetStart.Text = "Show getting started at startup"
        Me.chkGetStart.UseVisualStyleBackColor = False
        '
        'chkHide
        '
        Me.chkHide.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkHide.AutoSize = True
        Me.chkHide.BackColor = System.Drawing.Color.Transparent
        Me.chkHide.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkHide.Location = New System.Drawing.Point(6, 17)
        Me.chkHide.Name = "chkHide"
        Me.chkHide.Size = New System.Drawing.Size(80, 17)
        Me.chkHide.TabIndex = 85
        Me.chkHide.Text = "Hide clock "
        Me.ToolTip.SetToolTip(Me.chkHide, "Hide the digital clock on desktop")
        Me.chkHide.UseVisualStyleBackColor = False
        '
        'clrD
        '
        Me.clrD.FullOpen = True
        '
        'OpenD
        '
        Me.OpenD.Filter = "Audio files (*.wav)|*.wav"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(13, 18)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(137, 67)
        Me.Button5.TabIndex = 30
        Me.Button5.Text = "Sample"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'ToolTip
        '
        Me.ToolTip.AutomaticDelay = 1000
        Me.ToolTip.BackColor = System.Drawing.Color.Ivory
        Me.ToolTip.ShowAlways = True
        '
        'bDefault
        '
        Me.bDefault.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bDefault.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bDefault.Location = New System.Drawing.Point(4, 356)
        Me.bDefault.Name = "bDefault"
        Me.bDefault.Size = New System.Drawing.Size(115, 23)
        Me.bDefault.TabIndex = 4
        Me.bDefault.Text = "Default all settings"
        Me.ToolTip.SetToolTip(Me.bDefault, "Load all optimized default settings")
        Me.bDefault.UseVisualStyleBackColor = True
        '
        'fSettings
        '
        Me.AcceptButton = Me.bSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.BackgroundImage = My.Resources.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bclose
        Me.ClientSize = New System.Drawing.Size(559, 413)
        Me.ControlBox = False
        Me.Controls.Add(Me.bDefault)
        Me.Controls.Add(Me.TabC)
        Me.Controls.Add(Me.bCan)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.bSave)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fSettings"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TabC.ResumeLayout(False)
        Me.TabClock.ResumeLayout(False)
        Me.TabClock.PerformLayout()
        CType(Me.nmTheme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabAlarm.ResumeLayout(False)
        Me.TabAlarm.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabTimer.ResumeLayout(False)
        Me.TabTimer.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.nmSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmHH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabSchedule.ResumeLayout(False)
        Me.TabSchedule.PerformLayout()
        CType(Me.nmDays, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabCal.ResumeLayout(False)
        Me.TabCal.PerformLayout()
        CType(Me.nmCalOP, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.TabGeneral.ResumeLayout(False)
        Me.TabGeneral.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents bSave As System.Windows.Forms.Button
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents bCan As System.Windows.Forms.Button
    Friend WithEvents TabImages As System.Windows.Forms.ImageList
    Friend WithEvents TabC As System.Windows.Forms.TabControl
    Friend WithEvents TabClock As System.Windows.Forms.TabPage
    Friend WithEvents TabAlarm As System.Windows.Forms.TabPage
    Friend WithEvents TabTimer As System.Windows.Forms.TabPage
    Friend WithEvents TabSchedule As System.Windows.Forms.TabPage
    Friend WithEvents TabCal As System.Windows.Forms.TabPage
    Friend WithEvents TabGeneral As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents bc1 As System.Windows.Forms.Button
    Friend WithEvents bc8 As System.Windows.Forms.Button
    Friend WithEvents bc7 As System.Windows.Forms.Button
    Friend WithEvents bc6 As System.Windows.Forms.Button
    Friend WithEvents bc5 As System.Windows.Forms.Button
    Friend WithEvents bc4 As System.Windows.Forms.Button
    Friend WithEvents bc3 As System.Windows.Forms.Button
    Friend WithEvents bc2 As System.Windows.Forms.Button
    Friend WithEvents lAlarm As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents bkc As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents bk1 As System.Windows.Forms.Button
    Friend WithEvents bk2 As System.Windows.Forms.Button
    Friend WithEvents bk3 As System.Windows.Forms.Button
    Friend WithEvents bk4 As System.Windows.Forms.Button
    Friend WithEvents bk5 As System.Windows.Forms.Button
    Friend WithEvents bkt As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BSelect As System.Windows.Forms.Button
    Friend WithEvents Bcc As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents bCenter As System.Windows.Forms.Button
    Friend WithEvents BRight As System.Windows.Forms.Button
    Friend WithEvents bLeft As System.Windows.Forms.Button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents bFont As System.Windows.Forms.Button
    Friend WithEvents clrD As System.Windows.Forms.ColorDialog
    Friend WithEvents FontD As System.Windows.Forms.FontDialog
    Friend WithEvents lTime As System.Windows.Forms.Label
    Friend WithEvents nmTheme As System.Windows.Forms.NumericUpDown
    Friend WithEvents bSChange As System.Windows.Forms.Button
    Friend WithEvents tSPath As System.Windows.Forms.TextBox
    Friend WithEvents cmbSound As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents rbOnce As System.Windows.Forms.RadioButton
    Friend WithEvents rbEvery As System.Windows.Forms.RadioButton
    Friend WithEvents tname As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkFullAlarm As System.Windows.Forms.CheckBox
    Friend WithEvents bAlarmDefault As System.Windows.Forms.Button
    Friend WithEvents chkPre As System.Windows.Forms.CheckBox
    Friend WithEvents OpenD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents bClockDefault As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents chkPre2 As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents BTChange As System.Windows.Forms.Button
    Friend WithEvents tTPath As System.Windows.Forms.TextBox
    Friend WithEvents cmbTSound As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents nmSS As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmMM As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmHH As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmDays As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents chkOldTasks As System.Windows.Forms.CheckBox
    Friend WithEvents bScheduleDefault As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents bcb As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents bcf As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents cmbFday As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents bCalFont As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents bCalDefault As System.Windows.Forms.Button
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents nmCalOP As System.Windows.Forms.NumericUpDown
    Friend WithEvents bTimerDefault As System.Windows.Forms.Button
    Friend WithEvents lSample As System.Windows.Forms.Label
    Friend WithEvents ChkCalVis As System.Windows.Forms.CheckBox
    Friend WithEvents chkWhtsNew As System.Windows.Forms.CheckBox
    Friend WithEvents chkGetStart As System.Windows.Forms.CheckBox
    Friend WithEvents chkHide As System.Windows.Forms.CheckBox
    Friend WithEvents bGenDefault As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents bDefault As System.Windows.Forms.Button
End Class
