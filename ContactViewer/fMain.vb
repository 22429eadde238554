''' <summary>
''' Shows one contact detail file named on the command line, either as text or, when the file name
''' minus its last four characters is "pic", as an image loaded behind a loading placeholder. The
''' load handler sets the content and title from that path. The mouse-down and mouse-up handlers
''' move the form by the drag offset, keeping the press point in labels X and Y and using
''' sys.Enabled as the drag-in-progress flag. Edit starts Phonebook.exe from two folders above the
''' executable.
''' </summary>
Public Class fMain
    ''' <summary>
    ''' Two levels above the executable, e.g. C:\App\bin\Viewer.exe gives C:\App.
    ''' </summary>
    Private currpath As String = My.Computer.FileSystem.GetParentPath(My.Computer.FileSystem.GetParentPath(Application.ExecutablePath))
    Private Sub FMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load
        'Read exe argument
        Dim varArg As String
        bOK.Image = New Icon(My.Resources.OK, 3, 3).ToBitmap
        bEdit.Image = New Icon(My.Resources.Edit, 3, 3).ToBitmap
        ' With several arguments, only the last one is kept.
        For Each varArg In My.Application.CommandLineArgs
            tFile.Text = varArg
        Next
        ' Without an argument, End terminates the whole application.
        If tFile.Text = Nothing Then
            MsgBox("Could not find any detail", MsgBoxStyle.Information, "Contact Viewer")
            End
        End If
        'Ok Now set the Form Title and the content of text
        Dim currname As String = My.Computer.FileSystem.GetFileInfo(tFile.Text).Name
        ' Drops a four-character extension such as ".txt"; a shorter name throws.
        litem.Text = currname.Remove(currname.Length - 4, 4)
        If litem.Text.ToLower = "pic" Then
            litem.Text = "Picture"
            tValue.Visible = False
            pbox.Visible = True
            picB.Visible = True
            pbox.BackgroundImage = My.Resources.Loading
            picB.BringToFront()
            ' picB stays in front of the loading image until picB_LoadCompleted swaps them.
            picB.ImageLocation = tFile.Text
        Else
            tValue.Text = My.Computer.FileSystem.ReadAllText(tFile.Text)
            tValue.Visible = True
            pbox.Visible = False
            picB.Visible = False
        End If

        Me.Text = litem.Text & " : Contact Viewer"
    End Sub

    Private Sub fMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles MyBase.MouseDown
        ' Stored as text and converted back to numbers in MouseUp.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
    Handles MyBase.MouseUp
        If Not sys.Enabled Then
            Me.Cursor = Cursors.Arrow
            ' Press at (10,5) and release at (60,25) move the form 50 right and 20 down.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub bclose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bclose.Click
        Me.Close()
    End Sub

    Private Sub bEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bEdit.Click
        If My.Computer.FileSystem.FileExists(currpath & "\Phonebook.exe") Then
            Dim folder As String
            folder = My.Computer.FileSystem.GetParentPath(tFile.Text)
            ' Only the contact folder's own name is passed, e.g. ...\Contacts\Friend1\phone.txt
            ' gives "Friend1".
            folder = My.Computer.FileSystem.GetFileInfo(folder).Name
            Shell(currpath & "\Phonebook.exe """ & folder & """", AppWinStyle.NormalFocus, False, -1)
        Else
            MsgBox("Alrotro Phonebook is not installed", MsgBoxStyle.Information, "Alrotro Contact Viewer")
        End If
    End Sub

    Private Sub tValue_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tValue.TextChanged

    End Sub

    Private Sub bOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bOK.Click
        Call bclose_Click(sender, e)
    End Sub

    Private Sub picB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picB.Click

    End Sub

    Private Sub picB_LoadCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles picB.LoadCompleted
        pbox.BackgroundImage = picB.Image
        picB.SendToBack()
    End Sub
End Class
