''' <summary>
''' Shows local help pages from the executable's folder in the web browser control. A page is chosen
''' by a startup switch, by a node in the topic tree, or from a full-text search whose hits fill
''' ListB. Dragging the form moves it and dragging bResize resizes it. The press handlers store the
''' press position in the Text of X and Y and set sys.Enabled to False. The release handlers read
''' that position, apply the offset and set sys.Enabled back to True. The back, forward and refresh
''' buttons act on the browser's own history.
''' </summary>
Public Class fMain
    ''' <summary>
    ''' Folder of the running executable with no trailing separator; every local page path is built
    ''' by appending a separator and a file name to it.
    ''' </summary>
    Dim currPath As String = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)
    Private Sub bMax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bMax.Click
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        End
    End Sub

    Private Sub bMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub fMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BBack.BackgroundImage = My.Resources.back.ToBitmap
        BForward.BackgroundImage = My.Resources.forward.ToBitmap
        BRefresh.BackgroundImage = My.Resources.brefresh.ToBitmap

        ' index.htm loads first, so a page shows even with no switches. Each recognised switch
        ' navigates again, so the last one wins. Matching is exact and case-sensitive, so "/main"
        ' is ignored, and /Search only selects the second tab.
        web.Navigate(currPath + "\index.htm")

        Dim arg As String
        For Each arg In My.Application.CommandLineArgs
            If arg = "/Main" Then
                web.Navigate(currPath & "\MainWindow.htm")
            ElseIf arg = "/Search" Then
                tabC.SelectedIndex = 1
            ElseIf arg = "/About" Then
                web.Navigate(currPath & "\About.htm")
            ElseIf arg = "/Start" Then
                web.Navigate(currPath & "\Start.htm")
            ElseIf arg = "/Convert" Then
                web.Navigate(currPath & "\FAQ.htm")
            ElseIf arg = "/Print" Then
                web.Navigate(currPath & "\HowTo.htm")
            ElseIf arg = "/Prop" Then
                web.Navigate(currPath & "\Properties.htm")
            ElseIf arg = "/Settings" Then
                web.Navigate(currPath & "\Settings.htm")
            ElseIf arg = "/Viewer" Then
                web.Navigate(currPath & "\ImageViewer.htm")
            ElseIf arg = "/WhatsNew" Then
                web.Navigate(currPath & "\WhatsNew.htm")
            End If
        Next
    End Sub

    ''' <summary>
    ''' Disabling sys marks a move as pending for MouseUp; the press point is in form coordinates.
    ''' </summary>
    Private Sub fMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    ''' <summary>
    ''' The form moves only on release, by the offset between press and release. For example,
    ''' pressing at (100, 20) and releasing at (160, 50) moves it 60 right and 30 down.
    ''' </summary>
    Private Sub fMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' A node's Tag holds a file name relative to currPath. A node without a Tag throws on
    ''' ToString, which is swallowed so the text checks below still run.
    ''' </summary>
    Private Sub TreeV_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeV.AfterSelect
        Try
            web.Navigate(currPath & "\" & TreeV.SelectedNode.Tag.ToString)
        Catch ex As Exception
            'nothing
        End Try

        ' These two node texts go to remote pages, replacing any local navigation just started.
        If TreeV.SelectedNode.Text = "Updates" Then
            web.Navigate("http://updates.example/phonebook.php")
        ElseIf TreeV.SelectedNode.Text = "Online" Then
            web.Navigate("http://updates.example/")
        End If
    End Sub

    Private Sub bResize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bResize.Click
    End Sub

    ''' <summary>
    ''' This is the same press bookkeeping as on the form, but the coordinates are relative to
    ''' bResize and the cursor is left unchanged.
    ''' </summary>
    Private Sub bResize_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bResize.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
    End Sub

    ''' <summary>
    ''' The size changes by the release offset. For example, pressing at (5, 5) and releasing at
    ''' (45, -15) adds 40 to the width and removes 20 from the height.
    ''' </summary>
    Private Sub bResize_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bResize.MouseUp
        If sys.Enabled = False Then
            Me.Width = Me.Width + ((e.Location.X - X.Text))
            Me.Height = Me.Height + ((e.Location.Y - Y.Text))
            sys.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' A string compared with Nothing is compared with empty, so both "" and Nothing disable
    ''' search. Making bSearch the AcceptButton lets Enter start a search.
    ''' </summary>
    Private Sub tFind_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tFind.TextChanged
        If tFind.Text <> Nothing Then
            bSearch.Enabled = True
            Me.AcceptButton = bSearch
        Else
            bSearch.Enabled = False
            Me.AcceptButton = Nothing
        End If
    End Sub

    Private Sub bSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSearch.Click
        ListB.Items.Clear()
        ListB.Enabled = True
        Dim file As String
        ' Only top-level .htm files are read, each one whole. Lowercasing both sides makes the
        ' match case-insensitive.
        For Each file In My.Computer.FileSystem.GetFiles(currPath, FileIO.SearchOption.SearchTopLevelOnly, "*.htm")
            If My.Computer.FileSystem.ReadAllText(file).ToLower.Contains(tFind.Text.ToLower) Then
                Dim page As String = My.Computer.FileSystem.GetFileInfo(file).Name
                ' This strips the four-character ".htm", so "FAQ.htm" becomes "FAQ";
                ' ListB_SelectedIndexChanged appends it again.
                page = page.Remove(page.Length - 4, 4)
                ListB.Items.Add(page)
            End If
        Next
        ' The list is disabled before the placeholder is added, so it can't be selected and opened
        ' as a page.
        If ListB.Items.Count = 0 Then
            ListB.Enabled = False
            ListB.Items.Add("No results found")
        End If
    End Sub

    Private Sub ListB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListB.SelectedIndexChanged
        ' Clearing the list for a new search also lands here, with nothing selected.
        If ListB.SelectedItem IsNot Nothing Then web.Navigate(currPath + "/" + ListB.SelectedItem + ".htm")
    End Sub

    Private Sub BBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBack.Click
        ' Focus goes back to the browser so that keyboard input reaches the page.
        web.GoBack()
        web.Focus()
    End Sub

    Private Sub BForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BForward.Click
        web.GoForward()
        web.Focus()
    End Sub

    Private Sub BRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BRefresh.Click
        web.Refresh()
        web.Focus()
    End Sub
End Class
