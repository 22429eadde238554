''' <summary>
''' Shows and edits the properties of the contact folder selected in fMain.ListB, under
''' My.Settings.Path\Contacts. On load, bLoad_Click fills labels with the folder's picture, full
''' name, location, times, sizes and Hidden state. bSize_Click rewrites lSize in place from a raw
''' byte count to a short text with a unit, so callers put a number in lSize first and read it back
''' afterwards. OK sets or clears the folder's Hidden attribute before closing. Mouse down and up
''' together move the form, with sys.Enabled marking a drag in progress.
''' </summary>
Public Class fProp

    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        bCancel_Click(sender, e)
    End Sub

    Private Sub bOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOK.Click
        Dim Path As String
        Path = My.Settings.Path + "\Contacts\" + fMain.ListB.SelectedItem
        ' Or adds only the Hidden bit and And Not clears only that bit, so the folder's other
        ' attribute flags are kept.
        If chkHid.Checked Then
            'hide the file
            ' Get the file's current attribute flags.
            System.IO.File.SetAttributes(Path, System.IO.File.GetAttributes(Path) _
                Or System.IO.FileAttributes.Hidden)
            ' Let the user know it worked.
            Console.WriteLine("The {0} file is now hidden.", Path)
        Else
            'unhide the file
            ' Show the file.
            System.IO.File.SetAttributes(Path, System.IO.File.GetAttributes(Path) And Not System.IO.FileAttributes.Hidden)
            ' Let the user know it worked.
            Console.WriteLine("The {0} file is no longer hidden.", Path)
        End If
        Me.Close()
    End Sub

    Private Sub fProp_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' This sub is for Help function
        If e.KeyCode = Keys.F1 Then
            ' Help starts only if the executable exists, and /Prop is passed to it.
            If My.Computer.FileSystem.FileExists(fMain.currpath + "\Help Desk\Help.exe") Then
                Shell(fMain.currpath + "\Help Desk\Help.exe /Prop", AppWinStyle.NormalFocus)
            End If
        End If
    End Sub

    Private Sub fProp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Running bLoad_Click here fills every label before the form is shown.
        bLoad_Click(sender, e)
        ' Create a new icon from the resources.
        bOK.Image = New Icon(My.Resources.OK, 3, 3).ToBitmap
    End Sub

    ' This sub handles drag functions..
    Private Sub fProp_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ' The mouse-down point relative to the form is written to X.Text and Y.Text, and mouse-up
        ' reads it back.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Windows.Forms.Cursors.SizeAll
    End Sub

    Private Sub fProp_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' The form moves only if a mouse-down on this form started the drag.
        If sys.Enabled = False Then
            Me.Cursor = Windows.Forms.Cursors.Arrow
            ' The form shifts by the mouse's movement between down and up. For example, down at X
            ' 10 and up at X 40 moves it 30 pixels right.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub bLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bLoad.Click
        'Show the properites.....
        lTitle.Text = "Properties : " + fMain.ListB.SelectedItem

        pEditB.BringToFront()
        ' When this picture finishes loading, pEditB_LoadCompleted copies it into pEditBox.
        pEditB.ImageLocation = My.Settings.Path + "\Contacts\" + fMain.ListB.SelectedItem + "\Pic.pbp"
        lfname.Text = My.Computer.FileSystem.ReadAllText(My.Settings.Path + "\Contacts\" + fMain.ListB.SelectedItem + "\FullName.pbi")
        llocation.Text = My.Settings.Path + "\Contacts\" + fMain.ListB.SelectedItem
        lcreated.Text = My.Computer.FileSystem.GetDirectoryInfo(My.Settings.Path + "\Contacts\" + fMain.ListB.SelectedItem).CreationTime.ToString
        lmodified.Text = My.Computer.FileSystem.GetDirectoryInfo(My.Settings.Path + "\Contacts\" + fMain.ListB.SelectedItem).LastWriteTime.ToString
        Dim Size As Integer = 0
        ' GetFiles lists only the folder's top-level files, so files in subfolders are not
        ' counted.
        For Each nFile As String In My.Computer.FileSystem.GetFiles(My.Settings.Path + "\Contacts\" + fMain.ListB.SelectedItem)
            Size += My.Computer.FileSystem.GetFileInfo(nFile).Length
        Next
        lSize.Text = Size
        ' bSize_Click formats the raw count held in lSize, and the result is copied to lFsize so
        ' lSize can be reused for the picture's size.
        bSize_Click(sender, e)
        lFsize.Text = lSize.Text
        lSize.Text = My.Computer.FileSystem.GetFileInfo(My.Settings.Path + "\Contacts\" + fMain.ListB.SelectedItem + "\Pic.pbp").Length
        bSize_Click(sender, e)
        lpsize.Text = lSize.Text
        Dim Path As String
        Path = My.Settings.Path + "\Contacts\" + fMain.ListB.SelectedItem
        ' The And masks every bit except Hidden, so the check box shows only that flag.
        If (System.IO.File.GetAttributes(Path) And System.IO.FileAttributes.Hidden) _
            = System.IO.FileAttributes.Hidden Then
            chkHid.Checked = True
        Else
            chkHid.Checked = False
        End If
    End Sub

    Private Sub bSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSize.Click
        ' the byte count, then that count in the unit shown
        Dim amount As Double
        ' lSize must hold a plain number here, and the text is converted implicitly to a Double.
        amount = lSize.Text
        'set the size to a maximum of 5 values !
        If amount < 2 ^ 10 Then
            lSize.Text = amount.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) + " Bytes"
            Else
                lSize.Text = lSize.Text + " Bytes"
            End If
        ElseIf amount < 2 ^ 20 Then
            ' Convert to the KB
            amount = amount / (2 ^ 10)
            lSize.Text = amount.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) + " KB"
            Else
                lSize.Text = lSize.Text + " KB"
            End If
        ElseIf amount < 2 ^ 30 Then
            ' Convert to the MB
            amount = amount / (2 ^ 20)
            lSize.Text = amount.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) + " MB"
            Else
                lSize.Text = lSize.Text + " MB"
            End If
        Else
            ' Finally convert it to GB
            amount = amount / (2 ^ 30)
            lSize.Text = amount.ToString
            If lSize.Text.Length > 5 Then
                ' In the GB branch, a decimal point at position 5 or later means the whole part
                ' alone is longer than 5 characters. For example, 123456.7 keeps "123456 GB"
                ' rather than cutting into the digits.
                If lSize.Text.IndexOf(".") < 5 Then
                    lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) + " GB"
                Else
                    lSize.Text = lSize.Text.Remove(lSize.Text.IndexOf("."), lSize.Text.Length - lSize.Text.IndexOf(".")) + " GB"
                End If
            Else
                lSize.Text = lSize.Text + " GB"
            End If
        End If

    End Sub

    ' Obselete
    Private Sub pEditB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pEditB.Click

    End Sub

    Private Sub pEditB_LoadCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles pEditB.LoadCompleted
        ' pEditB was brought to the front while loading, and pEditBox now shows the loaded image
        ' on top of it.
        pEditBox.BackgroundImage = pEditB.Image
        pEditBox.BringToFront()
    End Sub

    Private Sub pEditBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pEditBox.Click
        ' A click on the picture is passed to fMain.picBox_Click.
        fMain.picBox_Click(sender, e)
    End Sub
End Class
