<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fScheduleAsk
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fScheduleAsk))
        Me.bDelete = New System.Windows.Forms.Button()
        Me.bHelp = New System.Windows.Forms.Button()
        Me.BLeaveT = New System.Windows.Forms.Button()
        Me.bRemLater = New System.Windows.Forms.Button()
        Me.lMessage = New System.Windows.Forms.Label()
        Me.X = New System.Windows.Forms.TextBox()
        Me.Y = New System.Windows.Forms.TextBox()
        Me.sys = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'bDelete
        '
        Me.bDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bDelete.Location = New System.Drawing.Point(132, 110)
        Me.bDelete.Name = "bDelete"
        Me.bDelete.Size = New System.Drawing.Size(75, 23)
        Me.bDelete.TabIndex = 3
        Me.bDelete.Text = "Delete"
        Me.ToolTip.SetToolTip(Me.bDelete, "Delete this task")
        Me.bDelete.UseVisualStyleBackColor = True
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(3, 110)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(75, 23)
        Me.bHelp.TabIndex = 4
        Me.bHelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bHelp, "Get the help")
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'BLeaveT
        '
        Me.BLeaveT.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BLeaveT.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BLeaveT.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BLeaveT.Location = New System.Drawing.Point(330, 110)
        Me.BLeaveT.Name = "BLeaveT"
        Me.BLeaveT.Size = New System.Drawing.Size(75, 23)
        Me.BLeaveT.TabIndex = 2
        Me.BLeaveT.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.BLeaveT, "Leave this message")
        Me.BLeaveT.UseVisualStyleBackColor = True
        '
        'bRemLater
        '
        Me.bRemLater.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bRemLater.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bRemLater.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bRemLater.Location = New System.Drawing.Point(213, 110)
        Me.bRemLater.Name = "bRemLater"
        Me.bRemLater.Size = New System.Drawing.Size(111, 23)
        Me.bRemLater.TabIndex = 1
        Me.bRemLater.Text = "Remind me later"
        Me.ToolTip.SetToolTip(Me.bRemLater, "Remind me later and hide this alert now")
        Me.bRemLater.UseVisualStyleBackColor = True
        '
        'lMessage
        '
        Me.lMessage.BackColor = System.Drawing.Color.Transparent
        Me.lMessage.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lMessage.ForeColor = System.Drawing.Color.Black
        Me.lMessage.Location = New System.Drawing.Point(6, 29)
        Me.lMessage.Name = "lMessage"
        Me.lMessage.Size = New System.Drawing.Size(394, 72)
        Me.lMessage.TabIndex = 108
        Me.lMessage.Text = "Today : Schedule task (Description)"
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(279, -3)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 111
        Me.X.Text = "0"
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(338, -3)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 110
        Me.Y.Text = "0"
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Enabled = False
        Me.sys.Location = New System.Drawing.Point(233, -6)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 109
        Me.sys.TabStop = False
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.Ivory
        Me.ToolTip.ShowAlways = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(204, 16)
        Me.Label2.TabIndex = 140
        Me.Label2.Text = "Schedule task : ElroVel"
        '
        'fScheduleAsk
        '
        Me.AcceptButton = Me.bRemLater
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.BackgroundImage = My.Resources.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(407, 139)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.lMessage)
        Me.Controls.Add(Me.bRemLater)
        Me.Controls.Add(Me.bDelete)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.BLeaveT)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fScheduleAsk"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bDelete As System.Windows.Forms.Button
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents BLeaveT As System.Windows.Forms.Button
    Friend WithEvents bRemLater As System.Windows.Forms.Button
    Friend WithEvents lMessage As System.Windows.Forms.Label
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
