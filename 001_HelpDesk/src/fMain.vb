''' <summary>
''' A help viewer form that shows .htm pages from the executable's folder in a browser control named
''' web. On load it opens the index page, and command-line switches can then open another page or
''' the search tab. The tree, the search results list and the back, forward and refresh buttons all
''' drive that same browser. Custom buttons close, maximize and minimize the form, and dragging with
''' the mouse moves it.
''' </summary>
Public Class fMain

    ''' <summary>
    ''' Every local page path is built from this folder, so the pages must sit next to the
    ''' executable.
    ''' </summary>
    Dim currPath As String = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        End
    End Sub

    Private Sub bMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bMax.Click
        If WindowState = FormWindowState.Maximized Then
            WindowState = FormWindowState.Normal
        Else
            WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub bMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bMin.Click
        WindowState = FormWindowState.Minimized
    End Sub

    Private Sub fMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        BBack.BackgroundImage = My.Resources.back.ToBitmap
        BForward.BackgroundImage = My.Resources.forward.ToBitmap
        BRefresh.BackgroundImage = My.Resources.brefresh.ToBitmap
        ' The index page opens first, and each matching switch navigates again, so with several
        ' switches the last one wins; "/Search" only changes the tab.
        web.Navigate(currPath & "\index.htm")
        For Each hPg As String In My.Application.CommandLineArgs
            If hPg = "/Main" Then
                web.Navigate(currPath & "\Main.htm")
            ElseIf hPg = "/Search" Then
                tabC.SelectedIndex = 1
            ElseIf hPg = "/About" Then
                web.Navigate(currPath & "\About.htm")
            ElseIf hPg = "/Alarm" Then
                web.Navigate(currPath & "\Alarm.htm")
            ElseIf hPg = "/Timer" Then
                web.Navigate(currPath & "\Timer.htm")
            ElseIf hPg = "/ALRing" Then
                web.Navigate(currPath & "\FAQ.htm")
            ElseIf hPg = "/Calendar" Then
                web.Navigate(currPath & "\Calendar.htm")
            ElseIf hPg = "/Schedule" Then
                web.Navigate(currPath & "\Schedule.htm")
            ElseIf hPg = "/Start" Then
                web.Navigate(currPath & "\Start.htm")
            ElseIf hPg = "/Settings" Then
                web.Navigate(currPath & "\Settings.htm")
            ElseIf hPg = "/WhatsNew" Then
                web.Navigate(currPath & "\WhatsNew.htm")
            End If
        Next
    End Sub

    ''' <summary>
    ''' The press point is kept in the X and Y text and SYS is disabled as the sign that a drag is
    ''' under way, which MouseUp checks and resets.
    ''' </summary>
    Private Sub fMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        SYS.Enabled = False
        Cursor = Cursors.SizeAll
    End Sub

    Private Sub fMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If SYS.Enabled = False Then
            Cursor = Cursors.Arrow
            ' The text converts back to a number, so pressing at 10,5 and releasing at 60,25 moves
            ' the form 50 right and 20 down.
            Left += e.Location.X - X.Text
            Top += e.Location.Y - Y.Text
            SYS.Enabled = True
        End If
    End Sub

    Private Sub TreeV_AfterSelect(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeV.AfterSelect
        Try
            ' Tag holds a file name relative to the folder, and a node without a Tag throws here;
            ' the empty handler lets the Text checks below still run.
            web.Navigate(currPath & "\" & TreeV.SelectedNode.Tag.ToString())
        Catch ex As Exception
        End Try
        If TreeV.SelectedNode.Text = "Updates" Then
            web.Navigate("http://helpsite.example/phonebook.php")
        ElseIf TreeV.SelectedNode.Text = "Online" Then
            web.Navigate("http://helpsite.example/")
        End If
    End Sub

    Private Sub bSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSearch.Click
        ListB.Items.Clear()
        ListB.Enabled = True
        ' Only top-level .htm files are read, and both the contents and the query are lower-cased,
        ' so matching ignores case.
        For Each aFile As String In My.Computer.FileSystem.GetFiles(currPath, FileIO.SearchOption.SearchTopLevelOnly, "*.htm")
            Dim fileC As String = My.Computer.FileSystem.ReadAllText(aFile).ToLower
            If fileC.Contains(tFind.Text.ToLower) Then
                Dim t As String = My.Computer.FileSystem.GetFileInfo(aFile).Name
                ' Removes the four-character extension, so "Alarm.htm" is listed as "Alarm"; the
                ' selection handler adds ".htm" back.
                t = t.Remove(t.Length - 4, 4)
                ListB.Items.Add(t)
            End If
        Next
        If ListB.Items.Count = 0 Then
            ' The list is disabled so the placeholder text can't be selected and opened as a page.
            ListB.Enabled = False
            ListB.Items.Add("No results found")
        End If
    End Sub

    Private Sub ListB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListB.SelectedIndexChanged
        ' Clearing the list for a new search leaves no selection, and so no page to open.
        If ListB.SelectedItem IsNot Nothing Then web.Navigate(currPath + "/" + ListB.SelectedItem + ".htm")
    End Sub


    Private Sub tFind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tFind.TextChanged
        ' In VB an empty string equals Nothing, so search is enabled, and Enter runs it, only
        ' while the box holds text.
        If tFind.Text <> Nothing Then
            bSearch.Enabled = True
            AcceptButton = bSearch
        Else
            bSearch.Enabled = False
            AcceptButton = Nothing
        End If
    End Sub

    Private Sub BBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBack.Click
        web.GoBack()
    End Sub

    Private Sub BForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BForward.Click
        web.GoForward()
    End Sub

    Private Sub BRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BRefresh.Click
        web.Refresh()
    End Sub
End Class
