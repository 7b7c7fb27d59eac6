<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fScheduleTasks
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
        Me.bEdit = New System.Windows.Forms.Button
        Me.bHelp = New System.Windows.Forms.Button
        Me.bCancel = New System.Windows.Forms.Button
        Me.bRefresh = New System.Windows.Forms.Button
        Me.bOK = New System.Windows.Forms.Button
        Me.bAdd = New System.Windows.Forms.Button
        Me.bDelete = New System.Windows.Forms.Button
        Me.tmrclose = New System.Windows.Forms.Timer(Me.components)
        Me.colDate = New System.Windows.Forms.ColumnHeader
        Me.colTitle = New System.Windows.Forms.ColumnHeader
        Me.ldate = New System.Windows.Forms.Label
        Me.lTitle = New System.Windows.Forms.Label
        Me.colDes = New System.Windows.Forms.ColumnHeader
        Me.X = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstatus = New System.Windows.Forms.Label
        Me.ListB = New System.Windows.Forms.ListView
        Me.chkOldTasks = New System.Windows.Forms.CheckBox
        Me.DeDate = New System.Windows.Forms.DateTimePicker
        Me.lblLname = New System.Windows.Forms.Label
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
        Me.bClose.BackgroundImage = My.Resources.bClose
        Me.bClose.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bClose.Location = New System.Drawing.Point(478, 3)
        Me.bClose.Name = "bClose"
        Me.bClose.Size = New System.Drawing.Size(23, 23)
        Me.bClose.TabIndex = 142
        Me.ToolTip.SetToolTip(Me.bClose, "Close")
        Me.bClose.UseVisualStyleBackColor = True
        '
        'bEdit
        '
        Me.bEdit.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bEdit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bEdit.Location = New System.Drawing.Point(340, 357)
        Me.bEdit.Name = "bEdit"
        Me.bEdit.Size = New System.Drawing.Size(75, 23)
        Me.bEdit.TabIndex = 136
        Me.bEdit.Text = "Edit"
        Me.ToolTip.SetToolTip(Me.bEdit, "Edit selected task")
        Me.bEdit.UseVisualStyleBackColor = True
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(6, 395)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(75, 23)
        Me.bHelp.TabIndex = 134
        Me.bHelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bHelp, "Get the help")
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'bCancel
        '
        Me.bCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCancel.Location = New System.Drawing.Point(341, 395)
        Me.bCancel.Name = "bCancel"
        Me.bCancel.Size = New System.Drawing.Size(75, 23)
        Me.bCancel.TabIndex = 133
        Me.bCancel.Text = "Close"
        Me.ToolTip.SetToolTip(Me.bCancel, "Cancel")
        Me.bCancel.UseVisualStyleBackColor = True
        '
        'bRefresh
        '
        Me.bRefresh.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bRefresh.Location = New System.Drawing.Point(87, 395)
        Me.bRefresh.Name = "bRefresh"
        Me.bRefresh.Size = New System.Drawing.Size(75, 23)
        Me.bRefresh.TabIndex = 135
        Me.bRefresh.Text = "Refresh"
        Me.ToolTip.SetToolTip(Me.bRefresh, "Refresh the list")
        Me.bRefresh.UseVisualStyleBackColor = True
        '
        'bOK
        '
        Me.bOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOK.Enabled = False
        Me.bOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOK.Location = New System.Drawing.Point(417, 395)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(75, 23)
        Me.bOK.TabIndex = 132
        Me.bOK.Text = "Save"
        Me.ToolTip.SetToolTip(Me.bOK, "Accept and save")
        Me.bOK.UseVisualStyleBackColor = True
        '
        'bAdd
        '
        Me.bAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bAdd.Location = New System.Drawing.Point(206, 357)
        Me.bAdd.Name = "bAdd"
        Me.bAdd.Size = New System.Drawing.Size(132, 23)
        Me.bAdd.TabIndex = 145
        Me.bAdd.Text = "Add a new task"
        Me.ToolTip.SetToolTip(Me.bAdd, "Add a new task")
        Me.bAdd.UseVisualStyleBackColor = True
        '
        'bDelete
        '
        Me.bDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bDelete.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bDelete.Location = New System.Drawing.Point(417, 357)
        Me.bDelete.Name = "bDelete"
        Me.bDelete.Size = New System.Drawing.Size(75, 23)
        Me.bDelete.TabIndex = 147
        Me.bDelete.Text = "Delete"
        Me.ToolTip.SetToolTip(Me.bDelete, "Delete selected task")
        Me.bDelete.UseVisualStyleBackColor = True
        '
        'tmrclose
        '
        Me.tmrclose.Interval = 1500
        '
        'colDate
        '
        Me.colDate.Text = "Date"
        Me.colDate.Width = 98
        '
        'colTitle
        '
        Me.colTitle.Text = "Title"
        Me.colTitle.Width = 156
        '
        'ldate
        '
        Me.ldate.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ldate.BackColor = System.Drawing.Color.Transparent
        Me.ldate.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.ldate.ForeColor = System.Drawing.Color.Black
        Me.ldate.Location = New System.Drawing.Point(20, 59)
        Me.ldate.Name = "ldate"
        Me.ldate.Size = New System.Drawing.Size(463, 18)
        Me.ldate.TabIndex = 141
        Me.ldate.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lTitle
        '
        Me.lTitle.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lTitle.BackColor = System.Drawing.Color.Transparent
        Me.lTitle.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTitle.ForeColor = System.Drawing.Color.Green
        Me.lTitle.Location = New System.Drawing.Point(20, 39)
        Me.lTitle.Name = "lTitle"
        Me.lTitle.Size = New System.Drawing.Size(463, 18)
        Me.lTitle.TabIndex = 140
        Me.lTitle.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'colDes
        '
        Me.colDes.Text = "Description"
        Me.colDes.Width = 228
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(299, 4)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 130
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(358, 4)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 129
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(253, 4)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 128
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(3, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(210, 16)
        Me.Label1.TabIndex = 127
        Me.Label1.Text = "Schedule tasks : ElroVel"
        '
        'lstatus
        '
        Me.lstatus.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.lstatus.BackColor = System.Drawing.Color.Transparent
        Me.lstatus.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lstatus.ForeColor = System.Drawing.Color.Green
        Me.lstatus.Location = New System.Drawing.Point(72, 128)
        Me.lstatus.Name = "lstatus"
        Me.lstatus.Size = New System.Drawing.Size(360, 82)
        Me.lstatus.TabIndex = 143
        Me.lstatus.Text = "Processing..." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.lstatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lstatus.Visible = False
        '
        'ListB
        '
        Me.ListB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListB.BackColor = System.Drawing.Color.White
        Me.ListB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ListB.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.colTitle, Me.colDate, Me.colDes})
        Me.ListB.FullRowSelect = True
        Me.ListB.GridLines = True
        Me.ListB.Location = New System.Drawing.Point(6, 82)
        Me.ListB.Name = "ListB"
        Me.ListB.ShowItemToolTips = True
        Me.ListB.Size = New System.Drawing.Size(486, 258)
        Me.ListB.TabIndex = 131
        Me.ListB.UseCompatibleStateImageBehavior = False
        Me.ListB.View = System.Windows.Forms.View.Details
        '
        'chkOldTasks
        '
        Me.chkOldTasks.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkOldTasks.AutoSize = True
        Me.chkOldTasks.BackColor = System.Drawing.Color.Transparent
        Me.chkOldTasks.Checked = True
        Me.chkOldTasks.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkOldTasks.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkOldTasks.Location = New System.Drawing.Point(6, 361)
        Me.chkOldTasks.Name = "chkOldTasks"
        Me.chkOldTasks.Size = New System.Drawing.Size(125, 17)
        Me.chkOldTasks.TabIndex = 144
        Me.chkOldTasks.Text = "Auto delete old tasks"
        Me.chkOldTasks.UseVisualStyleBackColor = False
        '
        'DeDate
        '
        Me.DeDate.Checked = False
        Me.DeDate.Enabled = False
        Me.DeDate.Location = New System.Drawing.Point(138, 439)
        Me.DeDate.Name = "DeDate"
        Me.DeDate.Size = New System.Drawing.Size(200, 20)
        Me.DeDate.TabIndex = 146
        Me.DeDate.Visible = False
        '
        'lblLname
        '
        Me.lblLname.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLname.AutoSize = True
        Me.lblLname.BackColor = System.Drawing.Color.Transparent
        Me.lblLname.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLname.Location = New System.Drawing.Point(217, 23)
        Me.lblLname.Name = "lblLname"
        Me.lblLname.Size = New System.Drawing.Size(68, 13)
        Me.lblLname.TabIndex = 148
        Me.lblLname.Text = "next event"
        '
        'fScheduleTasks
        '
        Me.AcceptButton = Me.bOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.BackgroundImage = My.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bClose
        Me.ClientSize = New System.Drawing.Size(503, 424)
        Me.Controls.Add(Me.lblLname)
        Me.Controls.Add(Me.bDelete)
        Me.Controls.Add(Me.DeDate)
        Me.Controls.Add(Me.bAdd)
        Me.Controls.Add(Me.chkOldTasks)
        Me.Controls.Add(Me.bClose)
        Me.Controls.Add(Me.ldate)
        Me.Controls.Add(Me.lTitle)
        Me.Controls.Add(Me.bEdit)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.bCancel)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.bRefresh)
        Me.Controls.Add(Me.bOK)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lstatus)
        Me.Controls.Add(Me.ListB)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "fScheduleTasks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Schedule Tasks : ElroVel"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents tmrclose As System.Windows.Forms.Timer
    Friend WithEvents colDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents bClose As System.Windows.Forms.Button
    Friend WithEvents colTitle As System.Windows.Forms.ColumnHeader
    Friend WithEvents ldate As System.Windows.Forms.Label
    Friend WithEvents lTitle As System.Windows.Forms.Label
    Friend WithEvents bEdit As System.Windows.Forms.Button
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents colDes As System.Windows.Forms.ColumnHeader
    Friend WithEvents bCancel As System.Windows.Forms.Button
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents bRefresh As System.Windows.Forms.Button
    Friend WithEvents bOK As System.Windows.Forms.Button
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lstatus As System.Windows.Forms.Label
    Friend WithEvents ListB As System.Windows.Forms.ListView
    Friend WithEvents chkOldTasks As System.Windows.Forms.CheckBox
    Friend WithEvents bAdd As System.Windows.Forms.Button
    Friend WithEvents DeDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents bDelete As System.Windows.Forms.Button
    Friend WithEvents lblLname As System.Windows.Forms.Label
End Class
