''' <summary>
''' First-run setup form: it shows the saved path, lets the user choose another folder, and on OK
''' copies the Contacts and Default folders from the executable's directory there, then saves the
''' path and clears the First setting. Cancel or close ends the application. The form is dragged by
''' storing the press point in X and Y on MouseDown, with sys disabled as the drag flag, and moving
''' by the offset on MouseUp.
''' </summary>
Public Class fInitialSetup


    ''' <summary>
    ''' Folder holding the running executable; the copy source in bOK_Click.
    ''' </summary>
    Dim path As String = My.Computer.FileSystem.GetParentPath(Application.ExecutablePath)

    Private Sub fInitialSetup_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        If (e.KeyCode = Keys.F1) Then
            bHelp_Click(sender, e)
        End If

    End Sub

    Private Sub fInitialSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        tpath.Text = My.Settings.Path
        bOK.Image = New Icon(My.Resources.OK, 3, 3).ToBitmap()

        bHelp.Image = New Icon(My.Resources.Help, 3, 3).ToBitmap()

        bFChange.Image = New Icon(My.Resources.Folder, 3, 3).ToBitmap()
    End Sub
    
    ''' <summary>
    ''' End stops the whole process immediately, so nothing is saved.
    ''' </summary>
    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click

        End
       
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        Call bCancel_Click(sender, e)
    End Sub

    Private Sub bOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOK.Click
        ' Existing files are overwritten; if a copy throws, the settings below are never saved.
        My.Computer.FileSystem.CopyDirectory(path + "\Contacts", tpath.Text + "\Contacts", True)

        My.Computer.FileSystem.CopyDirectory(path + "\Default", tpath.Text + "\Default", True)
        My.Settings.Path = tpath.Text
        My.Settings.First = False
        My.Settings.Save()
        Me.Close()

    End Sub

    Private Sub fInitialSetup_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown

        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fInitialSetup_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' Only a drag started by MouseDown, which disabled sys, moves the form.
        If (Not sys.Enabled) Then
            
            Me.Cursor = Cursors.Arrow
            ' Pressed at X 10 and released at X 60, the form moves 50 pixels right.
            Me.Left += e.Location.X - X.Text
            Me.Top += e.Location.Y - Y.Text
            sys.Enabled = True
        End If
    End Sub

    Private Sub bFChange_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bFChange.Click
        If FolderD.ShowDialog = DialogResult.OK Then
            tpath.Text = FolderD.SelectedPath
        End If

    End Sub

    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        ' Uses fMain.currpath, not this form's path; does nothing if Help.exe is missing.
        If My.Computer.FileSystem.FileExists(fMain.currpath + "\Help Desk\Help.exe") Then
            Shell(fMain.currpath + "\Help Desk\Help.exe /Start", AppWinStyle.NormalFocus, False, -1)
        End If
    End Sub
End Class
