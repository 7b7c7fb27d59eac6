<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fScheduleShow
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fScheduleShow))
        Me.lMessage = New System.Windows.Forms.Label()
        Me.tFileName = New System.Windows.Forms.TextBox()
        Me.X = New System.Windows.Forms.TextBox()
        Me.Y = New System.Windows.Forms.TextBox()
        Me.sys = New System.Windows.Forms.Button()
        Me.tmrPos = New System.Windows.Forms.Timer(Me.components)
        Me.tMove = New System.Windows.Forms.Timer(Me.components)
        Me.TP = New System.Windows.Forms.DateTimePicker()
        Me.SuspendLayout()
        '
        'lMessage
        '
        Me.lMessage.AutoSize = True
        Me.lMessage.BackColor = System.Drawing.Color.Transparent
        Me.lMessage.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lMessage.ForeColor = System.Drawing.Color.Black
        Me.lMessage.Location = New System.Drawing.Point(3, 3)
        Me.lMessage.Name = "lMessage"
        Me.lMessage.Size = New System.Drawing.Size(196, 15)
        Me.lMessage.TabIndex = 14
        Me.lMessage.Text = "Today : Schedule task (Description)"
        '
        'tFileName
        '
        Me.tFileName.Location = New System.Drawing.Point(89, -1)
        Me.tFileName.Name = "tFileName"
        Me.tFileName.Size = New System.Drawing.Size(41, 20)
        Me.tFileName.TabIndex = 15
        Me.tFileName.Visible = False
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(83, -1)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 32
        Me.X.Text = "0"
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(89, -1)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 31
        Me.Y.Text = "0"
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Enabled = False
        Me.sys.Location = New System.Drawing.Point(32, -1)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 30
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'tmrPos
        '
        Me.tmrPos.Interval = 1000
        '
        'tMove
        '
        Me.tMove.Interval = 30
        '
        'TP
        '
        Me.TP.Location = New System.Drawing.Point(32, 0)
        Me.TP.Name = "TP"
        Me.TP.Size = New System.Drawing.Size(112, 20)
        Me.TP.TabIndex = 33
        Me.TP.Visible = False
        '
        'fScheduleShow
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.Ivory
        Me.BackgroundImage = My.Resources.BackAll
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(148, 23)
        Me.ControlBox = False
        Me.Controls.Add(Me.TP)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.tFileName)
        Me.Controls.Add(Me.lMessage)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(1050, 0)
        Me.Name = "fScheduleShow"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lMessage As System.Windows.Forms.Label
    Friend WithEvents tFileName As System.Windows.Forms.TextBox
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents tmrPos As System.Windows.Forms.Timer
    Friend WithEvents tMove As System.Windows.Forms.Timer
    Friend WithEvents TP As System.Windows.Forms.DateTimePicker
End Class
