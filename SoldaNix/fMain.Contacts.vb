Imports System.ComponentModel
Imports System.IO

Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    Private Sub bFolder_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bFolder.Click
        ' The shell opens the folder in the default file browser.
        Process.Start(My.Settings.Path & "\Contacts")
        'Get into contact directory
    End Sub

    Private Sub ListB_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListB.DoubleClick
        'View all contact details
        If ListB.SelectedItem = Nothing Or ListB.SelectedItem = "" Then Return
        ' A double click on empty space or with no selection does nothing.
        MenuProp_Click(sender, e)
    End Sub
    Private Sub ListB_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ListB.SelectedIndexChanged
        'Shows the selected contact details
        picBox.BackgroundImage = My.Resources.Loading
        'Set loading image
        fConvert.Dispose()
        'For outdated contacts
        Dim problematic As Boolean = False
        'To detect if the contact information is in an old version
        lMobile.Text = ""
        'Read text from files
        Try
            ' Each file is read in its own Try so one missing file does not stop the others. Any
            ' failure marks the contact for conversion. A label whose read fails keeps the
            ' previous contact's text, except lMobile, which is cleared above.
            lName.Text = My.Computer.FileSystem.ReadAllText(My.Settings.Path & "\Contacts\" + ListB.SelectedItem + "\Name.pbn")
        Catch ex As Exception
            problematic = True
        End Try
        Try
            lFName.Text = My.Computer.FileSystem.ReadAllText(My.Settings.Path & "\Contacts\" + ListB.SelectedItem + "\FullName.pbi")
        Catch ex As Exception
            problematic = True
        End Try
        Try
            lMobile.Text = My.Computer.FileSystem.ReadAllText(My.Settings.Path & "\Contacts\" + ListB.SelectedItem + "\Mobile.pbi")
        Catch ex As Exception
            problematic = True
        End Try
        Try
            lHome.Text = My.Computer.FileSystem.ReadAllText(My.Settings.Path & "\Contacts\" + ListB.SelectedItem + "\Home.pbi")
        Catch ex As Exception
            problematic = True
        End Try
        Try
            lOther.Text = My.Computer.FileSystem.ReadAllText(My.Settings.Path & "\Contacts\" + ListB.SelectedItem + "\Other.pbi")
        Catch ex As Exception
            problematic = True
        End Try
        Try
            lAddress.Text = My.Computer.FileSystem.ReadAllText(My.Settings.Path & "\Contacts\" + ListB.SelectedItem + "\Address.pbi")
        Catch ex As Exception
            problematic = True
        End Try
        Try
            lEmail.Text = My.Computer.FileSystem.ReadAllText(My.Settings.Path & "\Contacts\" + ListB.SelectedItem + "\email.pbi")
        Catch ex As Exception
            problematic = True
        End Try
        Try
            lDes.Text = My.Computer.FileSystem.ReadAllText(My.Settings.Path & "\Contacts\" + ListB.SelectedItem + "\Description.pbi")
        Catch ex As Exception
            problematic = True
        End Try
        'Check if the pictures is exists
        'Insert the pictue into the picture box
        If My.Computer.FileSystem.FileExists(My.Settings.Path & "\Contacts\" + ListB.SelectedItem + "\Pic.pbp") Then
            ' The photo loads into picB. picBox keeps the loading image until picB_LoadCompleted
            ' copies the result over. With no Pic.pbp, the loading image stays.
            picB.BringToFront()
            picB.ImageLocation = My.Settings.Path & "\Contacts\" + ListB.SelectedItem + "\Pic.pbp"
        Else
        End If
        'Crash protection
        If problematic = True And ListB.SelectedItem <> Nothing Then

            'Attempt to see whether the file is in an outdated or unknown format of the contact information.
            'Update
            If MsgBox("This contact information is invalid or in an earlier version." & vbNewLine &
                      "Do you want to update?", MsgBoxStyle.Information + MsgBoxStyle.YesNo,
                      "Contact update") = MsgBoxResult.Yes Then
                Me.tFind.Focus()
                fConvert.ShowDialog()
            End If
            ' Returning here leaves pContact behind, so a contact that failed to load is never
            ' shown as valid.
            Return
        ElseIf problematic = False Then
            ' The details panel is raised only when every file was read without error.
            pContact.BringToFront()
        End If
    End Sub

    Private Sub picB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picB.Click

    End Sub

    Private Sub picB_LoadCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles picB.LoadCompleted
        ' This runs when the photo finishes loading, not when the contact is selected.
        picBox.BackgroundImage = picB.Image
        picBox.BringToFront()
    End Sub
    Private Sub padd_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles padd.Paint

    End Sub
    Private Sub bAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bAdd.Click
        'Add new contact
        padd.BringToFront()
        Labeladd.Text = "Add a contact.."
        BClear_Click(sender, e)
        bReset_Click(sender, e)
        ' bReset enables bclear, so it is disabled again after the reset.
        bclear.Enabled = False
        ' [Add] tells bSave whether to create a new folder or update the selected one.
        [Add] = True
        Saved = False
    End Sub
    Private Sub BClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bclear.Click
        'Clear all details
        tname.Clear()
        tfname.Clear()
        tmobile.Clear()
        taddress.Clear()
        tother.Clear()
        tHome.Clear()
        temail.Clear()
        tdes.Clear()
        tname.Focus()
        ' Enter in the entry boxes saves the contact.
        AcceptButton = bSave
    End Sub

    Private Sub bCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bCancel.Click
        'Cancel editing or adding a contact
        padd.SendToBack()
        Saved = True
    End Sub
    Private Sub bSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bSave.Click
        If [Add] Then 'Save adding contact
            ' The folder name is the contact's key and the list entry, so an empty name or an
            ' existing folder is refused rather than overwritten.
            If tname.Text <> Nothing And My.Computer.FileSystem.DirectoryExists(My.Settings.Path & "\Contacts\" & tname.Text) <> True Then
                Try
                    'Create the contact profile in the contacts folder and write contact's information in that file
                    My.Computer.FileSystem.CreateDirectory(My.Settings.Path & "\Contacts\" & tname.Text)
                    ' These names are the ones that the display, properties and converter use,
                    ' letter for letter, so they match where file names are case-sensitive.
                    My.Computer.FileSystem.WriteAllText(My.Settings.Path & "\Contacts\" & tname.Text & "\Name.pbn", tname.Text, False)
                    My.Computer.FileSystem.WriteAllText(My.Settings.Path & "\Contacts\" & tname.Text & "\FullName.pbi", tfname.Text, False)
                    My.Computer.FileSystem.WriteAllText(My.Settings.Path & "\Contacts\" & tname.Text & "\Mobile.pbi", tmobile.Text, False)
                    My.Computer.FileSystem.WriteAllText(My.Settings.Path & "\Contacts\" & tname.Text & "\Home.pbi", tHome.Text, False)
                    My.Computer.FileSystem.WriteAllText(My.Settings.Path & "\Contacts\" & tname.Text & "\Address.pbi", taddress.Text, False)
                    My.Computer.FileSystem.WriteAllText(My.Settings.Path & "\Contacts\" & tname.Text & "\Other.pbi", tother.Text, False)
                    My.Computer.FileSystem.WriteAllText(My.Settings.Path & "\Contacts\" & tname.Text & "\email.pbi", temail.Text, False)
                    My.Computer.FileSystem.WriteAllText(My.Settings.Path & "\Contacts\" & tname.Text & "\Description.pbi", tdes.Text, False)
                    'Adding the picture
                    My.Computer.FileSystem.CopyFile(tPicPath.Text, My.Settings.Path & "\Contacts\" & tname.Text & "\Pic.pbp", True)
                    'Reset vars and refresh
                    BClear_Click(sender, e)
                    bReset_Click(sender, e)
                    bVAll_Click(sender, e)
                    Labeladd.Text = "Add another contact.."
                Catch ex As Exception
                    MsgBox(ex.ToString, MsgBoxStyle.Critical, "Error : Alrotro Phinebook")
                End Try
            Else
                MsgBox("Please check the details you entered are correct", MsgBoxStyle.Exclamation, "Adding contact")
                tname.Focus()
            End If
            Saved = True
        ElseIf [Add] = False Then 'Save editing
            ' As when adding, another contact's name is refused rather than overwritten.
            If tname.Text <> Nothing And (LCase(tname.Text) = LCase(ListB.SelectedItem) Or My.Computer.FileSystem.DirectoryExists(My.Settings.Path & "\Contacts\" + tname.Text) <> True) Then
                Dim lNamef As String = tname.Text
                ' The rename runs only when no folder has the new name yet, and it must come
                ' before the writes below because they target the new path. An unchanged name
                ' finds its own folder and skips the rename.
                If My.Computer.FileSystem.DirectoryExists(My.Settings.Path & "\Contacts\" + tname.Text) = True Then
                Else


                    My.Computer.FileSystem.RenameDirectory(My.Settings.Path & "\Contacts\" + ListB.SelectedItem, tname.Text)

                End If
                'Overwrite everything in the user folder
                My.Computer.FileSystem.WriteAllText(My.Settings.Path & "\Contacts\" & tname.Text & "\Name.pbn", tname.Text, False)
                My.Computer.FileSystem.WriteAllText(My.Settings.Path & "\Contacts\" & tname.Text & "\FullName.pbi", tfname.Text, False)
                My.Computer.FileSystem.WriteAllText(My.Settings.Path & "\Contacts\" & tname.Text & "\Mobile.pbi", tmobile.Text, False)
                My.Computer.FileSystem.WriteAllText(My.Settings.Path & "\Contacts\" & tname.Text & "\Home.pbi", tHome.Text, False)
                My.Computer.FileSystem.WriteAllText(My.Settings.Path & "\Contacts\" & tname.Text & "\Address.pbi", taddress.Text, False)
                My.Computer.FileSystem.WriteAllText(My.Settings.Path & "\Contacts\" & tname.Text & "\Other.pbi", tother.Text, False)
                My.Computer.FileSystem.WriteAllText(My.Settings.Path & "\Contacts\" & tname.Text & "\email.pbi", temail.Text, False)
                My.Computer.FileSystem.WriteAllText(My.Settings.Path & "\Contacts\" & tname.Text & "\Description.pbi", tdes.Text, False)
                picB.ImageLocation = Nothing
                pEditB.ImageLocation = Nothing
                ' bclear.Enabled marks a picture choice. bReset and bChange set it True and bEdit
                ' sets it False afterwards, so on edit the picture is copied only when the user
                ' reset or changed it.
                If bclear.Enabled = True Then
                    My.Computer.FileSystem.CopyFile(tPicPath.Text, My.Settings.Path & "\Contacts\" & tname.Text & "\Pic.pbp", True)
                End If
                BClear_Click(sender, e)
                bReset_Click(sender, e)
                bVAll_Click(sender, e)
                'Switching focus on controls
                ListB.SelectedItem = lNamef
                pContact.BringToFront()
                Saved = True
            Else
                MsgBox("Please check the details you entered are correct", MsgBoxStyle.Exclamation, "Adding contact")
                tname.Focus()
            End If

        End If
    End Sub
    Private Sub bReset_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bReset.Click
        'Reset the contact picture
        tPicPath.Text = My.Settings.Path & "\Default\pic.jpg"
        pEditB.BringToFront()
        'Set loading image
        pEditBox.BackgroundImage = My.Resources.Loading
        pEditB.ImageLocation = My.Settings.Path & "\Default\pic.jpg"
        tPicPath.Text = My.Settings.Path & "\Default\pic.jpg"
        bclear.Enabled = True
    End Sub
    Private Sub pEditB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pEditB.Click
    End Sub

    Private Sub pEditB_LoadCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles pEditB.LoadCompleted
        pEditBox.BackgroundImage = pEditB.Image
        pEditBox.BringToFront()
    End Sub
    Private Sub bEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bEdit.Click
        'Add the values in the selected contacts into the Textboxes
        [Add] = False
        Saved = False
        Labeladd.Text = "Edit " + lName.Text + " ..."
        tname.Text = lName.Text
        tfname.Text = lFName.Text
        tmobile.Text = lMobile.Text
        tHome.Text = lHome.Text
        tother.Text = lOther.Text
        taddress.Text = lAddress.Text
        temail.Text = lEmail.Text
        tdes.Text = lDes.Text
        ' The picture panel is set up as bReset does, but straight with the contact's own picture:
        ' under Mono a PictureBox cannot start a second load while the default one still runs.
        ' bclear is disabled so an unchanged picture is not copied over itself.
        pEditB.BringToFront()
        pEditBox.BackgroundImage = My.Resources.Loading
        bclear.Enabled = False
        pEditB.ImageLocation = My.Settings.Path & "\Contacts\" + ListB.SelectedItem + "\Pic.pbp"
        tPicPath.Text = My.Settings.Path & "\Contacts\" + ListB.SelectedItem + "\Pic.pbp"
        padd.BringToFront()
        AcceptButton = bSave
        tname.Focus()

    End Sub
    Friend Sub picBox_Click(ByVal sender As Object, ByVal e As EventArgs) Handles picBox.Click
        ' Disposing first gives a new default instance, so the properties set below go onto a
        ' fresh form. bSettings and bPrint do the same.
        fView.Dispose()
        fView.picBox.BackgroundImage = picBox.BackgroundImage
        fView.lName.Text = lName.Text
        fView.ShowDialog()
    End Sub
    Private Sub bChange_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bChange.Click
        'Change Picture function
        If OpenD.ShowDialog = Windows.Forms.DialogResult.OK Then
            pEditBox.BackgroundImage = My.Resources.Loading
            pEditB.BringToFront()
            pEditB.ImageLocation = OpenD.FileName
            tPicPath.Text = OpenD.FileName
            bclear.Enabled = True
        End If
    End Sub
    Private Sub pEditBox_Click(ByVal sender As Object, ByVal e As EventArgs) Handles pEditBox.Click
        'The same method as on clicking the change button
        bChange_Click(sender, e)
    End Sub

    Private Sub tFind_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tFind.KeyDown
        'Search when ENTER is pressed
        If e.KeyCode = Keys.Enter Then
            Bgo_Click(sender, e)
        End If
    End Sub
    Private Sub tFind_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles tFind.LostFocus
        'Send the picture to the back if the find box is empty, so the tup image will appear
        'this is needed because the picture box csnt pass through other controls (tFind in this case)
        If tFind.Text = Nothing Then Tup.BringToFront()

    End Sub
    Private Sub tFind_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tFind.TextChanged
        'Detect changes on tFind text
        If tFind.Text.Length > 0 Then
            Dim search As Integer = tFind.Text.Length
            'to measure how many letters were entered into tFind textbox
            For Each item As String In ListB.Items
                'To seek if there is any item in the list begins with the entered letters on the tFind texbox
                Try
                    ' Remove keeps only the first search characters, so this is a case-insensitive
                    ' prefix match. With "an" typed, search is 2 and "Anna".Remove(2, 2) gives
                    ' "An", which matches. An item shorter than the typed text makes the count
                    ' negative, so Remove throws and the empty Catch skips that item.
                    If item.Remove(search, item.Length - search).ToLower = tFind.Text.ToLower Then
                        'Once it detected a file begin with the name that has the letters as shown in the tFind textbox, the list item will be selected and shown in the listbox

                        'Crash protection
                        ListB.SelectedItem = item
                        ' Only the first matching item in list order is selected. Selecting it
                        ' raises SelectedIndexChanged, which loads that contact's details.
                        Exit For
                    End If
                Catch ex As Exception
                End Try
            Next
        End If
        ' Enter now clicks bGO. The KeyDown handler also calls Bgo on Enter.
        AcceptButton = bGO
    End Sub

    Private Sub bDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bDelete.Click
        'Show a dialog to confirm deleting contact
        If MsgBox("Are you sure you want to delete the contact " & lName.Text & " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "Confirm delete : SoldaNix") = MsgBoxResult.Yes Then
            'Delete directory if answer is YES
            My.Computer.FileSystem.DeleteDirectory(My.Settings.Path & "\Contacts\" + ListB.SelectedItem, FileIO.DeleteDirectoryOption.DeleteAllContents)
            'Refresh lists
            bVAll_Click(sender, e)
            'Set focus again to pWelcome
            pWelcome.BringToFront()
        End If
    End Sub

    Private Sub taddress_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles taddress.TextChanged
        ' With AcceptButton cleared, Enter here does not click bSave. The other boxes set it back
        ' to bSave.
        AcceptButton = Nothing
    End Sub

    Private Sub tdes_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tdes.TextChanged
        ' Same as the address box: Enter here does not trigger bSave.
        AcceptButton = Nothing
    End Sub
    Private Sub tname_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles tname.LostFocus
        If [Add] = True Then
            If tname.Text <> Nothing Then
                If My.Computer.FileSystem.DirectoryExists(My.Settings.Path & "\Contacts\" & tname.Text) = True Then
                    MsgBox(tname.Text & " is already exists. Please enter a different name", MsgBoxStyle.Exclamation, "Calling name error")
                    ' The name gets " - 2" appended, so "Sam" becomes "Sam - 2". The new name is
                    ' checked only when the box loses focus again.
                    tname.Text = tname.Text + " - 2"
                    tname.SelectAll()
                    tname.Focus()
                End If

            End If
        End If
    End Sub

    Private Sub tname_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tname.TextChanged
        AcceptButton = bSave
    End Sub

    Private Sub tfname_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tfname.TextChanged
        AcceptButton = bSave
    End Sub



    Private Sub tmobile_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tmobile.TextChanged
        AcceptButton = bSave
    End Sub

    Private Sub tother_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tother.TextChanged, tHome.TextChanged
        AcceptButton = bSave
    End Sub



    Private Sub temail_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles temail.TextChanged
        AcceptButton = bSave
    End Sub

    Private Sub bmin_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bmin.Click
        'Minimize window 
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub bSettings_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bSettings.Click
        'Show settings form
        fSettings.Dispose()
        fSettings.ShowDialog()
    End Sub

    Private Sub bPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bPrint.Click
        'Jump to print preview and printing
        fPrintPre.Dispose()
        fPrintPre.lName.Text = lName.Text
        fPrintPre.lFName.Text = lFName.Text
        fPrintPre.lMobile.Text = lMobile.Text
        fPrintPre.lHome.Text = lHome.Text
        fPrintPre.lOther.Text = lOther.Text
        fPrintPre.lAddress.Text = lAddress.Text
        fPrintPre.lEmail.Text = lEmail.Text
        fPrintPre.lDes.Text = lDes.Text
        fPrintPre.picBox.BackgroundImage = picBox.BackgroundImage
        fPrintPre.ShowDialog()
    End Sub


    Private Sub ItemMenu_Opened(ByVal sender As Object, ByVal e As EventArgs) Handles ItemMenu.Opened

    End Sub

    Private Sub ItemMenu_Opening(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ItemMenu.Opening
        'Fix the itemmenu to make it active if the cursor was in the list and empty, the menu will not popup
        If ListB.SelectedItem = Nothing Or ListB.SelectedItem = "" Then
            menuTitle.Visible = False
            MenuEdit.Visible = False
            MenuDel.Visible = False
            MenuProp.Visible = False
            MenuPrint.Visible = False
            menusep1.Visible = False
            menusep2.Visible = False
        Else
            menuTitle.Visible = True
            MenuEdit.Visible = True
            MenuDel.Visible = True
            MenuProp.Visible = True
            MenuPrint.Visible = True
            ItemMenu.Visible = True
            menusep1.Visible = True
            menusep2.Visible = True
            ' The title uses the folder name, not the Name.pbn text.
            menuTitle.Text = ListB.SelectedItem + "'s tasks"
        End If
    End Sub

    Private Sub bResize_Click(ByVal sender As Object, ByVal e As EventArgs) Handles bResize.Click
    End Sub

    Private Sub bResize_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bResize.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        ' sys.Enabled set to False marks a press on bResize. MouseUp resizes only after such a
        ' press and then sets it back.
        sys.Enabled = False
    End Sub

    Private Sub bResize_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles bResize.MouseUp
        ' Without a matching MouseDown the release is ignored.
        If sys.Enabled = False Then
            ' The press position is kept as text and converted back to a number for the
            ' subtraction. Pressing at X 10 and releasing at X 40 widens the form by 30.
            Me.Width = Me.Width + (e.Location.X - X.Text)
            Me.Height = Me.Height + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub MenuEdit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuEdit.Click
        bEdit_Click(sender, e)
    End Sub

    Private Sub MenuPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuPrint.Click
        bPrint_Click(sender, e)
    End Sub

    Private Sub MenuDel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuDel.Click
        bDelete_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolStripMenuItem6.Click
        bAdd_Click(sender, e)
    End Sub

    Private Sub MenuAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuAdd.Click
        ToolStripMenuItem6_Click(sender, e)
    End Sub
End Class
