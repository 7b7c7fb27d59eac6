<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fTimer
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
        Me.OpenD = New System.Windows.Forms.OpenFileDialog
        Me.chkPre = New System.Windows.Forms.CheckBox
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bclose = New System.Windows.Forms.Button
        Me.bCancel = New System.Windows.Forms.Button
        Me.bOK = New System.Windows.Forms.Button
        Me.bHelp = New System.Windows.Forms.Button
        Me.bSChange = New System.Windows.Forms.Button
        Me.cmbSound = New System.Windows.Forms.ComboBox
        Me.bTmrCancel = New System.Windows.Forms.Button
        Me.bStart = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.bPause = New System.Windows.Forms.Button
        Me.X = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.sys = New System.Windows.Forms.Button
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.PanelEdit = New System.Windows.Forms.Panel
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lAlarm = New System.Windows.Forms.Label
        Me.nmSS = New System.Windows.Forms.NumericUpDown
        Me.nmMM = New System.Windows.Forms.NumericUpDown
        Me.nmHH = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.tSPath = New System.Windows.Forms.TextBox
        Me.PanelTimer = New System.Windows.Forms.Panel
        Me.lTime = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.tmrMain = New System.Windows.Forms.Timer(Me.components)
        Me.TrayIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.PanelEdit.SuspendLayout()
        CType(Me.nmSS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmMM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nmHH, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTimer.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenD
        '
        Me.OpenD.Filter = "Audio files (*.wav)|*.wav"
        '
        'chkPre
        '
        Me.chkPre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkPre.AutoSize = True
        Me.chkPre.BackColor = System.Drawing.Color.Transparent
        Me.chkPre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPre.Location = New System.Drawing.Point(8, 284)
        Me.chkPre.Name = "chkPre"
        Me.chkPre.Size = New System.Drawing.Size(124, 17)
        Me.chkPre.TabIndex = 108
        Me.chkPre.Text = "Timer sound preview"
        Me.ToolTip.SetToolTip(Me.chkPre, "Play sound for preview")
        Me.chkPre.UseVisualStyleBackColor = False
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Ivory
        Me.ToolTip.ShowAlways = True
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = My.Resources.Resources.bClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(447, 4)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(23, 23)
        Me.bclose.TabIndex = 107
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'bCancel
        '
        Me.bCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bCancel.Location = New System.Drawing.Point(253, 355)
        Me.bCancel.Name = "bCancel"
        Me.bCancel.Size = New System.Drawing.Size(75, 23)
        Me.bCancel.TabIndex = 103
        Me.bCancel.Text = "Exit"
        Me.ToolTip.SetToolTip(Me.bCancel, "Cancel timer")
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'bOK
        '
        Me.bOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOK.Enabled = False
        Me.bOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOK.Location = New System.Drawing.Point(334, 355)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(136, 23)
        Me.bOK.TabIndex = 102
        Me.bOK.Text = "Run in background"
        Me.ToolTip.SetToolTip(Me.bOK, "Minimize to system tray")
        Me.bOK.UseVisualStyleBackColor = True
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(4, 355)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(75, 23)
        Me.bHelp.TabIndex = 101
        Me.bHelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bHelp, "Get the help")
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'bSChange
        '
        Me.bSChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSChange.Enabled = False
        Me.bSChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bSChange.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bSChange.Location = New System.Drawing.Point(349, 171)
        Me.bSChange.Name = "bSChange"
        Me.bSChange.Size = New System.Drawing.Size(23, 23)
        Me.bSChange.TabIndex = 6
        Me.bSChange.Text = "..."
        Me.ToolTip.SetToolTip(Me.bSChange, "Browse a sound")
        Me.bSChange.UseVisualStyleBackColor = True
        '
        'cmbSound
        '
        Me.cmbSound.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSound.FormattingEnabled = True
        Me.cmbSound.Items.AddRange(New Object() {"Ring", "Church", "Jungle", "Whistle", "Silent", "Custom..."})
        Me.cmbSound.Location = New System.Drawing.Point(145, 145)
        Me.cmbSound.Name = "cmbSound"
        Me.cmbSound.Size = New System.Drawing.Size(225, 21)
        Me.cmbSound.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.cmbSound, "Select the sound")
        '
        'bTmrCancel
        '
        Me.bTmrCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bTmrCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bTmrCancel.Enabled = False
        Me.bTmrCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bTmrCancel.Location = New System.Drawing.Point(217, 210)
        Me.bTmrCancel.Name = "bTmrCancel"
        Me.bTmrCancel.Size = New System.Drawing.Size(75, 23)
        Me.bTmrCancel.TabIndex = 101
        Me.bTmrCancel.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.bTmrCancel, "Cancel configuration")
        Me.bTmrCancel.UseVisualStyleBackColor = True
        '
        'bStart
        '
        Me.bStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bStart.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bStart.Location = New System.Drawing.Point(298, 210)
        Me.bStart.Name = "bStart"
        Me.bStart.Size = New System.Drawing.Size(75, 23)
        Me.bStart.TabIndex = 100
        Me.bStart.Text = "Start"
        Me.ToolTip.SetToolTip(Me.bStart, "Start timer")
        Me.bStart.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(181, 198)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(81, 23)
        Me.Button1.TabIndex = 111
        Me.Button1.Text = "Configure..."
        Me.ToolTip.SetToolTip(Me.Button1, "Chnage timer")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'bPause
        '
        Me.bPause.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bPause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bPause.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bPause.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bPause.Location = New System.Drawing.Point(268, 198)
        Me.bPause.Name = "bPause"
        Me.bPause.Size = New System.Drawing.Size(75, 23)
        Me.bPause.TabIndex = 110
        Me.bPause.Text = "Pause"
        Me.ToolTip.SetToolTip(Me.bPause, "Play/Pasue")
        Me.bPause.UseVisualStyleBackColor = True
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(216, 9)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 105
        Me.X.Text = "0"
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(275, 9)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 104
        Me.Y.Text = "0"
        Me.Y.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 16)
        Me.Label1.TabIndex = 102
        Me.Label1.Text = "Timer : ElroVel"
        '
        'sys
        '
        Me.sys.Enabled = False
        Me.sys.Location = New System.Drawing.Point(170, 6)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 103
        Me.sys.TabStop = False
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Location = New System.Drawing.Point(3, 35)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.SplitContainer1.Panel1Collapsed = True
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.PanelEdit)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PanelTimer)
        Me.SplitContainer1.Size = New System.Drawing.Size(466, 314)
        Me.SplitContainer1.SplitterDistance = 41
        Me.SplitContainer1.TabIndex = 1
        '
        'PanelEdit
        '
        Me.PanelEdit.BackgroundImage = My.Resources.Resources.BackAll
        Me.PanelEdit.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelEdit.Controls.Add(Me.chkPre)
        Me.PanelEdit.Controls.Add(Me.bTmrCancel)
        Me.PanelEdit.Controls.Add(Me.bStart)
        Me.PanelEdit.Controls.Add(Me.Label4)
        Me.PanelEdit.Controls.Add(Me.Label3)
        Me.PanelEdit.Controls.Add(Me.lAlarm)
        Me.PanelEdit.Controls.Add(Me.nmSS)
        Me.PanelEdit.Controls.Add(Me.nmMM)
        Me.PanelEdit.Controls.Add(Me.nmHH)
        Me.PanelEdit.Controls.Add(Me.Label2)
        Me.PanelEdit.Controls.Add(Me.Label5)
        Me.PanelEdit.Controls.Add(Me.bSChange)
        Me.PanelEdit.Controls.Add(Me.cmbSound)
        Me.PanelEdit.Controls.Add(Me.tSPath)
        Me.PanelEdit.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEdit.Location = New System.Drawing.Point(0, 0)
        Me.PanelEdit.Name = "PanelEdit"
        Me.PanelEdit.Size = New System.Drawing.Size(466, 314)
        Me.PanelEdit.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(273, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(52, 15)
        Me.Label4.TabIndex = 74
        Me.Label4.Text = "Seconds"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(205, 117)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 15)
        Me.Label3.TabIndex = 73
        Me.Label3.Text = "Minuites"
        '
        'lAlarm
        '
        Me.lAlarm.AutoSize = True
        Me.lAlarm.BackColor = System.Drawing.Color.Transparent
        Me.lAlarm.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAlarm.ForeColor = System.Drawing.Color.Black
        Me.lAlarm.Location = New System.Drawing.Point(150, 117)
        Me.lAlarm.Name = "lAlarm"
        Me.lAlarm.Size = New System.Drawing.Size(40, 15)
        Me.lAlarm.TabIndex = 72
        Me.lAlarm.Text = "Hours"
        '
        'nmSS
        '
        Me.nmSS.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmSS.Location = New System.Drawing.Point(271, 75)
        Me.nmSS.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nmSS.Name = "nmSS"
        Me.nmSS.Size = New System.Drawing.Size(57, 39)
        Me.nmSS.TabIndex = 3
        Me.nmSS.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nmMM
        '
        Me.nmMM.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmMM.Location = New System.Drawing.Point(208, 75)
        Me.nmMM.Maximum = New Decimal(New Integer() {59, 0, 0, 0})
        Me.nmMM.Name = "nmMM"
        Me.nmMM.Size = New System.Drawing.Size(57, 39)
        Me.nmMM.TabIndex = 2
        Me.nmMM.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nmMM.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'nmHH
        '
        Me.nmHH.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nmHH.Location = New System.Drawing.Point(145, 75)
        Me.nmHH.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.nmHH.Name = "nmHH"
        Me.nmHH.Size = New System.Drawing.Size(57, 39)
        Me.nmHH.TabIndex = 1
        Me.nmHH.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(90, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(44, 18)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "Timer"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(90, 145)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 18)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "Sound"
        '
        'tSPath
        '
        Me.tSPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tSPath.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tSPath.Enabled = False
        Me.tSPath.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tSPath.Location = New System.Drawing.Point(145, 172)
        Me.tSPath.Name = "tSPath"
        Me.tSPath.ReadOnly = True
        Me.tSPath.Size = New System.Drawing.Size(198, 20)
        Me.tSPath.TabIndex = 5
        Me.tSPath.Text = "Sample sound"
        '
        'PanelTimer
        '
        Me.PanelTimer.BackgroundImage = My.Resources.Resources.BackAll
        Me.PanelTimer.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelTimer.Controls.Add(Me.Button1)
        Me.PanelTimer.Controls.Add(Me.bPause)
        Me.PanelTimer.Controls.Add(Me.lTime)
        Me.PanelTimer.Controls.Add(Me.Label6)
        Me.PanelTimer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelTimer.Location = New System.Drawing.Point(0, 0)
        Me.PanelTimer.Name = "PanelTimer"
        Me.PanelTimer.Size = New System.Drawing.Size(466, 314)
        Me.PanelTimer.TabIndex = 105
        '
        'lTime
        '
        Me.lTime.AutoSize = True
        Me.lTime.BackColor = System.Drawing.Color.Transparent
        Me.lTime.Font = New System.Drawing.Font("Calibri", 48.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTime.Location = New System.Drawing.Point(97, 106)
        Me.lTime.Name = "lTime"
        Me.lTime.Size = New System.Drawing.Size(261, 78)
        Me.lTime.TabIndex = 110
        Me.lTime.Text = "00:00:00"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(107, 88)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(42, 13)
        Me.Label6.TabIndex = 109
        Me.Label6.Text = "Timer..."
        '
        'tmrMain
        '
        Me.tmrMain.Interval = 1000
        '
        'TrayIcon
        '
        Me.TrayIcon.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.TrayIcon.BalloonTipText = "The timer is running. Click on the icon to configure timer"
        Me.TrayIcon.BalloonTipTitle = "Timer : ElroVel"
        Me.TrayIcon.Text = "Timer : ElroVel"
        '
        'fTimer
        '
        Me.AcceptButton = Me.bOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.BackgroundImage = My.Resources.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bclose
        Me.ClientSize = New System.Drawing.Size(471, 384)
        Me.ControlBox = False
        Me.Controls.Add(Me.bCancel)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Controls.Add(Me.bOK)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.sys)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "fTimer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Timer : ElroVel"
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.PanelEdit.ResumeLayout(False)
        Me.PanelEdit.PerformLayout()
        CType(Me.nmSS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmMM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nmHH, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTimer.ResumeLayout(False)
        Me.PanelTimer.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OpenD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents chkPre As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents bOK As System.Windows.Forms.Button
    Friend WithEvents PanelEdit As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents bSChange As System.Windows.Forms.Button
    Friend WithEvents cmbSound As System.Windows.Forms.ComboBox
    Friend WithEvents tSPath As System.Windows.Forms.TextBox
    Friend WithEvents nmHH As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmSS As System.Windows.Forms.NumericUpDown
    Friend WithEvents nmMM As System.Windows.Forms.NumericUpDown
    Friend WithEvents bTmrCancel As System.Windows.Forms.Button
    Friend WithEvents bStart As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lAlarm As System.Windows.Forms.Label
    Friend WithEvents PanelTimer As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents bPause As System.Windows.Forms.Button
    Friend WithEvents lTime As System.Windows.Forms.Label
    Friend WithEvents tmrMain As System.Windows.Forms.Timer
    Friend WithEvents TrayIcon As System.Windows.Forms.NotifyIcon
End Class
