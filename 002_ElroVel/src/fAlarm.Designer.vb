<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fAlarm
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
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bclose = New System.Windows.Forms.Button
        Me.bAdd = New System.Windows.Forms.Button
        Me.bDelete = New System.Windows.Forms.Button
        Me.bDisable = New System.Windows.Forms.Button
        Me.bSave = New System.Windows.Forms.Button
        Me.bSChange = New System.Windows.Forms.Button
        Me.ListB = New System.Windows.Forms.ListBox
        Me.bHelp = New System.Windows.Forms.Button
        Me.bCancel = New System.Windows.Forms.Button
        Me.X = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.grAlarm = New System.Windows.Forms.GroupBox
        Me.tSPath = New System.Windows.Forms.TextBox
        Me.cmbSound = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.rbOnce = New System.Windows.Forms.RadioButton
        Me.rbEvery = New System.Windows.Forms.RadioButton
        Me.tPicker = New System.Windows.Forms.DateTimePicker
        Me.Label3 = New System.Windows.Forms.Label
        Me.tdes = New System.Windows.Forms.TextBox
        Me.tname = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.lAlarMode = New System.Windows.Forms.Label
        Me.lAlarmName = New System.Windows.Forms.Label
        Me.pIcon = New System.Windows.Forms.PictureBox
        Me.tfilename = New System.Windows.Forms.TextBox
        Me.MenuView = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuName = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuPost = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuReg = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewType = New System.Windows.Forms.MenuStrip
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuAll = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEnable = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuDisabled = New System.Windows.Forms.ToolStripMenuItem
        Me.chkPre = New System.Windows.Forms.CheckBox
        Me.bAdAll = New System.Windows.Forms.Button
        Me.AddEna = New System.Windows.Forms.Button
        Me.AddDis = New System.Windows.Forms.Button
        Me.bRefresh = New System.Windows.Forms.Button
        Me.grAlarm.SuspendLayout()
        CType(Me.pIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ViewType.SuspendLayout()
        Me.SuspendLayout()
        '
        'OpenD
        '
        Me.OpenD.Filter = "Audio files (*.wav)|*.wav"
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
        Me.bclose.Location = New System.Drawing.Point(452, 4)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(23, 23)
        Me.bclose.TabIndex = 53
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'bAdd
        '
        Me.bAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bAdd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.bAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bAdd.Location = New System.Drawing.Point(132, 37)
        Me.bAdd.Name = "bAdd"
        Me.bAdd.Size = New System.Drawing.Size(121, 23)
        Me.bAdd.TabIndex = 13
        Me.bAdd.Text = "   Add a new alarm"
        Me.ToolTip.SetToolTip(Me.bAdd, "Add a new alarm with seperate alarm options")
        Me.bAdd.UseVisualStyleBackColor = True
        '
        'bDelete
        '
        Me.bDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bDelete.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bDelete.Location = New System.Drawing.Point(11, 257)
        Me.bDelete.Name = "bDelete"
        Me.bDelete.Size = New System.Drawing.Size(75, 23)
        Me.bDelete.TabIndex = 11
        Me.bDelete.Text = "     Delete"
        Me.bDelete.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ToolTip.SetToolTip(Me.bDelete, "Delete this alarm from your list")
        Me.bDelete.UseVisualStyleBackColor = True
        '
        'bDisable
        '
        Me.bDisable.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bDisable.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bDisable.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bDisable.Location = New System.Drawing.Point(258, 69)
        Me.bDisable.Name = "bDisable"
        Me.bDisable.Size = New System.Drawing.Size(75, 23)
        Me.bDisable.TabIndex = 10
        Me.bDisable.Text = "Disable"
        Me.ToolTip.SetToolTip(Me.bDisable, "Switch alarm")
        Me.bDisable.UseVisualStyleBackColor = True
        '
        'bSave
        '
        Me.bSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bSave.Location = New System.Drawing.Point(258, 257)
        Me.bSave.Name = "bSave"
        Me.bSave.Size = New System.Drawing.Size(75, 23)
        Me.bSave.TabIndex = 9
        Me.bSave.Text = "Save"
        Me.ToolTip.SetToolTip(Me.bSave, "Save changes")
        Me.bSave.UseVisualStyleBackColor = True
        '
        'bSChange
        '
        Me.bSChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSChange.Enabled = False
        Me.bSChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bSChange.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bSChange.Location = New System.Drawing.Point(303, 220)
        Me.bSChange.Name = "bSChange"
        Me.bSChange.Size = New System.Drawing.Size(23, 23)
        Me.bSChange.TabIndex = 8
        Me.bSChange.Text = "..."
        Me.ToolTip.SetToolTip(Me.bSChange, "Browse a sound")
        Me.bSChange.UseVisualStyleBackColor = True
        '
        'ListB
        '
        Me.ListB.BackColor = System.Drawing.Color.White
        Me.ListB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ListB.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.ListB.FormattingEnabled = True
        Me.ListB.ItemHeight = 15
        Me.ListB.Location = New System.Drawing.Point(5, 76)
        Me.ListB.Name = "ListB"
        Me.ListB.Size = New System.Drawing.Size(121, 244)
        Me.ListB.TabIndex = 12
        Me.ToolTip.SetToolTip(Me.ListB, "Alarm list")
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(396, 37)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(75, 23)
        Me.bHelp.TabIndex = 52
        Me.bHelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bHelp, "Get the help")
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'bCancel
        '
        Me.bCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCancel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bCancel.Location = New System.Drawing.Point(177, 257)
        Me.bCancel.Name = "bCancel"
        Me.bCancel.Size = New System.Drawing.Size(75, 23)
        Me.bCancel.TabIndex = 99
        Me.bCancel.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.bCancel, "Cancel alarm configuration")
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(282, 4)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 29
        Me.X.Text = "0"
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(341, 4)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 28
        Me.Y.Text = "0"
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Enabled = False
        Me.sys.Location = New System.Drawing.Point(236, 4)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 27
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(3, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 16)
        Me.Label1.TabIndex = 26
        Me.Label1.Text = "Alarm : ElroVel"
        '
        'grAlarm
        '
        Me.grAlarm.BackgroundImage = My.Resources.Resources.BackAll
        Me.grAlarm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.grAlarm.Controls.Add(Me.bCancel)
        Me.grAlarm.Controls.Add(Me.bSChange)
        Me.grAlarm.Controls.Add(Me.bSave)
        Me.grAlarm.Controls.Add(Me.bDelete)
        Me.grAlarm.Controls.Add(Me.bDisable)
        Me.grAlarm.Controls.Add(Me.tSPath)
        Me.grAlarm.Controls.Add(Me.cmbSound)
        Me.grAlarm.Controls.Add(Me.Label5)
        Me.grAlarm.Controls.Add(Me.Label4)
        Me.grAlarm.Controls.Add(Me.rbOnce)
        Me.grAlarm.Controls.Add(Me.rbEvery)
        Me.grAlarm.Controls.Add(Me.tPicker)
        Me.grAlarm.Controls.Add(Me.Label3)
        Me.grAlarm.Controls.Add(Me.tdes)
        Me.grAlarm.Controls.Add(Me.tname)
        Me.grAlarm.Controls.Add(Me.Label28)
        Me.grAlarm.Controls.Add(Me.Label22)
        Me.grAlarm.Controls.Add(Me.lAlarMode)
        Me.grAlarm.Controls.Add(Me.lAlarmName)
        Me.grAlarm.Controls.Add(Me.pIcon)
        Me.grAlarm.Controls.Add(Me.tfilename)
        Me.grAlarm.Location = New System.Drawing.Point(132, 65)
        Me.grAlarm.Name = "grAlarm"
        Me.grAlarm.Size = New System.Drawing.Size(339, 288)
        Me.grAlarm.TabIndex = 1
        Me.grAlarm.TabStop = False
        Me.grAlarm.Text = "Alarm configurations"
        Me.grAlarm.Visible = False
        '
        'tSPath
        '
        Me.tSPath.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tSPath.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.tSPath.Enabled = False
        Me.tSPath.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tSPath.Location = New System.Drawing.Point(99, 221)
        Me.tSPath.Name = "tSPath"
        Me.tSPath.ReadOnly = True
        Me.tSPath.Size = New System.Drawing.Size(202, 20)
        Me.tSPath.TabIndex = 7
        Me.tSPath.Text = "Sample sound"
        '
        'cmbSound
        '
        Me.cmbSound.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSound.FormattingEnabled = True
        Me.cmbSound.Items.AddRange(New Object() {"Ring", "Church", "Jungle", "Whistle", "Silent", "Custom..."})
        Me.cmbSound.Location = New System.Drawing.Point(99, 194)
        Me.cmbSound.Name = "cmbSound"
        Me.cmbSound.Size = New System.Drawing.Size(225, 21)
        Me.cmbSound.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(8, 194)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 18)
        Me.Label5.TabIndex = 63
        Me.Label5.Text = "Sound"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(8, 170)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 18)
        Me.Label4.TabIndex = 62
        Me.Label4.Text = "Repetition"
        '
        'rbOnce
        '
        Me.rbOnce.AutoSize = True
        Me.rbOnce.BackColor = System.Drawing.Color.Transparent
        Me.rbOnce.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbOnce.Location = New System.Drawing.Point(187, 171)
        Me.rbOnce.Name = "rbOnce"
        Me.rbOnce.Size = New System.Drawing.Size(73, 17)
        Me.rbOnce.TabIndex = 5
        Me.rbOnce.Text = "Only once"
        Me.rbOnce.UseVisualStyleBackColor = False
        '
        'rbEvery
        '
        Me.rbEvery.AutoSize = True
        Me.rbEvery.BackColor = System.Drawing.Color.Transparent
        Me.rbEvery.Checked = True
        Me.rbEvery.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbEvery.Location = New System.Drawing.Point(99, 171)
        Me.rbEvery.Name = "rbEvery"
        Me.rbEvery.Size = New System.Drawing.Size(69, 17)
        Me.rbEvery.TabIndex = 4
        Me.rbEvery.TabStop = True
        Me.rbEvery.Text = "Everyday"
        Me.rbEvery.UseVisualStyleBackColor = False
        '
        'tPicker
        '
        Me.tPicker.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tPicker.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tPicker.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.tPicker.Location = New System.Drawing.Point(99, 143)
        Me.tPicker.Name = "tPicker"
        Me.tPicker.ShowUpDown = True
        Me.tPicker.Size = New System.Drawing.Size(104, 26)
        Me.tPicker.TabIndex = 3
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(8, 147)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 18)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = "Time"
        '
        'tdes
        '
        Me.tdes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tdes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tdes.Location = New System.Drawing.Point(99, 118)
        Me.tdes.Name = "tdes"
        Me.tdes.Size = New System.Drawing.Size(229, 20)
        Me.tdes.TabIndex = 2
        '
        'tname
        '
        Me.tname.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tname.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tname.Location = New System.Drawing.Point(99, 92)
        Me.tname.Name = "tname"
        Me.tname.Size = New System.Drawing.Size(89, 20)
        Me.tname.TabIndex = 1
        Me.tname.Text = "Alarm 1"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(8, 92)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(83, 18)
        Me.Label28.TabIndex = 57
        Me.Label28.Text = "Alarm name"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(8, 116)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(79, 18)
        Me.Label22.TabIndex = 56
        Me.Label22.Text = "Description"
        '
        'lAlarMode
        '
        Me.lAlarMode.BackColor = System.Drawing.Color.Transparent
        Me.lAlarMode.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAlarMode.ForeColor = System.Drawing.Color.Black
        Me.lAlarMode.Location = New System.Drawing.Point(8, 47)
        Me.lAlarMode.Name = "lAlarMode"
        Me.lAlarMode.Size = New System.Drawing.Size(252, 16)
        Me.lAlarMode.TabIndex = 51
        Me.lAlarMode.Text = "Alarm is turned off"
        '
        'lAlarmName
        '
        Me.lAlarmName.BackColor = System.Drawing.Color.Transparent
        Me.lAlarmName.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAlarmName.Location = New System.Drawing.Point(6, 28)
        Me.lAlarmName.Name = "lAlarmName"
        Me.lAlarmName.Size = New System.Drawing.Size(254, 18)
        Me.lAlarmName.TabIndex = 32
        Me.lAlarmName.Text = "Alarm : ElroVel"
        '
        'pIcon
        '
        Me.pIcon.BackColor = System.Drawing.Color.Transparent
        Me.pIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pIcon.Location = New System.Drawing.Point(266, 11)
        Me.pIcon.Name = "pIcon"
        Me.pIcon.Size = New System.Drawing.Size(62, 52)
        Me.pIcon.TabIndex = 50
        Me.pIcon.TabStop = False
        '
        'tfilename
        '
        Me.tfilename.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tfilename.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfilename.Location = New System.Drawing.Point(11, 69)
        Me.tfilename.Name = "tfilename"
        Me.tfilename.Size = New System.Drawing.Size(321, 20)
        Me.tfilename.TabIndex = 64
        Me.tfilename.Visible = False
        '
        'MenuView
        '
        Me.MenuView.BackColor = System.Drawing.Color.Ivory
        Me.MenuView.Name = "MenuView"
        Me.MenuView.Size = New System.Drawing.Size(106, 19)
        Me.MenuView.Text = "Alarm list mode"
        Me.MenuView.ToolTipText = "List view type"
        '
        'MenuName
        '
        Me.MenuName.BackColor = System.Drawing.Color.Ivory
        Me.MenuName.Checked = True
        Me.MenuName.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuName.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MenuName.Name = "MenuName"
        Me.MenuName.ShowShortcutKeys = False
        Me.MenuName.Size = New System.Drawing.Size(152, 22)
        Me.MenuName.Text = "By &name"
        '
        'MenuPost
        '
        Me.MenuPost.BackColor = System.Drawing.Color.Ivory
        Me.MenuPost.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MenuPost.Name = "MenuPost"
        Me.MenuPost.ShowShortcutKeys = False
        Me.MenuPost.Size = New System.Drawing.Size(152, 22)
        Me.MenuPost.Text = "By &Post"
        '
        'MenuReg
        '
        Me.MenuReg.BackColor = System.Drawing.Color.Ivory
        Me.MenuReg.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MenuReg.Name = "MenuReg"
        Me.MenuReg.ShowShortcutKeys = False
        Me.MenuReg.Size = New System.Drawing.Size(152, 22)
        Me.MenuReg.Text = "By &Reg No."
        '
        'ViewType
        '
        Me.ViewType.BackColor = System.Drawing.Color.Transparent
        Me.ViewType.Dock = System.Windows.Forms.DockStyle.None
        Me.ViewType.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ViewType.GripMargin = New System.Windows.Forms.Padding(5, 5, 0, 5)
        Me.ViewType.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1})
        Me.ViewType.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.Flow
        Me.ViewType.Location = New System.Drawing.Point(2, 37)
        Me.ViewType.Name = "ViewType"
        Me.ViewType.Size = New System.Drawing.Size(121, 23)
        Me.ViewType.TabIndex = 94
        Me.ViewType.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.BackColor = System.Drawing.Color.Ivory
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuAll, Me.MenuEnable, Me.MenuDisabled})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(115, 19)
        Me.ToolStripMenuItem1.Text = "Alarm list mode..."
        Me.ToolStripMenuItem1.ToolTipText = "List view type"
        '
        'MenuAll
        '
        Me.MenuAll.BackColor = System.Drawing.Color.Ivory
        Me.MenuAll.Checked = True
        Me.MenuAll.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuAll.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MenuAll.Name = "MenuAll"
        Me.MenuAll.ShowShortcutKeys = False
        Me.MenuAll.Size = New System.Drawing.Size(152, 22)
        Me.MenuAll.Text = "All alarms"
        '
        'MenuEnable
        '
        Me.MenuEnable.BackColor = System.Drawing.Color.Ivory
        Me.MenuEnable.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MenuEnable.Name = "MenuEnable"
        Me.MenuEnable.ShowShortcutKeys = False
        Me.MenuEnable.Size = New System.Drawing.Size(152, 22)
        Me.MenuEnable.Text = "Enabled alarms"
        '
        'MenuDisabled
        '
        Me.MenuDisabled.BackColor = System.Drawing.Color.Ivory
        Me.MenuDisabled.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.MenuDisabled.Name = "MenuDisabled"
        Me.MenuDisabled.ShowShortcutKeys = False
        Me.MenuDisabled.Size = New System.Drawing.Size(152, 22)
        Me.MenuDisabled.Text = "Disabled alarms"
        '
        'chkPre
        '
        Me.chkPre.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkPre.AutoSize = True
        Me.chkPre.BackColor = System.Drawing.Color.Transparent
        Me.chkPre.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkPre.Location = New System.Drawing.Point(5, 338)
        Me.chkPre.Name = "chkPre"
        Me.chkPre.Size = New System.Drawing.Size(124, 17)
        Me.chkPre.TabIndex = 64
        Me.chkPre.Text = "Alarm sound preview"
        Me.chkPre.UseVisualStyleBackColor = False
        '
        'bAdAll
        '
        Me.bAdAll.Location = New System.Drawing.Point(12, 188)
        Me.bAdAll.Name = "bAdAll"
        Me.bAdAll.Size = New System.Drawing.Size(84, 23)
        Me.bAdAll.TabIndex = 95
        Me.bAdAll.Text = "AddAll"
        Me.bAdAll.UseVisualStyleBackColor = True
        Me.bAdAll.Visible = False
        '
        'AddEna
        '
        Me.AddEna.Location = New System.Drawing.Point(12, 217)
        Me.AddEna.Name = "AddEna"
        Me.AddEna.Size = New System.Drawing.Size(84, 23)
        Me.AddEna.TabIndex = 96
        Me.AddEna.Text = "Add enabled"
        Me.AddEna.UseVisualStyleBackColor = True
        Me.AddEna.Visible = False
        '
        'AddDis
        '
        Me.AddDis.Location = New System.Drawing.Point(12, 246)
        Me.AddDis.Name = "AddDis"
        Me.AddDis.Size = New System.Drawing.Size(84, 23)
        Me.AddDis.TabIndex = 97
        Me.AddDis.Text = "Add Disabled"
        Me.AddDis.UseVisualStyleBackColor = True
        Me.AddDis.Visible = False
        '
        'bRefresh
        '
        Me.bRefresh.Location = New System.Drawing.Point(12, 275)
        Me.bRefresh.Name = "bRefresh"
        Me.bRefresh.Size = New System.Drawing.Size(84, 23)
        Me.bRefresh.TabIndex = 98
        Me.bRefresh.Text = "bRefresh"
        Me.bRefresh.UseVisualStyleBackColor = True
        Me.bRefresh.Visible = False
        '
        'fAlarm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.BackgroundImage = My.Resources.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bclose
        Me.ClientSize = New System.Drawing.Size(476, 365)
        Me.Controls.Add(Me.bRefresh)
        Me.Controls.Add(Me.AddDis)
        Me.Controls.Add(Me.AddEna)
        Me.Controls.Add(Me.bAdAll)
        Me.Controls.Add(Me.chkPre)
        Me.Controls.Add(Me.ViewType)
        Me.Controls.Add(Me.bAdd)
        Me.Controls.Add(Me.grAlarm)
        Me.Controls.Add(Me.ListB)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "fAlarm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Alarm : ElroVel"
        Me.grAlarm.ResumeLayout(False)
        Me.grAlarm.PerformLayout()
        CType(Me.pIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ViewType.ResumeLayout(False)
        Me.ViewType.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents OpenD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListB As System.Windows.Forms.ListBox
    Friend WithEvents grAlarm As System.Windows.Forms.GroupBox
    Friend WithEvents pIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lAlarmName As System.Windows.Forms.Label
    Friend WithEvents tdes As System.Windows.Forms.TextBox
    Friend WithEvents tname As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents lAlarMode As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents rbOnce As System.Windows.Forms.RadioButton
    Friend WithEvents rbEvery As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents bAdd As System.Windows.Forms.Button
    Friend WithEvents tSPath As System.Windows.Forms.TextBox
    Friend WithEvents cmbSound As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents bSave As System.Windows.Forms.Button
    Friend WithEvents bDelete As System.Windows.Forms.Button
    Friend WithEvents bDisable As System.Windows.Forms.Button
    Friend WithEvents bSChange As System.Windows.Forms.Button
    Friend WithEvents MenuView As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuName As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuPost As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuReg As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewType As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEnable As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuDisabled As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkPre As System.Windows.Forms.CheckBox
    Friend WithEvents bAdAll As System.Windows.Forms.Button
    Friend WithEvents AddEna As System.Windows.Forms.Button
    Friend WithEvents AddDis As System.Windows.Forms.Button
    Friend WithEvents tfilename As System.Windows.Forms.TextBox
    Friend WithEvents bRefresh As System.Windows.Forms.Button
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents bCancel As System.Windows.Forms.Button
End Class
