<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fAlarmRing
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fAlarmRing))
        Me.bOK = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bSilent = New System.Windows.Forms.Button()
        Me.bRing = New System.Windows.Forms.Button()
        Me.bclose = New System.Windows.Forms.Button()
        Me.Y = New System.Windows.Forms.TextBox()
        Me.bNewAlarm = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tfilename = New System.Windows.Forms.TextBox()
        Me.picAlarm = New System.Windows.Forms.PictureBox()
        Me.lAlarmDes = New System.Windows.Forms.Label()
        Me.lAlarmName = New System.Windows.Forms.Label()
        Me.lTime = New System.Windows.Forms.Label()
        Me.sys = New System.Windows.Forms.Button()
        Me.X = New System.Windows.Forms.TextBox()
        CType(Me.picAlarm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bOK
        '
        Me.bOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOK.Location = New System.Drawing.Point(288, 152)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(75, 23)
        Me.bOK.TabIndex = 58
        Me.bOK.Text = "OK"
        Me.ToolTip.SetToolTip(Me.bOK, "Accept")
        Me.bOK.UseVisualStyleBackColor = True
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Ivory
        Me.ToolTip.ShowAlways = True
        '
        'bSilent
        '
        Me.bSilent.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bSilent.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSilent.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bSilent.Location = New System.Drawing.Point(210, 152)
        Me.bSilent.Name = "bSilent"
        Me.bSilent.Size = New System.Drawing.Size(75, 23)
        Me.bSilent.TabIndex = 69
        Me.bSilent.Text = "Silent"
        Me.ToolTip.SetToolTip(Me.bSilent, "Put the sound off")
        Me.bSilent.UseVisualStyleBackColor = True
        '
        'bRing
        '
        Me.bRing.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bRing.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bRing.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bRing.Location = New System.Drawing.Point(129, 152)
        Me.bRing.Name = "bRing"
        Me.bRing.Size = New System.Drawing.Size(75, 23)
        Me.bRing.TabIndex = 70
        Me.bRing.Text = "Ring"
        Me.ToolTip.SetToolTip(Me.bRing, "Save changes")
        Me.bRing.UseVisualStyleBackColor = True
        Me.bRing.Visible = False
        '
        'bclose
        '
        Me.bclose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bclose.BackgroundImage = My.Resources.Resources.bClose
        Me.bclose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bclose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bclose.Location = New System.Drawing.Point(339, 3)
        Me.bclose.Name = "bclose"
        Me.bclose.Size = New System.Drawing.Size(23, 23)
        Me.bclose.TabIndex = 59
        Me.bclose.TabStop = False
        Me.ToolTip.SetToolTip(Me.bclose, "Close")
        Me.bclose.UseVisualStyleBackColor = True
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(273, 1)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 56
        Me.Y.Text = "0"
        Me.ToolTip.SetToolTip(Me.Y, "0")
        Me.Y.Visible = False
        '
        'bNewAlarm
        '
        Me.bNewAlarm.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bNewAlarm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bNewAlarm.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bNewAlarm.Location = New System.Drawing.Point(4, 152)
        Me.bNewAlarm.Name = "bNewAlarm"
        Me.bNewAlarm.Size = New System.Drawing.Size(92, 23)
        Me.bNewAlarm.TabIndex = 72
        Me.bNewAlarm.Text = "New alarm..."
        Me.ToolTip.SetToolTip(Me.bNewAlarm, "Start a new alarm")
        Me.bNewAlarm.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(153, 16)
        Me.Label1.TabIndex = 54
        Me.Label1.Text = "Alarm : ElroVel"
        '
        'tfilename
        '
        Me.tfilename.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tfilename.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tfilename.Location = New System.Drawing.Point(12, 27)
        Me.tfilename.Name = "tfilename"
        Me.tfilename.Size = New System.Drawing.Size(340, 20)
        Me.tfilename.TabIndex = 65
        Me.tfilename.Visible = False
        '
        'picAlarm
        '
        Me.picAlarm.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.picAlarm.BackColor = System.Drawing.Color.Transparent
        Me.picAlarm.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picAlarm.Location = New System.Drawing.Point(12, 56)
        Me.picAlarm.Name = "picAlarm"
        Me.picAlarm.Size = New System.Drawing.Size(60, 58)
        Me.picAlarm.TabIndex = 66
        Me.picAlarm.TabStop = False
        '
        'lAlarmDes
        '
        Me.lAlarmDes.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lAlarmDes.BackColor = System.Drawing.Color.Transparent
        Me.lAlarmDes.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAlarmDes.ForeColor = System.Drawing.Color.Black
        Me.lAlarmDes.Location = New System.Drawing.Point(78, 78)
        Me.lAlarmDes.Name = "lAlarmDes"
        Me.lAlarmDes.Size = New System.Drawing.Size(262, 36)
        Me.lAlarmDes.TabIndex = 68
        Me.lAlarmDes.Text = "Untitled"
        '
        'lAlarmName
        '
        Me.lAlarmName.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lAlarmName.BackColor = System.Drawing.Color.Transparent
        Me.lAlarmName.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAlarmName.Location = New System.Drawing.Point(78, 59)
        Me.lAlarmName.Name = "lAlarmName"
        Me.lAlarmName.Size = New System.Drawing.Size(264, 18)
        Me.lAlarmName.TabIndex = 67
        Me.lAlarmName.Text = "Alarm1"
        '
        'lTime
        '
        Me.lTime.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lTime.BackColor = System.Drawing.Color.Transparent
        Me.lTime.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTime.Location = New System.Drawing.Point(78, 131)
        Me.lTime.Name = "lTime"
        Me.lTime.Size = New System.Drawing.Size(271, 18)
        Me.lTime.TabIndex = 71
        Me.lTime.Text = "Time"
        Me.lTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'sys
        '
        Me.sys.Enabled = False
        Me.sys.Location = New System.Drawing.Point(168, 1)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 55
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(214, 1)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 57
        Me.X.Text = "0"
        Me.X.Visible = False
        '
        'fAlarmRing
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.BackgroundImage = My.Resources.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(364, 178)
        Me.ControlBox = False
        Me.Controls.Add(Me.bNewAlarm)
        Me.Controls.Add(Me.lTime)
        Me.Controls.Add(Me.bRing)
        Me.Controls.Add(Me.bSilent)
        Me.Controls.Add(Me.lAlarmDes)
        Me.Controls.Add(Me.lAlarmName)
        Me.Controls.Add(Me.picAlarm)
        Me.Controls.Add(Me.tfilename)
        Me.Controls.Add(Me.bOK)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.bclose)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fAlarmRing"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.picAlarm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bOK As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tfilename As System.Windows.Forms.TextBox
    Friend WithEvents picAlarm As System.Windows.Forms.PictureBox
    Friend WithEvents lAlarmDes As System.Windows.Forms.Label
    Friend WithEvents lAlarmName As System.Windows.Forms.Label
    Friend WithEvents bSilent As System.Windows.Forms.Button
    Friend WithEvents bRing As System.Windows.Forms.Button
    Friend WithEvents lTime As System.Windows.Forms.Label
    Friend WithEvents bclose As System.Windows.Forms.Button
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents bNewAlarm As System.Windows.Forms.Button
End Class
