<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fScheduleAdd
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
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bClose = New System.Windows.Forms.Button
        Me.bCancel = New System.Windows.Forms.Button
        Me.bOK = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.tDes = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.X = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.DPDate = New System.Windows.Forms.DateTimePicker
        Me.lblLname = New System.Windows.Forms.Label
        Me.tName = New System.Windows.Forms.TextBox
        Me.lTitle = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'ToolTip
        '
        Me.ToolTip.AutomaticDelay = 1000
        Me.ToolTip.BackColor = System.Drawing.Color.Ivory
        Me.ToolTip.ShowAlways = True
        '
        'bClose
        '
        Me.bClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bClose.BackgroundImage = My.Resources.Resources.bClose
        Me.bClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bClose.Location = New System.Drawing.Point(463, 5)
        Me.bClose.Name = "bClose"
        Me.bClose.Size = New System.Drawing.Size(23, 23)
        Me.bClose.TabIndex = 130
        Me.ToolTip.SetToolTip(Me.bClose, "Close")
        Me.bClose.UseVisualStyleBackColor = True
        '
        'bCancel
        '
        Me.bCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bCancel.Location = New System.Drawing.Point(335, 163)
        Me.bCancel.Name = "bCancel"
        Me.bCancel.Size = New System.Drawing.Size(75, 23)
        Me.bCancel.TabIndex = 129
        Me.bCancel.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.bCancel, "Cancel")
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'bOK
        '
        Me.bOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOK.Location = New System.Drawing.Point(411, 163)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(75, 23)
        Me.bOK.TabIndex = 128
        Me.bOK.Text = "Add"
        Me.ToolTip.SetToolTip(Me.bOK, "Accept and save")
        Me.bOK.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(209, 124)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 137
        Me.Label1.Text = "Description"
        '
        'tDes
        '
        Me.tDes.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tDes.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tDes.Location = New System.Drawing.Point(15, 101)
        Me.tDes.Name = "tDes"
        Me.tDes.Size = New System.Drawing.Size(463, 20)
        Me.tDes.TabIndex = 127
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(383, 5)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 135
        Me.Y.Visible = False
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(324, 5)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 136
        Me.X.Visible = False
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(278, 5)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 134
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'Label2
        '
        Me.Label2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(275, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 13)
        Me.Label2.TabIndex = 133
        Me.Label2.Text = "*Date"
        '
        'DPDate
        '
        Me.DPDate.Location = New System.Drawing.Point(278, 51)
        Me.DPDate.Name = "DPDate"
        Me.DPDate.Size = New System.Drawing.Size(200, 20)
        Me.DPDate.TabIndex = 126
        Me.DPDate.Value = New Date(2009, 12, 21, 0, 0, 0, 0)
        '
        'lblLname
        '
        Me.lblLname.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLname.AutoSize = True
        Me.lblLname.BackColor = System.Drawing.Color.Transparent
        Me.lblLname.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLname.Location = New System.Drawing.Point(12, 75)
        Me.lblLname.Name = "lblLname"
        Me.lblLname.Size = New System.Drawing.Size(82, 13)
        Me.lblLname.TabIndex = 132
        Me.lblLname.Text = "*Event name"
        '
        'tName
        '
        Me.tName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tName.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tName.Location = New System.Drawing.Point(13, 52)
        Me.tName.Name = "tName"
        Me.tName.Size = New System.Drawing.Size(259, 20)
        Me.tName.TabIndex = 125
        '
        'lTitle
        '
        Me.lTitle.AutoSize = True
        Me.lTitle.BackColor = System.Drawing.Color.Transparent
        Me.lTitle.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle.ForeColor = System.Drawing.Color.Black
        Me.lTitle.Location = New System.Drawing.Point(1, 5)
        Me.lTitle.Name = "lTitle"
        Me.lTitle.Size = New System.Drawing.Size(166, 16)
        Me.lTitle.TabIndex = 131
        Me.lTitle.Text = "Add a new schedule task"
        '
        'fScheduleAdd
        '
        Me.AcceptButton = Me.bOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.BackgroundImage = My.Resources.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(488, 190)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tDes)
        Me.Controls.Add(Me.bClose)
        Me.Controls.Add(Me.bCancel)
        Me.Controls.Add(Me.bOK)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DPDate)
        Me.Controls.Add(Me.lblLname)
        Me.Controls.Add(Me.tName)
        Me.Controls.Add(Me.lTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "fScheduleAdd"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tDes As System.Windows.Forms.TextBox
    Friend WithEvents bClose As System.Windows.Forms.Button
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents bOK As System.Windows.Forms.Button
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DPDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents lblLname As System.Windows.Forms.Label
    Friend WithEvents tName As System.Windows.Forms.TextBox
    Friend WithEvents lTitle As System.Windows.Forms.Label
End Class
