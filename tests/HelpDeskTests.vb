Imports HelpForm = Help_Desk.fMain

''' <summary>Help Desk's jobs, run through Help.exe's own application object and fMain.</summary>
Public Class HelpDeskTests
    ''' <summary>
    ''' Help.exe's application object starts with args as its command line, and check runs on the
    ''' My.Forms fMain once that form is visible.
    ''' </summary>
    Private Shared Sub RunHelp(args As String(), check As Action(Of HelpForm))
        RunApp(Help_Desk.My.Application, args,
               Function() Help_Desk.My.Forms.fMain.Visible,
               Sub() check(Help_Desk.My.Forms.fMain))
    End Sub

    <Fact>
    Public Sub SwitchesOpenTheirPageAndSearchSelectsTheSearchTab()
        ' Every page switch, even one no page knows, leaves the first tab selected.
        For Each switch In {"/Main", "/About", "/Alarm", "/Timer", "/ALRing", "/Calendar", "/Schedule", "/Start", "/Settings", "/WhatsNew", "/Unknown"}
            RunHelp({switch}, Sub(f) Assert.Equal(0, f.tabC.SelectedIndex))
        Next
        ' Only /Search moves to tab 1, and no switch at all opens on tabTopics.
        RunHelp({"/Search"}, Sub(f) Assert.Equal(1, f.tabC.SelectedIndex))
        RunHelp({}, Sub(f) Assert.Same(f.tabTopics, f.tabC.SelectedTab))
    End Sub

    <Fact>
    Public Sub TopicsTreeOpensTaggedPagesAndSkipsTheRest()
        ' Only the top-level nodes and their direct children are collected; deeper levels are not
        ' walked.
        RunHelp({}, Sub(f)
                        Dim dir = Path.GetDirectoryName(Application.ExecutablePath)
                        Dim nodes As New List(Of TreeNode)
                        For Each n As TreeNode In f.TreeV.Nodes
                            nodes.Add(n)
                            nodes.AddRange(n.Nodes.Cast(Of TreeNode))
                        Next
                        For Each n In nodes
                            ' Selecting each node runs the tree's selection handling, and a tagged
                            ' node must name a file that exists beside the executable.
                            f.TreeV.SelectedNode = n
                            If n.Tag IsNot Nothing Then Assert.True(File.Exists(Path.Combine(dir, n.Tag.ToString())), n.Text)
                        Next
                        ' Exactly these three nodes, in tree order, have no Tag, so they open no
                        ' page.
                        Assert.Equal({"Information", "Updates", "Online"}, nodes.Where(Function(n) n.Tag Is Nothing).Select(Function(n) n.Text))
                    End Sub)
    End Sub

    <Fact>
    Public Sub SearchListsMatchingPagesOrSaysNoResults()
        RunHelp({"/Search"}, Sub(f)
                                 f.tFind.Text = "Timer"
                                 ' bSearch is the AcceptButton only while tFind holds text;
                                 ' clearing the text disables it and leaves AcceptButton empty.
                                 Assert.Same(f.bSearch, f.AcceptButton)
                                 f.bSearch.PerformClick()
                                 Dim found = f.ListB.Items.Cast(Of String).ToList()
                                 Assert.True(f.ListB.Enabled)
                                 ' "Timer" must find the Timer and How pages but not FAQ.
                                 Assert.Contains("Timer", found)
                                 Assert.Contains("How", found)
                                 Assert.DoesNotContain("FAQ", found)
                                 f.ListB.SelectedItem = "Timer"

                                 f.tFind.Text = "no page has this word"
                                 f.bSearch.PerformClick()
                                 ' With no match the list holds one placeholder line and is
                                 ' disabled, so the placeholder cannot be picked as a page.
                                 Assert.Equal({"No results found"}, f.ListB.Items.Cast(Of String))
                                 Assert.False(f.ListB.Enabled)

                                 f.tFind.Text = ""
                                 Assert.False(f.bSearch.Enabled)
                                 Assert.Null(f.AcceptButton)
                             End Sub)
    End Sub

    <Fact>
    Public Sub WindowButtonsAndDragMoveTheWindow()
        RunHelp({}, Sub(f)
                        f.BBack.PerformClick()
                        f.BForward.PerformClick()
                        f.BRefresh.PerformClick()
                        Dim start = f.Location
                        ' Pressing at (100, 20) and releasing at (160, 50) moves the form by the
                        ' difference, 60 right and 30 down.
                        Mouse(f, "MouseDown", 100, 20)
                        Mouse(f, "MouseUp", 160, 50)
                        Assert.Equal(New Drawing.Point(start.X + 60, start.Y + 30), f.Location)
                        ' Mono reads back only the first _NET_WM_STATE atom on 64-bit, so the window
                        ' manager's answer is seen in Bounds, not in WindowState.
                        Settle()
                        f.bMax.PerformClick()
                        Settle()
                        ' Maximize must fill the primary screen's bounds once the window manager
                        ' has answered.
                        Assert.Equal(Screen.PrimaryScreen.Bounds, f.Bounds)
                        f.bMin.PerformClick()
                        Settle()
                        Assert.Equal(FormWindowState.Minimized, f.WindowState)
                    End Sub)
    End Sub
End Class
