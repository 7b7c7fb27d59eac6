''' <summary>
''' Fills an about window from the assembly's application info and shows the process working set
''' scaled to Bytes, KB, MB or GB, with the number cut to at most five characters. The size is
''' computed on load and recomputed by bSize_Click, which the tUpdate timer also calls on each tick.
''' Dragging works through a press and release pair. MouseDown stores the press point in the Text of
''' X and Y and sets sys.Enabled to False, and MouseUp moves the window only while that flag is
''' False, then resets it. F1 starts the help program with an /About switch, and bOk reuses
''' bclose_Click.
''' </summary>
Public Class fAbout


    Private Sub fAbout_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Keys.F1) Then
            ' Help starts only when the executable exists under fMain.currPath, and Shell returns
            ' without waiting for it to exit.
            If My.Computer.FileSystem.FileExists(fMain.currPath + "\Help Desk\Help.exe") Then
                Shell(fMain.currPath + "\Help Desk\Help.exe" & " /About", vbNormalFocus, False, -1)
            End If
        End If
    End Sub

    Private Sub fAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Asks the OK icon resource for the image closest to 3x3 pixels and uses it as the button
        ' picture.
        Dim temp As Icon = New Icon(My.Resources.OK, 3, 3)

        bOk.Image = temp.ToBitmap

        lDes.Text = My.Application.Info.Description
        lProduct.Text = ": " & My.Application.Info.ProductName
        lVersion.Text = ": " & My.Application.Info.Version.ToString
        lcopyright.Text = My.Application.Info.Copyright


        ' This uses the same scaling as bSize_Click, except that the ": " prefix is added inside
        ' each branch. For example, 5,000,000 bytes falls in the MB branch: 5000000 / 1048576 =
        ' 4.76837158203125, which is cut to "4.768" and shown as ": 4.768 MB".
        Dim dSize As Double = My.Application.Info.WorkingSet
        If (dSize < 1024) Then
            lSize.Text = dSize.ToString
            If (lSize.Text.Length > 5) Then lSize.Text = ": " & lSize.Text.Remove(5, lSize.Text.Length - 5) & " Bytes" Else lSize.Text = ": " & lSize.Text & " Bytes"
        ElseIf (dSize < 1048576) Then
            dSize = dSize / 1024
            lSize.Text = dSize.ToString
            If (lSize.Text.Length > 5) Then lSize.Text = ": " & lSize.Text.Remove(5, lSize.Text.Length - 5) & " KB" Else lSize.Text = ": " & lSize.Text & " KB"
        ElseIf (dSize < 1073741824) Then
            dSize = dSize / 1048576
            lSize.Text = dSize.ToString
            If (lSize.Text.Length > 5) Then lSize.Text = ": " & lSize.Text.Remove(5, lSize.Text.Length - 5) & " MB" Else lSize.Text = ": " & lSize.Text & " MB"
        Else
            dSize = dSize / 1073741824
            lSize.Text = dSize.ToString
            If (lSize.Text.Length > 5) Then
                ' A decimal point at index 5 or later means the whole-number part already has five
                ' or more digits, so the text is cut at the point instead. With no point, IndexOf
                ' gives -1 and the five-character cut applies.
                If (lSize.Text.IndexOf(".") < 5) Then
                    lSize.Text = ": " & lSize.Text.Remove(5, lSize.Text.Length - 5) & " GB"
                Else
                    lSize.Text = ": " & lSize.Text.Remove(lSize.Text.IndexOf("."), lSize.Text.Length - lSize.Text.IndexOf(".")) & " GB"
                End If
            Else
                lSize.Text = ": " & lSize.Text & " GB"
            End If
        End If

        Dim i As Icon = Icon.ExtractAssociatedIcon(Application.ExecutablePath)
        pIcon.BackgroundImage = i.ToBitmap
    End Sub

    Private Sub fAbout_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y

        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fAbout_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        ' Only a release that follows a press on the form moves it, and the flag is reset so the
        ' next release does nothing until another press.
        If (sys.Enabled = False) Then
            Me.Cursor = Cursors.Arrow
            ' Pressing at (10, 20) and releasing at (40, 25) moves the window 30 pixels right and
            ' 5 down. The stored Text is converted back to a number implicitly.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub bSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSize.Click
        Dim dSize As Double = My.Application.Info.WorkingSet
        If (dSize < 1024) Then
            lSize.Text = dSize.ToString
            If (lSize.Text.Length > 5) Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " Bytes"
            Else
                lSize.Text = lSize.Text & " Bytes"
            End If
        ElseIf (dSize < 1048576) Then
            dSize = dSize / 1024
            lSize.Text = dSize.ToString
            If (lSize.Text.Length > 5) Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " KB"
            Else
                lSize.Text = lSize.Text & " KB"
            End If
        ElseIf (dSize < 1073741824) Then
            dSize = dSize / 1048576
            lSize.Text = dSize.ToString
            If (lSize.Text.Length > 5) Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " MB"
            Else
                lSize.Text = lSize.Text & " MB"
            End If
        Else
            dSize = dSize / 1073741824
            lSize.Text = dSize.ToString
            If (lSize.Text.Length > 5) Then
                If (lSize.Text.IndexOf(".") < 5) Then
                    lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " GB"
                Else
                    lSize.Text = lSize.Text.Remove(lSize.Text.IndexOf("."), lSize.Text.Length - lSize.Text.IndexOf(".")) & " GB"
                End If
            Else
                lSize.Text = lSize.Text & " GB"
            End If
        End If
        ' The prefix is added once here, after whichever branch ran.
        lSize.Text = ": " & lSize.Text
    End Sub


    Private Sub tUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tUpdate.Tick
        ' Reusing the click handler refreshes the size shown on every tick.
        bSize_Click(sender, e)
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        Me.Close()
    End Sub
    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        ' OK closes the window through the same path as the close button.
        bclose_Click(sender, e)
    End Sub

End Class
