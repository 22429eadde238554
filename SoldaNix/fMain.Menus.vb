' Routes the main window's menu items and buttons to shared handlers, runs the contact search, and
' handles closing, startup and help. Most menu items call an existing button handler so that both
' paths behave the same. The search fills ListB with contact folder names under
' My.Settings.Path\Contacts that match tFind, and keeps a running count in lStatus. Closing checks
' the saved flag and the tname field before the process ends.
Imports System.IO

Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    Private Sub ToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem7.Click
        ' The contact list is shown first, then the search box is focused and brought above any
        ' control covering it.
        bCList_Click(sender, e)
        tFind.Focus()
        tFind.BringToFront()
    End Sub

    Private Sub MenuSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSearch.Click
        ToolStripMenuItem7_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        bFolder_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        bVAll_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        bCList_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click
        bSettings_Click(sender, e)
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        bClose_Click(sender, e)
    End Sub

    Private Sub MenuProp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuProp.Click
        ' Disposing the default instance first makes the next reference create a new form, so each
        ' dialog opens in its initial state.
        fProp.Dispose()
        fProp.ShowDialog()
    End Sub

    Private Sub sys_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sys.Click
        fConvert.Dispose()
        fConvert.ShowDialog()
    End Sub

    Private Sub Bgo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bGO.Click
        ' Counts distinct folder names added to ListB across both search stages.
        Dim i As Integer = 0
        Cursor = Cursors.WaitCursor
        Me.Refresh()
        ListB.Items.Clear()
        ' An empty search lists every contact instead. The file-content search below still runs
        ' afterwards.
        If tFind.Text = Nothing Then
            bVAll_Click(sender, e)
        Else
            ' An exact folder name gives a single result. Otherwise folders are matched with a
            ' "*text*" wildcard, so "an" finds "Anna" and "Dan".
            If My.Computer.FileSystem.DirectoryExists(My.Settings.Path + "\Contacts\" + tFind.Text) Then
                i = 1
                ListB.Items.Add(My.Computer.FileSystem.GetFileInfo(tFind.Text).Name)
                ListB.SelectedItem = tFind.Text
                lStatus.Text = i.ToString + " contact(s) found"
            Else
                For Each d As String In My.Computer.FileSystem.GetDirectories(My.Settings.Path + "\Contacts", FileIO.SearchOption.SearchTopLevelOnly, "*" + tFind.Text + "*")
                    ' Checking Contains keeps each name once, so i counts unique contacts.
                    If Not ListB.Items.Contains(My.Computer.FileSystem.GetFileInfo(d).Name) Then
                        ListB.Items.Add(My.Computer.FileSystem.GetFileInfo(d).Name)
                        i = i + 1
                    End If

                Next
                lStatus.Text = i.ToString + " contact(s) found"
            End If
        End If

        ' This stage runs for every search and adds any contact whose files contain the text,
        ' ignoring case, in any subfolder. The name added is the file's parent folder, and the
        ' status line is then rewritten with the combined total.
        For Each st As String In My.Computer.FileSystem.FindInFiles(My.Settings.Path + "\Contacts", tFind.Text, True, FileIO.SearchOption.SearchAllSubDirectories)
            Dim folder As String
            folder = My.Computer.FileSystem.GetParentPath(st)
            If Not ListB.Items.Contains(My.Computer.FileSystem.GetFileInfo(folder).Name) Then
                ListB.Items.Add(My.Computer.FileSystem.GetFileInfo(folder).Name)
                i = i + 1
            End If
        Next
        lStatus.Text = i.ToString + " contact(s) found"
        Cursor = Cursors.Default
    End Sub

    Private Sub bFolder_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles bFolder.MouseHover
        ToolTip.SetToolTip(bFolder, "Browse the contact folder" + ControlChars.NewLine + My.Settings.Path + "\Contacts")

    End Sub


    Private Sub Tup_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tup.GotFocus
        ' Focus is passed to tFind and Tup is moved behind it, so Tup never stays in front.
        tFind.Focus()
        Tup.SendToBack()
    End Sub

    Private Sub Tup_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tup.TextChanged

    End Sub

    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        fAbout.ShowDialog()
    End Sub

    Private Sub bClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClose.Click
        ' A contact with no name is treated as saved, so the user is not prompted.
        If tname.Text = Nothing Then
            saved = True
        End If
        If Not saved Then
            ' Yes returns to the edit panel and does not exit. No, or an already saved contact,
            ' ends the process at once with End.
            If MsgBox("The contact " + tname.Text + " is not saved. Do you want to continue editing save?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Contact not saved") = MsgBoxResult.Yes Then

                padd.BringToFront()

            Else

                End
            End If
        Else
            End
        End If

    End Sub

    Private Sub tmrStartup_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrStartup.Tick
        ' The timer disables itself first, so the startup note appears only once per run.
        tmrStartup.Enabled = False
        If My.Settings.StartupNote = True Then fWhatsNew.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem8.Click
        fWhatsNew.Dispose()
        fWhatsNew.ShowDialog()
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        Process.Start("http://author-site.example/")
    End Sub

    Private Sub HelpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem.Click
        ' Help.exe is launched with /Main only if it exists under currpath. Otherwise nothing
        ' happens.
        If My.Computer.FileSystem.FileExists(currpath + "\Help Desk\Help.exe") Then
            Shell(currpath + "\Help Desk\Help.exe /Main", AppWinStyle.NormalFocus)
        End If
    End Sub

    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        If My.Computer.FileSystem.FileExists(currpath + "\Help Desk\Help.exe") Then
            Shell(currpath + "\Help Desk\Help.exe /Main", AppWinStyle.NormalFocus)
        End If
    End Sub
End Class
