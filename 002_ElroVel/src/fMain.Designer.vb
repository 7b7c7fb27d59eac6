<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMain))
        Me.lTime = New System.Windows.Forms.Label()
        Me.tUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bAlConfig = New System.Windows.Forms.Button()
        Me.bAlOff = New System.Windows.Forms.Button()
        Me.bTnrConfig = New System.Windows.Forms.Button()
        Me.bTmrOff = New System.Windows.Forms.Button()
        Me.bTaskConfig = New System.Windows.Forms.Button()
        Me.bCalender = New System.Windows.Forms.Button()
        Me.bSet = New System.Windows.Forms.Button()
        Me.bHelp = New System.Windows.Forms.Button()
        Me.bGetAlarms = New System.Windows.Forms.Button()
        Me.bGetTasks = New System.Windows.Forms.Button()
        Me.bLSettings = New System.Windows.Forms.Button()
        Me.pOptions = New System.Windows.Forms.Panel()
        Me.PanelTasks = New System.Windows.Forms.Panel()
        Me.PicTask = New System.Windows.Forms.PictureBox()
        Me.lTasks = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PanelTimer = New System.Windows.Forms.Panel()
        Me.PicTimer = New System.Windows.Forms.PictureBox()
        Me.lTimer = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.panelAlarm = New System.Windows.Forms.Panel()
        Me.picAlarm = New System.Windows.Forms.PictureBox()
        Me.lAlarm = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tHide = New System.Windows.Forms.Timer(Me.components)
        Me.X = New System.Windows.Forms.TextBox()
        Me.Y = New System.Windows.Forms.TextBox()
        Me.sys = New System.Windows.Forms.Button()
        Me.RightClickMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.SetAlarmToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetTimerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViewCalenderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuHide = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.tStatus = New System.Windows.Forms.Timer(Me.components)
        Me.pAlarms = New System.Windows.Forms.FlowLayoutPanel()
        Me.tAlarm = New System.Windows.Forms.Timer(Me.components)
        Me.TrayIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.pTasks = New System.Windows.Forms.FlowLayoutPanel()
        Me.tTasks = New System.Windows.Forms.Timer(Me.components)
        Me.tSchedule = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip2 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PanelBack = New System.Windows.Forms.Panel()
        Me.tClockHider = New System.Windows.Forms.Timer(Me.components)
        Me.tGet = New System.Windows.Forms.TextBox()
        Me.Twht = New System.Windows.Forms.TextBox()
        Me.pOptions.SuspendLayout()
        Me.PanelTasks.SuspendLayout()
        CType(Me.PicTask, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTimer.SuspendLayout()
        CType(Me.PicTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panelAlarm.SuspendLayout()
        CType(Me.picAlarm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RightClickMenu.SuspendLayout()
        Me.PanelBack.SuspendLayout()
        Me.SuspendLayout()
        '
        'lTime
        '
        Me.lTime.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lTime.BackColor = System.Drawing.Color.Transparent
        Me.lTime.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lTime.Font = New System.Drawing.Font("Arial", 12.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTime.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.lTime.Location = New System.Drawing.Point(12, 2)
        Me.lTime.Name = "lTime"
        Me.lTime.Size = New System.Drawing.Size(129, 20)
        Me.lTime.TabIndex = 0
        Me.lTime.Tag = ""
        Me.lTime.Text = "Timia"
        Me.lTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ToolTip2.SetToolTip(Me.lTime, "The time of today")
        '
        'tUpdate
        '
        Me.tUpdate.Enabled = True
        Me.tUpdate.Interval = 1000
        '
        'ToolTip
        '
        Me.ToolTip.AutomaticDelay = 100
        Me.ToolTip.BackColor = System.Drawing.Color.Ivory
        Me.ToolTip.ShowAlways = True
        '
        'bAlConfig
        '
        Me.bAlConfig.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bAlConfig.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bAlConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bAlConfig.ForeColor = System.Drawing.Color.Black
        Me.bAlConfig.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bAlConfig.Location = New System.Drawing.Point(114, 42)
        Me.bAlConfig.Name = "bAlConfig"
        Me.bAlConfig.Size = New System.Drawing.Size(93, 23)
        Me.bAlConfig.TabIndex = 52
        Me.bAlConfig.Text = "     Set Alarm...."
        Me.bAlConfig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.bAlConfig, "Set the alarm")
        Me.bAlConfig.UseVisualStyleBackColor = True
        '
        'bAlOff
        '
        Me.bAlOff.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bAlOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bAlOff.ForeColor = System.Drawing.Color.Black
        Me.bAlOff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bAlOff.Location = New System.Drawing.Point(207, 42)
        Me.bAlOff.Name = "bAlOff"
        Me.bAlOff.Size = New System.Drawing.Size(75, 23)
        Me.bAlOff.TabIndex = 51
        Me.bAlOff.Text = "     Disable"
        Me.bAlOff.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.bAlOff, "Disable all alarms")
        Me.bAlOff.UseVisualStyleBackColor = True
        '
        'bTnrConfig
        '
        Me.bTnrConfig.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bTnrConfig.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bTnrConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bTnrConfig.ForeColor = System.Drawing.Color.Black
        Me.bTnrConfig.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bTnrConfig.Location = New System.Drawing.Point(114, 42)
        Me.bTnrConfig.Name = "bTnrConfig"
        Me.bTnrConfig.Size = New System.Drawing.Size(93, 23)
        Me.bTnrConfig.TabIndex = 52
        Me.bTnrConfig.Text = "     Set Timer...."
        Me.bTnrConfig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.bTnrConfig, "Set the timer")
        Me.bTnrConfig.UseVisualStyleBackColor = True
        '
        'bTmrOff
        '
        Me.bTmrOff.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bTmrOff.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bTmrOff.ForeColor = System.Drawing.Color.Black
        Me.bTmrOff.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bTmrOff.Location = New System.Drawing.Point(207, 42)
        Me.bTmrOff.Name = "bTmrOff"
        Me.bTmrOff.Size = New System.Drawing.Size(75, 23)
        Me.bTmrOff.TabIndex = 51
        Me.bTmrOff.Text = "     Disable"
        Me.bTmrOff.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.bTmrOff, "Disable running timer")
        Me.bTmrOff.UseVisualStyleBackColor = True
        '
        'bTaskConfig
        '
        Me.bTaskConfig.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bTaskConfig.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bTaskConfig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bTaskConfig.ForeColor = System.Drawing.Color.Black
        Me.bTaskConfig.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bTaskConfig.Location = New System.Drawing.Point(179, 43)
        Me.bTaskConfig.Name = "bTaskConfig"
        Me.bTaskConfig.Size = New System.Drawing.Size(103, 23)
        Me.bTaskConfig.TabIndex = 52
        Me.bTaskConfig.Text = "     View Tasks...."
        Me.bTaskConfig.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.bTaskConfig, "Manage schedule tasks")
        Me.bTaskConfig.UseVisualStyleBackColor = True
        '
        'bCalender
        '
        Me.bCalender.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bCalender.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCalender.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bCalender.ForeColor = System.Drawing.Color.Black
        Me.bCalender.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bCalender.Location = New System.Drawing.Point(199, 244)
        Me.bCalender.Name = "bCalender"
        Me.bCalender.Size = New System.Drawing.Size(90, 23)
        Me.bCalender.TabIndex = 53
        Me.bCalender.Text = "  Calendar..."
        Me.ToolTip.SetToolTip(Me.bCalender, "View the calender")
        Me.bCalender.UseVisualStyleBackColor = True
        '
        'bSet
        '
        Me.bSet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bSet.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bSet.ForeColor = System.Drawing.Color.Black
        Me.bSet.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bSet.Location = New System.Drawing.Point(108, 244)
        Me.bSet.Name = "bSet"
        Me.bSet.Size = New System.Drawing.Size(90, 23)
        Me.bSet.TabIndex = 55
        Me.bSet.Text = " Settings..."
        Me.ToolTip.SetToolTip(Me.bSet, "Change settings")
        Me.bSet.UseVisualStyleBackColor = True
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bHelp.ForeColor = System.Drawing.Color.Black
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(5, 244)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(79, 23)
        Me.bHelp.TabIndex = 56
        Me.bHelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bHelp, "Get the help")
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'bGetAlarms
        '
        Me.bGetAlarms.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bGetAlarms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bGetAlarms.ForeColor = System.Drawing.Color.Black
        Me.bGetAlarms.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bGetAlarms.Location = New System.Drawing.Point(5, 391)
        Me.bGetAlarms.Name = "bGetAlarms"
        Me.bGetAlarms.Size = New System.Drawing.Size(90, 23)
        Me.bGetAlarms.TabIndex = 57
        Me.bGetAlarms.Text = "GetAlarms"
        Me.ToolTip.SetToolTip(Me.bGetAlarms, "Get alarms")
        Me.bGetAlarms.UseVisualStyleBackColor = True
        '
        'bGetTasks
        '
        Me.bGetTasks.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bGetTasks.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bGetTasks.ForeColor = System.Drawing.Color.Black
        Me.bGetTasks.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bGetTasks.Location = New System.Drawing.Point(5, 486)
        Me.bGetTasks.Name = "bGetTasks"
        Me.bGetTasks.Size = New System.Drawing.Size(90, 23)
        Me.bGetTasks.TabIndex = 59
        Me.bGetTasks.Text = "GetTasks"
        Me.ToolTip.SetToolTip(Me.bGetTasks, "Get alarms")
        Me.bGetTasks.UseVisualStyleBackColor = True
        '
        'bLSettings
        '
        Me.bLSettings.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bLSettings.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bLSettings.ForeColor = System.Drawing.Color.Black
        Me.bLSettings.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bLSettings.Location = New System.Drawing.Point(5, -189)
        Me.bLSettings.Name = "bLSettings"
        Me.bLSettings.Size = New System.Drawing.Size(90, 23)
        Me.bLSettings.TabIndex = 53
        Me.bLSettings.Text = "Load Settings"
        Me.ToolTip.SetToolTip(Me.bLSettings, "Disable all alarms")
        Me.bLSettings.UseVisualStyleBackColor = True
        Me.bLSettings.Visible = False
        '
        'pOptions
        '
        Me.pOptions.BackColor = System.Drawing.Color.Beige
        Me.pOptions.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pOptions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pOptions.Controls.Add(Me.bHelp)
        Me.pOptions.Controls.Add(Me.bSet)
        Me.pOptions.Controls.Add(Me.bCalender)
        Me.pOptions.Controls.Add(Me.PanelTasks)
        Me.pOptions.Controls.Add(Me.PanelTimer)
        Me.pOptions.Controls.Add(Me.panelAlarm)
        Me.pOptions.Location = New System.Drawing.Point(5, 26)
        Me.pOptions.Name = "pOptions"
        Me.pOptions.Size = New System.Drawing.Size(294, 275)
        Me.pOptions.TabIndex = 1
        Me.pOptions.Visible = False
        '
        'PanelTasks
        '
        Me.PanelTasks.BackColor = System.Drawing.Color.Ivory
        Me.PanelTasks.BackgroundImage = My.Resources.Resources.BackAll
        Me.PanelTasks.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelTasks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTasks.Controls.Add(Me.bTaskConfig)
        Me.PanelTasks.Controls.Add(Me.PicTask)
        Me.PanelTasks.Controls.Add(Me.lTasks)
        Me.PanelTasks.Controls.Add(Me.Label4)
        Me.PanelTasks.Location = New System.Drawing.Point(3, 161)
        Me.PanelTasks.Name = "PanelTasks"
        Me.PanelTasks.Size = New System.Drawing.Size(286, 73)
        Me.PanelTasks.TabIndex = 54
        '
        'PicTask
        '
        Me.PicTask.BackColor = System.Drawing.Color.Transparent
        Me.PicTask.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PicTask.Location = New System.Drawing.Point(3, 11)
        Me.PicTask.Name = "PicTask"
        Me.PicTask.Size = New System.Drawing.Size(15, 16)
        Me.PicTask.TabIndex = 50
        Me.PicTask.TabStop = False
        '
        'lTasks
        '
        Me.lTasks.BackColor = System.Drawing.Color.Transparent
        Me.lTasks.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTasks.ForeColor = System.Drawing.Color.Black
        Me.lTasks.Location = New System.Drawing.Point(18, 24)
        Me.lTasks.Name = "lTasks"
        Me.lTasks.Size = New System.Drawing.Size(262, 16)
        Me.lTasks.TabIndex = 14
        Me.lTasks.Text = "There are no schedule tasks"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(18, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(86, 15)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "Schedule tasks"
        '
        'PanelTimer
        '
        Me.PanelTimer.BackColor = System.Drawing.Color.Ivory
        Me.PanelTimer.BackgroundImage = My.Resources.Resources.BackAll
        Me.PanelTimer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelTimer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelTimer.Controls.Add(Me.bTnrConfig)
        Me.PanelTimer.Controls.Add(Me.bTmrOff)
        Me.PanelTimer.Controls.Add(Me.PicTimer)
        Me.PanelTimer.Controls.Add(Me.lTimer)
        Me.PanelTimer.Controls.Add(Me.Label2)
        Me.PanelTimer.Location = New System.Drawing.Point(3, 82)
        Me.PanelTimer.Name = "PanelTimer"
        Me.PanelTimer.Size = New System.Drawing.Size(286, 73)
        Me.PanelTimer.TabIndex = 53
        '
        'PicTimer
        '
        Me.PicTimer.BackColor = System.Drawing.Color.Transparent
        Me.PicTimer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PicTimer.Location = New System.Drawing.Point(3, 11)
        Me.PicTimer.Name = "PicTimer"
        Me.PicTimer.Size = New System.Drawing.Size(15, 16)
        Me.PicTimer.TabIndex = 50
        Me.PicTimer.TabStop = False
        '
        'lTimer
        '
        Me.lTimer.BackColor = System.Drawing.Color.Transparent
        Me.lTimer.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTimer.ForeColor = System.Drawing.Color.Black
        Me.lTimer.Location = New System.Drawing.Point(18, 24)
        Me.lTimer.Name = "lTimer"
        Me.lTimer.Size = New System.Drawing.Size(262, 16)
        Me.lTimer.TabIndex = 14
        Me.lTimer.Text = "Timer is turned off"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(18, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(39, 15)
        Me.Label2.TabIndex = 13
        Me.Label2.Text = "Timer"
        '
        'panelAlarm
        '
        Me.panelAlarm.BackColor = System.Drawing.Color.Ivory
        Me.panelAlarm.BackgroundImage = My.Resources.Resources.BackAll
        Me.panelAlarm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.panelAlarm.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.panelAlarm.Controls.Add(Me.bAlConfig)
        Me.panelAlarm.Controls.Add(Me.bAlOff)
        Me.panelAlarm.Controls.Add(Me.picAlarm)
        Me.panelAlarm.Controls.Add(Me.lAlarm)
        Me.panelAlarm.Controls.Add(Me.Label12)
        Me.panelAlarm.Location = New System.Drawing.Point(3, 3)
        Me.panelAlarm.Name = "panelAlarm"
        Me.panelAlarm.Size = New System.Drawing.Size(286, 73)
        Me.panelAlarm.TabIndex = 16
        '
        'picAlarm
        '
        Me.picAlarm.BackColor = System.Drawing.Color.Transparent
        Me.picAlarm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picAlarm.Location = New System.Drawing.Point(3, 11)
        Me.picAlarm.Name = "picAlarm"
        Me.picAlarm.Size = New System.Drawing.Size(15, 16)
        Me.picAlarm.TabIndex = 50
        Me.picAlarm.TabStop = False
        '
        'lAlarm
        '
        Me.lAlarm.BackColor = System.Drawing.Color.Transparent
        Me.lAlarm.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAlarm.ForeColor = System.Drawing.Color.Black
        Me.lAlarm.Location = New System.Drawing.Point(18, 24)
        Me.lAlarm.Name = "lAlarm"
        Me.lAlarm.Size = New System.Drawing.Size(262, 16)
        Me.lAlarm.TabIndex = 14
        Me.lAlarm.Text = "Alarm is turned off"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(18, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 15)
        Me.Label12.TabIndex = 13
        Me.Label12.Text = "Alarm"
        '
        'tHide
        '
        Me.tHide.Enabled = True
        Me.tHide.Interval = 500
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(151, 393)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 14
        Me.X.Text = "0"
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(210, 393)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 13
        Me.Y.Text = "0"
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Enabled = False
        Me.sys.Location = New System.Drawing.Point(105, 393)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 12
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'RightClickMenu
        '
        Me.RightClickMenu.BackColor = System.Drawing.Color.Ivory
        Me.RightClickMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripSeparator3, Me.SetAlarmToolStripMenuItem, Me.SetTimerToolStripMenuItem, Me.ToolStripMenuItem2, Me.ViewCalenderToolStripMenuItem, Me.ToolStripSeparator1, Me.ToolStripMenuItem4, Me.ToolStripMenuItem3, Me.MenuHide, Me.ToolStripSeparator4, Me.SettingsToolStripMenuItem, Me.UpdatesToolStripMenuItem, Me.AboutToolStripMenuItem, Me.HelpToolStripMenuItem, Me.ToolStripSeparator2, Me.ExitToolStripMenuItem})
        Me.RightClickMenu.Name = "RightClickMenu"
        Me.RightClickMenu.ShowImageMargin = False
        Me.RightClickMenu.Size = New System.Drawing.Size(163, 336)
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripMenuItem1.Text = "Show notification"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(159, 6)
        '
        'SetAlarmToolStripMenuItem
        '
        Me.SetAlarmToolStripMenuItem.Name = "SetAlarmToolStripMenuItem"
        Me.SetAlarmToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.SetAlarmToolStripMenuItem.Text = "Set Alarm..."
        '
        'SetTimerToolStripMenuItem
        '
        Me.SetTimerToolStripMenuItem.Name = "SetTimerToolStripMenuItem"
        Me.SetTimerToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.SetTimerToolStripMenuItem.Text = "Set timer..."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripMenuItem2.Text = "Schedule tasks..."
        '
        'ViewCalenderToolStripMenuItem
        '
        Me.ViewCalenderToolStripMenuItem.Name = "ViewCalenderToolStripMenuItem"
        Me.ViewCalenderToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ViewCalenderToolStripMenuItem.Text = "View calendar..."
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(159, 6)
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripMenuItem4.Text = "Show what is new"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(162, 22)
        Me.ToolStripMenuItem3.Text = "Show Getting started"
        '
        'MenuHide
        '
        Me.MenuHide.Name = "MenuHide"
        Me.MenuHide.Size = New System.Drawing.Size(162, 22)
        Me.MenuHide.Text = "Hide clock"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(159, 6)
        '
        'SettingsToolStripMenuItem
        '
        Me.SettingsToolStripMenuItem.Name = "SettingsToolStripMenuItem"
        Me.SettingsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F4
        Me.SettingsToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.SettingsToolStripMenuItem.Text = "Settings"
        '
        'UpdatesToolStripMenuItem
        '
        Me.UpdatesToolStripMenuItem.Name = "UpdatesToolStripMenuItem"
        Me.UpdatesToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.UpdatesToolStripMenuItem.Text = "Updates"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(159, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'tStatus
        '
        Me.tStatus.Interval = 1000
        '
        'pAlarms
        '
        Me.pAlarms.AutoScroll = True
        Me.pAlarms.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pAlarms.Location = New System.Drawing.Point(5, 325)
        Me.pAlarms.Name = "pAlarms"
        Me.pAlarms.Size = New System.Drawing.Size(290, 60)
        Me.pAlarms.TabIndex = 15
        '
        'tAlarm
        '
        Me.tAlarm.Interval = 1000
        '
        'TrayIcon
        '
        Me.TrayIcon.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.TrayIcon.BalloonTipText = "ElroVel is running in background. " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Click on this icon to show the digi" & _
            "tal clock"
        Me.TrayIcon.BalloonTipTitle = "Alrotro Timer"
        Me.TrayIcon.ContextMenuStrip = Me.RightClickMenu
        Me.TrayIcon.Text = "ElroVel"
        '
        'pTasks
        '
        Me.pTasks.AutoScroll = True
        Me.pTasks.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pTasks.Location = New System.Drawing.Point(5, 420)
        Me.pTasks.Name = "pTasks"
        Me.pTasks.Size = New System.Drawing.Size(290, 60)
        Me.pTasks.TabIndex = 58
        '
        'tTasks
        '
        Me.tTasks.Interval = 2000
        '
        'tSchedule
        '
        Me.tSchedule.Enabled = True
        Me.tSchedule.Interval = 1200000
        '
        'ToolTip2
        '
        Me.ToolTip2.AutoPopDelay = 15000
        Me.ToolTip2.BackColor = System.Drawing.Color.Ivory
        Me.ToolTip2.InitialDelay = 500
        Me.ToolTip2.ReshowDelay = 100
        Me.ToolTip2.ShowAlways = True
        Me.ToolTip2.ToolTipTitle = "ElroVel"
        '
        'PanelBack
        '
        Me.PanelBack.BackColor = System.Drawing.Color.Violet
        Me.PanelBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelBack.Controls.Add(Me.lTime)
        Me.PanelBack.Location = New System.Drawing.Point(75, 2)
        Me.PanelBack.Name = "PanelBack"
        Me.PanelBack.Size = New System.Drawing.Size(153, 22)
        Me.PanelBack.TabIndex = 60
        Me.PanelBack.Visible = False
        '
        'tClockHider
        '
        Me.tClockHider.Interval = 1000
        '
        'tGet
        '
        Me.tGet.Location = New System.Drawing.Point(101, 304)
        Me.tGet.Name = "tGet"
        Me.tGet.Size = New System.Drawing.Size(92, 20)
        Me.tGet.TabIndex = 61
        Me.tGet.Visible = False
        '
        'Twht
        '
        Me.Twht.Location = New System.Drawing.Point(199, 303)
        Me.Twht.Name = "Twht"
        Me.Twht.Size = New System.Drawing.Size(92, 20)
        Me.Twht.TabIndex = 62
        Me.Twht.Visible = False
        '
        'fMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Violet
        Me.ClientSize = New System.Drawing.Size(303, 25)
        Me.ContextMenuStrip = Me.RightClickMenu
        Me.ControlBox = False
        Me.Controls.Add(Me.Twht)
        Me.Controls.Add(Me.tGet)
        Me.Controls.Add(Me.bLSettings)
        Me.Controls.Add(Me.pTasks)
        Me.Controls.Add(Me.bGetTasks)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.pAlarms)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.bGetAlarms)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.pOptions)
        Me.Controls.Add(Me.PanelBack)
        Me.ForeColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fMain"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.Violet
        Me.pOptions.ResumeLayout(False)
        Me.PanelTasks.ResumeLayout(False)
        Me.PanelTasks.PerformLayout()
        CType(Me.PicTask, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTimer.ResumeLayout(False)
        Me.PanelTimer.PerformLayout()
        CType(Me.PicTimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panelAlarm.ResumeLayout(False)
        Me.panelAlarm.PerformLayout()
        CType(Me.picAlarm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RightClickMenu.ResumeLayout(False)
        Me.PanelBack.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lTime As System.Windows.Forms.Label
    Friend WithEvents tUpdate As System.Windows.Forms.Timer
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents pOptions As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lAlarm As System.Windows.Forms.Label
    Friend WithEvents panelAlarm As System.Windows.Forms.Panel
    Friend WithEvents picAlarm As System.Windows.Forms.PictureBox
    Friend WithEvents bAlConfig As System.Windows.Forms.Button
    Friend WithEvents bAlOff As System.Windows.Forms.Button
    Friend WithEvents tHide As System.Windows.Forms.Timer
    Friend WithEvents PanelTimer As System.Windows.Forms.Panel
    Friend WithEvents bTnrConfig As System.Windows.Forms.Button
    Friend WithEvents bTmrOff As System.Windows.Forms.Button
    Friend WithEvents PicTimer As System.Windows.Forms.PictureBox
    Friend WithEvents lTimer As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PanelTasks As System.Windows.Forms.Panel
    Friend WithEvents bTaskConfig As System.Windows.Forms.Button
    Friend WithEvents PicTask As System.Windows.Forms.PictureBox
    Friend WithEvents lTasks As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents bCalender As System.Windows.Forms.Button
    Friend WithEvents bSet As System.Windows.Forms.Button
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents RightClickMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SetAlarmToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SetTimerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewCalenderToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SettingsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tStatus As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents pAlarms As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents bGetAlarms As System.Windows.Forms.Button
    Friend WithEvents tAlarm As System.Windows.Forms.Timer
    Friend WithEvents TrayIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents MenuHide As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pTasks As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents bGetTasks As System.Windows.Forms.Button
    Friend WithEvents tTasks As System.Windows.Forms.Timer
    Friend WithEvents tSchedule As System.Windows.Forms.Timer
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip
    Friend WithEvents PanelBack As System.Windows.Forms.Panel
    Friend WithEvents bLSettings As System.Windows.Forms.Button
    Friend WithEvents tClockHider As System.Windows.Forms.Timer
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tGet As System.Windows.Forms.TextBox
    Friend WithEvents Twht As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator

End Class
