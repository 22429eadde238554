' When another launch of the program is attempted, its command-line path is passed to the already
' open main form, which shows that file as a picture or as text. The title is then set from the
' file's name, and the form takes focus.
Namespace My

    Partial Friend Class MyApplication


        Private Sub MyApplication_StartupNextInstance(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupNextInstanceEventArgs) Handles Me.StartupNextInstance
            ' Each argument overwrites the path box, so only the last one is used; with no
            ' arguments, the path already in the box is reloaded.
            For Each arg As String In e.CommandLine
                My.Forms.fMain.tFile.Text = arg
            Next
            Try
                Dim fname As String
                ' A name shorter than four characters makes the Remove below throw.
                fname = My.Computer.FileSystem.GetFileInfo(My.Forms.fMain.tFile.Text).Name
                ' As at load, the new file's name without its four-character extension.
                My.Forms.fMain.litem.Text = fname.Remove(fname.Length - 4, 4)
                ' For example, "Pic.jpg" becomes "pic", so it is shown as an image rather than as
                ' text.
                If My.Forms.fMain.litem.Text.ToLower = "pic" Then
                    My.Forms.fMain.litem.Text = "Picture"
                    My.Forms.fMain.tValue.Visible = False
                    My.Forms.fMain.pbox.Visible = True
                    My.Forms.fMain.picB.Visible = True
                    ' The loading image sits in pbox behind picB, which is brought to the front
                    ' before its image path is set.
                    My.Forms.fMain.pbox.BackgroundImage = My.Resources.Loading
                    My.Forms.fMain.picB.BringToFront()
                    My.Forms.fMain.picB.ImageLocation = My.Forms.fMain.tFile.Text
                Else
                    ' A failed read lands in the Catch, which says so; earlier content and title stay.
                    My.Forms.fMain.tValue.Text = My.Computer.FileSystem.ReadAllText(My.Forms.fMain.tFile.Text)
                    My.Forms.fMain.tValue.Visible = True
                    My.Forms.fMain.pbox.Visible = False
                    My.Forms.fMain.picB.Visible = False
                End If
                ' For a picture the title reads "Picture : Contact Viewer".
                My.Forms.fMain.Text = My.Forms.fMain.litem.Text & " : Contact Viewer"
                My.Forms.fMain.Focus()
            Catch ex As Exception
                ' Every failure, including a missing file or a short name, gets this same message.
                MsgBox("Could not find any detail", MsgBoxStyle.Information, "Contact Viewer")
            End Try
        End Sub
    End Class


End Namespace
