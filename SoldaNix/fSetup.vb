''' <summary>
''' Lets the user pick a new folder and moves the contact data there from the folder stored in
''' My.Settings.Path. bOK starts BackgroundMove with the chosen path and starts tUpdate, which
''' copies the shared fields max, val and status into the progress bar and label on the form's
''' thread while the worker runs. When the worker finishes, the buttons come back, the new path is
''' saved on success and the form closes. sys.Enabled is a flag shared by dragging, folder choice
''' and bOK.
''' </summary>
Public Class fSetup

    ''' <summary>
    ''' max, val and status are written by the worker thread and read by tUpdate_Tick.
    ''' </summary>
    Dim max As Integer = 1
    Dim val As Integer = 0
    Dim status As String = "Generatin files..."

#Region "Basic"

    Private Sub fSetup_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            bHelp_Click(sender, e)
        End If
    End Sub

    Private Sub fSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        tpath.Text = My.Settings.Path

        bOK.Image = New Icon(My.Resources.OK, 3, 3).ToBitmap
        bHelp.Image = New Icon(My.Resources.Help, 3, 3).ToBitmap
        bFChange.Image = New Icon(My.Resources.Folder, 3, 3).ToBitmap
    End Sub
#Region "Form moving"
    ''' <summary>
    ''' Starts a drag. The press position is kept in X.Text and Y.Text, and sys.Enabled set to False
    ''' marks the drag in progress.
    ''' </summary>
    Private Sub fSetup_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    ''' <summary>
    ''' Moves the form by release minus press position. For example, pressed at (10,10) and released
    ''' at (60,25), it moves 50 right and 15 down. The Text values convert implicitly in the
    ''' subtraction.
    ''' </summary>
    Private Sub fSetup_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp

        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub
#End Region

#Region "Main buttons"

    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        bCancel_Click(sender, e)
    End Sub
#End Region

    ''' <summary>
    ''' A chosen folder sets sys.Enabled, so bOK starts a move instead of only closing.
    ''' </summary>
    Private Sub bFChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bFChange.Click
        If FolderD.ShowDialog() = Windows.Forms.DialogResult.OK Then
            tpath.Text = FolderD.SelectedPath
            sys.Enabled = True
            bOK.Enabled = True
            bOK.Focus()
        End If
    End Sub
#End Region

    Private Sub BackgroundMove_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundMove.DoWork
        max = 0
        ' Counting first gives the progress bar its maximum. For example, 3 contact folders give
        ' max 3, and val then runs 0 to 3.
        For Each item In My.Computer.FileSystem.GetDirectories(My.Settings.Path & "\Contacts", FileIO.SearchOption.SearchTopLevelOnly)
            max = max + 1
        Next
        ' e.Argument is the new folder, read from tpath on the form's thread.
        My.Computer.FileSystem.MoveDirectory(My.Settings.Path & "\Default", e.Argument & "\Default", True)
        My.Computer.FileSystem.CreateDirectory(e.Argument & "\Contacts")

        val = 0
        For Each dir As String In My.Computer.FileSystem.GetDirectories(My.Settings.Path & "\Contacts", FileIO.SearchOption.SearchTopLevelOnly)
            Dim name As String = My.Computer.FileSystem.GetFileInfo(dir).Name

            status = "Moving contact : " & name & " ..."
            My.Computer.FileSystem.MoveDirectory(dir, e.Argument & "\Contacts\" & name, True)
            ' Counted after each finished move, so the bar reaches max only when the last folder
            ' is done.
            val = val + 1
        Next
        Try
            ' Only an empty old Contacts folder is removed. If anything remains, the exception is
            ' ignored so the move still counts as successful.
            My.Computer.FileSystem.DeleteDirectory(My.Settings.Path & "\Contacts", FileIO.DeleteDirectoryOption.ThrowIfDirectoryNonEmpty)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub bOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOK.Click
        If sys.Enabled = True Then
            GRMove.Visible = True
            bOK.Enabled = False
            bCancel.Enabled = False
            bclose.Enabled = False
            bFChange.Enabled = False
            ' The buttons are disabled first, so the path and the form can't change during the
            ' move.
            BackgroundMove.RunWorkerAsync(tpath.Text)
            tUpdate.Enabled = True
            lto.Text = "Folder : " & tpath.Text
        Else
            Me.Close()
        End If
    End Sub

    Private Sub BackgroundMove_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundMove.RunWorkerCompleted
        bOK.Enabled = True
        bCancel.Enabled = True
        bclose.Enabled = True
        bFChange.Enabled = True
        tUpdate.Enabled = False

        ' The new path is saved only here, because DoWork reads My.Settings.Path as the source
        ' folder, and only when the move went through.
        If e.Error Is Nothing Then
            My.Settings.Path = tpath.Text
            My.Settings.Save()
        Else
            MsgBox(e.Error.Message, MsgBoxStyle.Critical, "Contact folder")
        End If

        Me.Close()

        ' This runs after Close. On failure it shows the unchanged old path.
        fSettings.tpath.Text = My.Settings.Path
        My.Settings.Save()
    End Sub

    Private Sub tUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tUpdate.Tick
        ' Maximum is set before Value, so Value never exceeds the range.
        probar.Maximum = max
        lstatus.Text = status
        probar.Value = val
    End Sub

    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        ' Help opens only when Help.exe exists under fMain.currpath; otherwise F1 and bHelp do
        ' nothing.
        If My.Computer.FileSystem.FileExists(fMain.currpath & "\Help Desk\Help.exe") = True Then
            Shell(fMain.currpath & "\Help Desk\Help.exe /Settings", AppWinStyle.NormalFocus)
        End If
    End Sub

End Class
