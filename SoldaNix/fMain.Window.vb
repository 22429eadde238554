' Sets up the main contact window and handles moving, maximizing and listing contacts. On load, a
' splash and, when needed, a setup dialog come first so that My.Settings.Path holds a Contacts
' subfolder. The list is then filled through bVAll_Click, and each command-line name is selected
' and passed to bEdit_Click. Mouse down and up together drag the window: the X and Y controls
' carry the press point between the two events, and sys.Enabled acts as the drag-in-progress flag.
Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports System.IO
Imports Microsoft.VisualBasic.FileIO

Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    Private Sub fMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        splash.ShowDialog() 'show splash screen on program launch

        Cursor = Cursors.WaitCursor

        If My.Settings.First = True Then
            fInitialSetup.ShowDialog()
        End If

        If My.Computer.FileSystem.DirectoryExists(My.Settings.Path & "\Contacts") = False Then
            MsgBox("Soldanix could not find the contact folder. It has been deleted, moved or renamed. Please select the contact folder from the next dialog.", MsgBoxStyle.Exclamation, "Contact folder")
            fInitialSetup.ShowDialog()
            ' Only the base path is checked again here, and the program ends if it is still
            ' missing.
            If My.Computer.FileSystem.DirectoryExists(My.Settings.Path) = False Then
                End
            End If
        End If


        ' The saved settings: keep on top and show the contact picture.
        TopMost = My.Settings.TopMost
        picBox.Visible = My.Settings.Picture

        pWelcome.BringToFront()
        ' The list is filled before the command-line loop, which selects existing list entries by
        ' name.
        bVAll_Click(sender, e)
        tFind.Focus()


        bGO.BackgroundImage = My.Resources.go.ToBitmap()

        ' Each icon is asked for at 3 by 3 pixels, so the closest size the resource holds is used.
        bAdd.Image = New Icon(My.Resources.add, 3, 3).ToBitmap()
        bFolder.Image = New Icon(My.Resources.Folder, 3, 3).ToBitmap()
        bSettings.Image = New Icon(My.Resources.Settings, 3, 3).ToBitmap()
        bHelp.Image = New Icon(My.Resources.Help, 3, 3).ToBitmap()
        bEdit.Image = New Icon(My.Resources.Edit, 3, 3).ToBitmap()
        bDelete.Image = New Icon(My.Resources.remove, 3, 3).ToBitmap()
        bPrint.Image = New Icon(My.Resources.Print, 3, 3).ToBitmap()
        bSave.Image = New Icon(My.Resources.Save, 3, 3).ToBitmap()

        Dim param As String

        For Each param In My.Application.CommandLineArgs()
            ListB.SelectedItem = param
            bEdit_Click(sender, e)
        Next param


        pIcon.BackgroundImage = System.Drawing.Icon.ExtractAssociatedIcon(Application.ExecutablePath).ToBitmap()

        Cursor = Cursors.Default

        tmrStartup.Enabled = True

    End Sub

    Private Sub fMain_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        ' The press point is stored as text, and MouseUp converts it back to numbers.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        ' A disabled sys marks a drag in progress, so MouseUp moves the window only after this
        ' handler has run.
        sys.Enabled = False
        Cursor = Cursors.SizeAll
    End Sub

    Private Sub fMain_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseUp
        If sys.Enabled = False Then
            Cursor = Cursors.Arrow
            ' For example, pressing at (10, 20) and releasing at (60, 25) moves the window 50
            ' right and 5 down.
            Me.Left += e.Location.X - X.Text
            Me.Top += e.Location.Y - Y.Text
            sys.Enabled = True
        End If
    End Sub

    Private Sub bmax_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bmax.Click
        If Me.WindowState = FormWindowState.Maximized Then
            Me.WindowState = FormWindowState.Normal
        Else
            Me.WindowState = FormWindowState.Maximized
        End If
    End Sub

    Private Sub splitMain_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles splitMain.Paint

    End Sub

    Private Sub bVAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bVAll.Click
        Dim CListCount As Integer = 0
        ListB.Items.Clear()
        Dim myFolder As String
        ' Only top-level folders count as contacts, and each folder's own name becomes a list
        ' entry; files are ignored.
        For Each myFolder In My.Computer.FileSystem.GetDirectories(My.Settings.Path & "\Contacts", FileIO.SearchOption.SearchTopLevelOnly)
            ListB.Items.Add(My.Computer.FileSystem.GetFileInfo(myFolder).Name)
            CListCount = CListCount + 1
        Next
        lStatus.Text = CListCount.ToString() & " contact(s) found"


    End Sub

    ''' <summary>
    ''' This clears the list without rescanning, so lStatus keeps the last count.
    ''' </summary>
    Private Sub bCList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCList.Click
        ListB.Items.Clear()
        pWelcome.BringToFront()
        tFind.Clear()
        Tup.BringToFront()
    End Sub
End Class
