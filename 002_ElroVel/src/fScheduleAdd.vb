' Lets the user add a new row to, or edit an existing row in, fScheduleTasks.ListB. The form is
' moved by dragging: mouse-down stores the press point in X and Y, and mouse-up shifts the form by
' the difference while sys is disabled. OK builds a row from the name, the date and the
' description. It replaces the row at index when the button reads "Save"; otherwise it inserts the
' row at the top.
Option Explicit On
Public Class fScheduleAdd
    ''' <summary>
    ''' Row position in ListB that is replaced in Save mode, so it must be set before OK is pressed
    ''' in that mode.
    ''' </summary>
    Friend index As Integer

    Private Sub fScheduleAdd_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim objicon As New System.Drawing.Icon(My.Resources.add, 3, 3)
        bOK.Image = objicon.ToBitmap

    End Sub

    Private Sub fScheduleAdd_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown

        X.Text = e.Location.X
        Y.Text = e.Location.Y

        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll

    End Sub

    Private Sub fScheduleAdd_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp

        ' A disabled sys marks a drag in progress, so a mouse-up without a matching mouse-down on
        ' this form does nothing.
        If Not sys.Enabled Then
            Me.Cursor = Cursors.Arrow

            ' The stored text is converted back to numbers here; pressing at (10,5) and releasing
            ' at (40,25) moves the form 30 right and 20 down.
            Me.Left += (e.Location.X - X.Text)
            Me.Top += (e.Location.Y - Y.Text)

            sys.Enabled = True
        End If

    End Sub

    Private Sub bClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClose.Click

        ' Every exit path, including OK and Cancel, disables DeDate on fScheduleTasks.
        fScheduleTasks.DeDate.Enabled = False
        Me.Close()

    End Sub

    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click

        bClose_Click(sender, e)

    End Sub

    Private Sub bOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOK.Click

        Dim fine As Boolean = False

        If tName.Text <> Nothing Then
            fine = True
        End If

        If fine Then

            Dim day As String
            day = DPDate.Value.Day
            ' Day 5 of month 3 becomes "05", then "05-03-" followed by the year.
            If day.Length = 1 Then
                day = "0" & day
            End If

            Dim month As String
            month = DPDate.Value.Month
            If month.Length = 1 Then
                month = "0" & month
            End If

            day += "-" & month
            day += "-" & DPDate.Value.Year

            Dim current As New ListViewItem

            current.Text = tName.Text
            current.SubItems.Add(day)
            current.SubItems.Add(tDes.Text)
            current.ImageIndex = 0

            If bOK.Text = "Save" Then
                ' Removing and then inserting at the same index keeps the edited row in its place.
                fScheduleTasks.ListB.Items.RemoveAt(index)
                fScheduleTasks.ListB.Items.Insert(index, current)
            Else
                fScheduleTasks.ListB.Items.Insert(0, current)
            End If

            bClose_Click(sender, e)
            fScheduleTasks.Show()
        Else
            MsgBox("Please enter a name for the master incharge", MsgBoxStyle.Information, "Add a master")
            tName.Focus()
        End If

    End Sub


End Class
