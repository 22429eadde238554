''' <summary>
''' Upgrades every top-level folder under the Contacts directory of the configured path to the
''' current contact file layout, creating missing data files and moving older short-named files into
''' their new names. Pressing OK lists the folders in ListB, sizes the progress bar to their count,
''' then processes them one by one, updating the bar and status label, and closes the form when
''' done. The form is dragged by its body: MouseDown saves the press point in X and Y and disables
''' sys as a drag flag, and MouseUp moves the form by the offset and re-enables sys. F1 and the help
''' button start an external help program with a /Convert switch.
''' </summary>
Public Class fConvert

    Private Sub bclose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bclose.Click
        ' Closing by either button takes the same path, which only closes the form.
        bCancel_Click(sender, e)
    End Sub
    Private Sub fConvert_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            bHelp_Click(sender, e)
        End If

    End Sub

    Private Sub fConvert_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' The Icon constructor picks the image in each resource icon nearest to 3 by 3 pixels,
        ' which is converted to a bitmap for the button face.
        Me.bOK.Image = New Icon(My.Resources.OK, 3, 3).ToBitmap
        Me.bHelp.Image = New Icon(My.Resources.Help, 3, 3).ToBitmap

    End Sub
    Private Sub fConvert_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ' The press point is kept as text in X and Y, and a disabled sys marks that a drag has
        ' started.
        Me.X.Text = e.Location.X
        Me.Y.Text = e.Location.Y
        Me.sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fConvert_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' Only a release that follows a press on the form moves it.
        If Me.sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' The saved text is converted back to a number; pressed at X 10 and released at X 50,
            ' the form moves 40 pixels right.
            Me.Left = Me.Left + (e.Location.X - Me.X.Text)
            Me.Top = Me.Top + (e.Location.Y - Me.Y.Text)
            Me.sys.Enabled = True
        End If
    End Sub

    Private Sub bCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCancel.Click
        Me.Close()
    End Sub

    Private Sub bOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOK.Click
        ' All closing buttons are disabled so the form cannot be closed while folders are being
        ' converted.
        Me.GRUpdate.Visible = True
        Me.bclose.Enabled = False
        Me.bCancel.Enabled = False
        Me.bOK.Enabled = False
        Dim Count As Integer = 0
        For Each sDir As String In My.Computer.FileSystem.GetDirectories( _
            My.Settings.Path & "\Contacts", Microsoft.VisualBasic.FileIO.SearchOption.SearchTopLevelOnly)
            Me.ListB.Items.Add(sDir)
            Count = Count + 1
        Next
        ' The maximum equals the number of folders, so the bar is full after the last one.
        probar.Maximum = Count
        probar.Value = 0
        For Each path As String In Me.ListB.Items
            If Not My.Computer.FileSystem.FileExists(path & "\Name.pbn") Then
                ' A missing Name.pbn gets the folder's own name as its text.
                My.Computer.FileSystem.WriteAllText(path & "\Name.pbn", My.Computer.FileSystem.GetDirectoryInfo(path).Name, False)
            End If
            If Not My.Computer.FileSystem.FileExists(path & "\FullName.pbi") Then
                ' An empty FullName.pbi is written first, so if copying or deleting the old
                ' Full.pbi fails, the error is swallowed and the empty file remains.
                My.Computer.FileSystem.WriteAllText(path & "\FullName.pbi", "", False)
                Try
                    If My.Computer.FileSystem.FileExists(path & "\Full.pbi") Then
                        My.Computer.FileSystem.WriteAllText(path & "\FullName.pbi", My.Computer.FileSystem.ReadAllText(path & "\Full.pbi"), False)
                        My.Computer.FileSystem.DeleteFile(path & "\Full.pbi", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
                    End If
                Catch ex As Exception
                End Try
            End If
            If Not My.Computer.FileSystem.FileExists(path & "\FullName.pbi") Then
                My.Computer.FileSystem.WriteAllText(path & "\FullName.pbi", "", False)
            End If
            If Not My.Computer.FileSystem.FileExists(path & "\Home.pbi") Then
                My.Computer.FileSystem.WriteAllText(path & "\Home.pbi", "", False)
            End If
            If Not My.Computer.FileSystem.FileExists(path & "\Other.pbi") Then
                My.Computer.FileSystem.WriteAllText(path & "\Other.pbi", "", False)
            End If
            If Not My.Computer.FileSystem.FileExists(path & "\Address.pbi") Then
                ' Address.pbi follows the same pattern, taking its text from the older Add.pbi.
                My.Computer.FileSystem.WriteAllText(path & "\Address.pbi", "", False)
                Try
                    If My.Computer.FileSystem.FileExists(path & "\Add.pbi") Then
                        My.Computer.FileSystem.WriteAllText(path & "\Address.pbi", My.Computer.FileSystem.ReadAllText(path & "\Add.pbi"), False)
                        My.Computer.FileSystem.DeleteFile(path & "\Add.pbi", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
                    End If
                Catch ex As Exception
                End Try
            End If
            If Not My.Computer.FileSystem.FileExists(path & "\email.pbi") Then
                My.Computer.FileSystem.WriteAllText(path & "\email.pbi", "", False)
            End If
            If Not My.Computer.FileSystem.FileExists(path & "\Description.pbi") Then
                ' Description.pbi follows the same pattern, taking its text from the older
                ' Des.pbi.
                My.Computer.FileSystem.WriteAllText(path & "\Description.pbi", "", False)
                Try
                    If My.Computer.FileSystem.FileExists(path & "\Des.pbi") Then
                        My.Computer.FileSystem.WriteAllText(path & "\Description.pbi", My.Computer.FileSystem.ReadAllText(path & "\Des.pbi"), False)
                        My.Computer.FileSystem.DeleteFile(path & "\Des.pbi", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
                    End If
                Catch ex As Exception
                End Try
            End If
            If Not My.Computer.FileSystem.FileExists(path & "\Pic.pbp") Then
                ' An existing Pic.jpg is copied to Pic.pbp and deleted; otherwise the default
                ' picture is copied. If either step fails, no Pic.pbp is created, so a later run
                ' tries again.
                Try
                    If My.Computer.FileSystem.FileExists(path & "\Pic.jpg") Then
                        My.Computer.FileSystem.CopyFile(path & "\Pic.jpg", path & "\Pic.pbp")
                        My.Computer.FileSystem.DeleteFile(path & "\Pic.jpg", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
                    Else
                        My.Computer.FileSystem.CopyFile(My.Settings.Path & "\Default\pic.jpg", path & "\Pic.pbp")
                    End If
                Catch ex As Exception
                End Try
            End If
            probar.Value = probar.Value + 1
            lstatus.Text = "Updating contact : " & My.Computer.FileSystem.GetDirectoryInfo(path).Name & "..."
            ' The loop runs on the UI thread, so the bar and label are repainted explicitly after
            ' each folder.
            probar.Refresh()
            lstatus.Refresh()
        Next
        Me.Close()
    End Sub

    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        ' Nothing happens if the help program is absent, and Shell does not wait for it to exit.
        If My.Computer.FileSystem.FileExists(fMain.currpath & "\Help Desk\Help.exe") Then
            Shell(fMain.currpath & "\Help Desk\Help.exe /Convert", AppWinStyle.NormalFocus, False, -1)
        End If
    End Sub
End Class
