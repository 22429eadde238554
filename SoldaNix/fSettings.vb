Public Class fSettings

    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click

    End Sub

    Private Sub fSettings_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        If e.KeyCode = Keys.F1 Then
            ' F1 reaches the form because KeyPreview is True.
            bHelp_Click(sender, e)
        End If
    End Sub

    Private Sub fSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Load the data
        tpath.Text = My.Settings.Path
        ' For a folder of C:\Contacts this gives C:\Contacts\Default\pic.jpg, the file that OK
        ' overwrites.
        tdefault.Text = My.Settings.Path & "\Default\pic.jpg"
        pEditB.ImageLocation = tdefault.Text
        chktop.Checked = My.Settings.TopMost
        chkPicture.Checked = My.Settings.Picture
        chkWhat.Checked = My.Settings.StartupNote

        'Load images
        bOK.Image = New Icon(My.Resources.OK, 3, 3).ToBitmap
        bHelp.Image = New Icon(My.Resources.Help, 3, 3).ToBitmap
        bPChange.Image = New Icon(My.Resources.Folder, 3, 3).ToBitmap
    End Sub

    Private Sub fSettings_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        'Move the form
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        ' sys.Enabled is False while a drag is in progress. bOK_Click also reads it as the flag
        ' that the default picture was changed.
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fSettings_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' X and Y hold the press point in client coordinates, so the form moves by the drag
            ' distance. For example, a press at (40, 10) and a release at (90, 25) move it 50
            ' right and 15 down.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click
        Close()
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        'X as bCancel button
        bCancel_Click(sender, e)
    End Sub

    Private Sub pEditB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pEditB.Click

    End Sub

    ''' <summary>
    ''' This fires after the load started through ImageLocation finishes. It replaces the Loading
    ''' placeholder and puts pEditBox back on top.
    ''' </summary>
    Private Sub pEditB_LoadCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles pEditB.LoadCompleted
        'Load a background temporary
        pEditBox.BackgroundImage = pEditB.Image
        pEditBox.BringToFront()
    End Sub

    Private Sub bPChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPChange.Click
        'Change the default picture
        If OpenD.ShowDialog = DialogResult.OK Then
            'Load a background temporary
            pEditBox.BackgroundImage = My.Resources.Loading
            'Change a text in box
            tdefault.Text = OpenD.FileName
            'Load the contact picture
            pEditB.BringToFront()
            pEditB.ImageLocation = OpenD.FileName
            sys.Enabled = True
        End If
    End Sub

    Private Sub bOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOK.Click
        'Save the configuration
        ' A drag also leaves sys enabled, so the picture is copied only when it is another file.
        If sys.Enabled = True And tdefault.Text <> My.Settings.Path & "\Default\pic.jpg" Then
            'Realse the resource instance (Decrease memory usage)
            pEditB.Dispose()
            'Replace a picture
            My.Computer.FileSystem.CopyFile(tdefault.Text, My.Settings.Path & "\Default\pic.jpg", True)
        End If
        My.Settings.TopMost = chktop.Checked
        My.Settings.Picture = chkPicture.Checked
        My.Settings.StartupNote = chkWhat.Checked
        My.Settings.Save()
        'Change the form level
        fMain.TopMost = My.Settings.TopMost
        'Hide the contact picture
        fMain.picBox.Visible = My.Settings.Picture
        'Close this form
        Close()
    End Sub

    Private Sub Bde_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bde.Click
        'Change a text in box
        tdefault.Text = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath) & "\Default\pic.jpg"
        'Load the contact picture
        pEditB.BringToFront()
        'Load a background temporary
        pEditBox.BackgroundImage = My.Resources.Loading
        ' This points to the copy next to the executable, not the one in the contact folder.
        pEditB.ImageLocation = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath) & "\Default\pic.jpg"
        ' These values are only kept if OK is pressed.
        sys.Enabled = True
        'Other settings
        chkPicture.Checked = True
        chktop.Checked = False
        chkWhat.Checked = True
    End Sub

    Private Sub bFChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bFChange.Click
        'Show the setup form
        fSetup.Dispose()
        ' The Dispose call above makes My.Forms create a fresh fSetup, so the dialog opens in its
        ' initial state.
        Dim before As String = My.Settings.Path & "\Default\pic.jpg"
        fSetup.ShowDialog(fMain)
        ' The setup dialog may have changed the folder, so the path is read again, and the
        ' default picture, unless another was chosen, is the one in the new folder.
        If tdefault.Text = before Then tdefault.Text = My.Settings.Path & "\Default\pic.jpg"
        tpath.Text = My.Settings.Path
    End Sub

    Private Sub pEditBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pEditBox.Click
        'Change the default picture(short-cut)
        bPChange_Click(sender, e)
    End Sub

    Private Sub GroupBox1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox1.Enter

    End Sub

    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        'Start the help program
        If My.Computer.FileSystem.FileExists(fMain.currpath & "\Help Desk\Help.exe") Then
            ' If Help.exe is missing, nothing happens.
            Shell(fMain.currpath & "\Help Desk\Help.exe /Settings", AppWinStyle.NormalFocus)
        End If
    End Sub

End Class
