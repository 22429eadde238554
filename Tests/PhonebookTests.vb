Imports System.IO
Imports Xunit
Imports Book = SoldaNix.My.MyProject
Imports Settings = SoldaNix.My.MySettings

''' <summary>Phonebook.exe's jobs, run in this process through its own forms and handlers.</summary>
Public Class PhonebookTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each test, so every test gets its own empty
    ''' temp folder as root, and the constructor lays out a fresh tree there.
    ''' </summary>
    Private ReadOnly root As String = NewFolder()
    Private ReadOnly contacts As String = Path.Combine(root, "Contacts")

    ''' <summary>
    ''' Settings.Default is shared by the whole process. Each test rewrites these values before it
    ''' starts, so an earlier test's saved choices cannot leak into the next one. Tests run one at a
    ''' time because the Ui module turns off parallel runs. With First and StartupNote off, the main
    ''' window opens straight to the list without the setup or the note.
    ''' </summary>
    Public Sub New()
        Directory.CreateDirectory(contacts)
        Directory.CreateDirectory(Path.Combine(root, "Default"))
        ' The default picture is 8 pixels wide. Contact pictures written by Full are 40 wide, so a
        ' width check tells which one the window shows.
        Picture(Path.Combine(root, "Default", "pic.jpg"), 8, 8)
        Settings.Default.Path = root
        Settings.Default.First = False
        Settings.Default.StartupNote = False
        Settings.Default.Picture = True
        Settings.Default.TopMost = False
    End Sub

    ''' <summary>A contact with every file that the list reads.</summary>
    Private Function Full(name As String, Optional mobile As String = "555 0100") As String
        ' Contact takes the file names and texts in pairs. Other.pbi is written empty, and the
        ' print test relies on that to see its labels hidden. Passing mobile lets the search test
        ' put the text "777 alpha" inside a contact whose name lacks it.
        Dim d = Contact(contacts, name, "Name.pbn", name, "FullName.pbi", name & " Smith", "Mobile.pbi", mobile,
                        "Home.pbi", "555 0200", "Other.pbi", "", "Address.pbi", "1 High Street", "email.pbi", name & "@example.org",
                        "Description.pbi", "a friend")
        ' Pic.pbp is a real red PNG, 40 by 30. The display tests check its width of 40, and the
        ' print test looks for its red pixels on the card.
        Picture(Path.Combine(d, "Pic.pbp"), 40, 30)
        Return d
    End Function

    ''' <summary>Starts the main window as the program does, with these arguments.</summary>
    Private Function Start(ParamArray args As String()) As SoldaNix.fMain
        ' The command line is set through the application object before the form exists, so fMain
        ' reads these arguments as if the program had been started with them.
        ' AContactNamedOnTheCommandLineOpensInTheEditPanel depends on this.
        SetArgs(Book.Application, args)
        ' Clearing the default instance makes the next read of Book.Forms.fMain build a new form.
        ' A second Start in the same test therefore runs the constructor and Load again instead of
        ' reusing the closed window.
        Book.Forms.fMain = Nothing
        Dim f = Book.Forms.fMain
        ' currpath is set before Show, so whatever Load does with it sees the install tree rather
        ' than the test runner's folder.
        f.currpath = Install
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' The selection is made inside Answer so that any dialog it raises gets the given answers. The
    ''' helper then waits until the picture box holds an image whose width is not 16, which is the
    ''' sign that this contact's load has finished.
    ''' </summary>
    Private Sub [Select](f As SoldaNix.fMain, name As String, ParamArray answers As Object())
        Answer(Sub() f.ListB.SelectedItem = name, answers)
        WaitFor(Function() f.picBox.BackgroundImage IsNot Nothing AndAlso f.picBox.BackgroundImage.Width <> 16)
    End Sub

    ''' <summary>
    ''' The items come back in the list's own order. Tests with more than one contact sort them
    ''' first, because they do not assume the listing order.
    ''' </summary>
    Private Function Items(f As SoldaNix.fMain) As String()
        Return f.ListB.Items.Cast(Of String).ToArray()
    End Function

    <Fact>
    Public Sub FirstStartCopiesTheBundledFoldersThenLaterStartsGoStraightToTheList()
        ' First=True makes the start show the initial setup dialog, in place of the constructor's
        ' value.
        Settings.Default.First = True
        Dim chosen = NewFolder()
        Dim f As SoldaNix.fMain = Nothing
        ' The one modal dialog is fInitialSetup. The action sets its private path field to the
        ' install tree through reflection, so the bundled Default folder is copied from there. It
        ' then types the chosen folder and presses OK.
        Dim said = Answer(Sub() f = Start(), New Action(Of Form)(
            Sub(setup)
                ' The program's own folder here is the install tree; the user picks chosen.
                setup.GetType().GetField("path", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(setup, Install)
                CType(setup, SoldaNix.fInitialSetup).tpath.Text = chosen
                CType(setup, SoldaNix.fInitialSetup).bOK.PerformClick()
            End Sub))
        Assert.Equal(1, said.Count)
        Assert.Contains("Select a folder as contact folder", said(0))
        ' The setup copied Default\pic.jpg and created an empty Contacts folder under the chosen
        ' path. It also saved that path and cleared First, so the list starts with 0 contacts.
        Assert.True(File.Exists(Path.Combine(chosen, "Default", "pic.jpg")))
        Assert.True(Directory.Exists(Path.Combine(chosen, "Contacts")))
        Assert.Equal(chosen, Settings.Default.Path)
        Assert.False(Settings.Default.First)
        Assert.Equal("0 contact(s) found", f.lStatus.Text)
        f.Close()

        ' Name.pbn alone is enough for a folder to be listed. The second start asks nothing,
        ' because First was cleared by the setup.
        Contact(Path.Combine(chosen, "Contacts"), "Alpha", "Name.pbn", "Alpha")
        said = Answer(Sub() f = Start())
        Assert.Empty(said)
        Assert.Equal({"Alpha"}, Items(f))
        Assert.Equal("1 contact(s) found", f.lStatus.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub AMissingContactFolderSaysSoAndRunsTheSetupAgain()
        ' With the contact folder gone, the start reports it and then opens the setup dialog
        ' again.
        Directory.Delete(contacts)
        Dim f As SoldaNix.fMain = Nothing
        ' OK dismisses the notice. The setup dialog's action recreates the folder before closing,
        ' so the start can go on. Two dialogs are recorded, in the order they opened.
        Dim said = Answer(Sub() f = Start(), DialogResult.OK, New Action(Of Form)(
            Sub(setup)
                Directory.CreateDirectory(contacts)
                setup.Close()
            End Sub))
        Assert.Equal(2, said.Count)
        Assert.Contains("could not find the contact folder", said(0))
        Assert.Contains("Select a folder as contact folder", said(1))
        f.Close()
    End Sub

    <Fact>
    Public Sub ViewAllAndClearListFromTheButtonsAndTheMenu()
        Full("Alpha") : Full("Beta")
        Dim f = Start()
        Assert.Equal({"Alpha", "Beta"}, Items(f).OrderBy(Function(s) s).ToArray())
        ' Raise calls each handler by name with the form as sender, just as the button or menu
        ' item would. Clearing and viewing all are each checked once from a button and once from
        ' the menu.
        Raise(f, "bCList_Click")
        Assert.Empty(Items(f))
        Raise(f, "bVAll_Click")
        Assert.Equal(2, Items(f).Length)
        Raise(f, "ToolStripMenuItem2_Click")
        Assert.Empty(Items(f))
        Raise(f, "ToolStripMenuItem1_Click")
        Assert.Equal("2 contact(s) found", f.lStatus.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub SelectingAContactShowsEveryFieldAndItsPicture()
        Full("Alpha")
        Dim f = Start()
        [Select](f, "Alpha")
        ' All the labels are compared in one array, so a failure shows every field at once. Other
        ' is left out because Full writes it empty.
        Assert.Equal({"Alpha", "Alpha Smith", "555 0100", "555 0200", "1 High Street", "Alpha@example.org", "a friend"},
                     {f.lName.Text, f.lFName.Text, f.lMobile.Text, f.lHome.Text, f.lAddress.Text, f.lEmail.Text, f.lDes.Text})
        ' A width of 40 is the contact's own Pic.pbp, not the 8-wide default picture.
        Assert.Equal(40, f.picBox.BackgroundImage.Width)
        f.Close()
    End Sub

    <Fact>
    Public Sub AContactMissingAFileAsksToUpdate()
        Full("Alpha")
        ' Removing one of the files that the list reads makes the contact incomplete.
        File.Delete(Path.Combine(contacts, "Alpha", "Home.pbi"))
        Dim f = Start()
        ' The selection is set directly, and No declines the update. Answer records the dialog as
        ' its title, ": ", then its message text.
        Dim said = Answer(Sub() f.ListB.SelectedItem = "Alpha", DialogResult.No)
        Assert.Equal({"Contact update: This contact information is invalid or in an earlier version." & vbCrLf & "Do you want to update?"}, said)
        f.Close()
    End Sub

    <Fact>
    Public Sub SearchFindsExactNamesPartsOfNamesAndTextInsideContacts()
        ' Beta's mobile "777 alpha" contains "pha" while its name does not. A search for "pha" can
        ' therefore reach Beta only through the text inside its files.
        Full("Alpha") : Full("Alphabet") : Full("Beta", "777 alpha") : Full("Gamma")
        Dim f = Start()
        f.tFind.Text = "Gamma"
        f.bGO.PerformClick()
        Assert.Equal({"Gamma"}, Items(f))
        f.tFind.Text = "pha"
        f.bGO.PerformClick()
        ' Alpha and Alphabet match on part of their names, and Beta matches through its mobile
        ' file, so the status counts 3.
        Assert.Equal({"Alpha", "Alphabet", "Beta"}, Items(f).OrderBy(Function(s) s).ToArray())
        Assert.Equal("3 contact(s) found", f.lStatus.Text)
        f.tFind.Text = "777"
        f.bGO.PerformClick()
        Assert.Equal({"Beta"}, Items(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub TypingSelectsTheFirstNameThatStartsWithTheText()
        Full("Alpha") : Full("Beta") : Full("Bravo")
        Dim f = Start()
        ' No GO button is pressed: changing the text alone moves the selection. The lowercase "b"
        ' matching a name that starts with "B" shows the match ignores case. The first such item
        ' is taken in list order, because Beta and Bravo may be listed either way.
        f.tFind.Text = "b"
        Assert.Equal(Items(f).First(Function(s) s.StartsWith("B")), f.ListB.SelectedItem)
        f.tFind.Text = "BR"
        ' "BR" narrows the match to Bravo only.
        Assert.Equal("Bravo", f.ListB.SelectedItem)
        f.Close()
    End Sub

    <Fact>
    Public Sub ClickingThePictureShowsItLargeWithTheName()
        Full("Alpha")
        Dim f = Start()
        [Select](f, "Alpha")
        Dim shown As Image = Nothing, name As String = Nothing
        ' picBox_Click is called directly. The fView dialog's picture and name are read before the
        ' action closes it.
        Dim said = Answer(Sub() f.picBox_Click(f.picBox, EventArgs.Empty), New Action(Of Form)(
            Sub(view)
                shown = CType(view, SoldaNix.fView).picBox.BackgroundImage
                name = CType(view, SoldaNix.fView).lName.Text
                view.Close()
            End Sub))
        Assert.Equal(1, said.Count)
        Assert.Equal(40, shown.Width)
        Assert.Equal("Alpha", name)
        f.Close()
    End Sub

    <Fact>
    Public Sub PrintHidesEmptyFieldsAndPrintsTheCardToAFile()
        Full("Alpha")
        Dim f = Start()
        [Select](f, "Alpha")
        Dim output = Path.Combine(root, "card.png")
        Dim hidden As Boolean, shown As Boolean
        ' Checking chkFile and naming a file makes the card print to card.png instead of a
        ' printer. The empty Other field hides both of its labels, while Mobile, which has text,
        ' stays shown.
        Answer(Sub() f.bPrint.PerformClick(), Work(Of SoldaNix.fPrintPre)(
            Sub(p)
                hidden = p.lOther.Visible OrElse p.lOther2.Visible
                shown = p.lMobile.Visible
                p.chkFile.Checked = True
                p.tPFName.Text = output
                p.bPrint.PerformClick()
            End Sub))
        Assert.False(hidden)
        Assert.True(shown)
        ' The card's texts (dark) and the contact's picture (red) are drawn, not only its background.
        Using card As New Bitmap(output)
            ' Every pixel of the saved card is listed. Dark pixels come from the drawn texts, and
            ' strong red can only come from the red Pic.pbp.
            Dim colours = From x In Enumerable.Range(0, card.Width), y In Enumerable.Range(0, card.Height) Select card.GetPixel(x, y)
            Assert.Contains(colours, Function(c) c.R < 80 AndAlso c.G < 80 AndAlso c.B < 80)
            Assert.Contains(colours, Function(c) c.R > 200 AndAlso c.G < 60 AndAlso c.B < 60)
        End Using
        f.Close()
    End Sub

    <Fact>
    Public Sub PrintingToThePrinterGivesAPdfAndAFailedPrintSaysSo()
        Full("Alpha")
        Dim f = Start()
        [Select](f, "Alpha")
        ' The PDF printer files each page in ~/PDF of the printing user's account.
        Dim printed = Path.Combine(File.ReadAllLines("/etc/passwd").First(Function(l) l.StartsWith(Environment.UserName & ":")).Split(":"c)(5), "PDF")
        ' The PDFs already present are counted first, so that only a new file passes the check
        ' below.
        Dim before = If(Directory.Exists(printed), Directory.GetFiles(printed, "*.pdf").Length, 0)
        ' The preview form's action presses Print. The trailing OK is used only if a second dialog
        ' opens, and the count of 1 shows that none did.
        Dim said = Answer(Sub() f.bPrint.PerformClick(), Work(Of SoldaNix.fPrintPre)(Sub(p) p.bPrint.PerformClick()), DialogResult.OK)
        Assert.Equal(1, said.Count)
        ' The wait allows up to 20 seconds for the printer to write the file.
        Assert.True(WaitFor(Function() Directory.Exists(printed) AndAlso Directory.GetFiles(printed, "*.pdf").Length > before, 20000))
        ' A picture file without a name cannot be written.
        said = Answer(Sub() f.bPrint.PerformClick(), Work(Of SoldaNix.fPrintPre)(
            Sub(p)
                p.chkFile.Checked = True
                p.tPFName.Text = ""
                p.bPrint.PerformClick()
            End Sub), DialogResult.OK)
        Assert.Equal("Alrotro Contact Printer: Could not print this contact", said(1))
        f.Close()
    End Sub

    <Fact>
    Public Sub PreviewShowsTheCard()
        Full("Alpha")
        Dim f = Start()
        [Select](f, "Alpha")
        ' Pressing Preview opens a preview dialog as said(1). Its entry starts with ": " because
        ' that dialog's title is empty and its first text is the page number.
        Dim said = Answer(Sub() f.bPrint.PerformClick(), Work(Of SoldaNix.fPrintPre)(Sub(p) p.bPre.PerformClick()), DialogResult.OK, DialogResult.OK)
        Assert.StartsWith(": Page 1", said(1))
        Assert.DoesNotContain(said, Function(s) s.Contains("No printers are installed."))
        f.Close()
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramsDetails()
        Dim f = Start()
        Dim about As SoldaNix.fAbout = Nothing
        ' The About dialog fills lSize after it opens, so the action waits for the ": " prefix
        ' before closing it. Otherwise the size assert could read an empty label.
        Answer(Sub() Raise(f, "ToolStripMenuItem5_Click"), New Action(Of Form)(
            Sub(a)
                about = a
                WaitFor(Function() about.lSize.Text.StartsWith(": "))
                a.Close()
            End Sub))
        Assert.Equal(": Alrotro Phonebook", about.lProduct.Text)
        Assert.Equal(": 2.0.0.0", about.lVersion.Text)
        Assert.Equal("© 2009-2010. A. N. Author. All rights reserved.", about.lcopyright.Text)
        Assert.StartsWith("A contact book", about.lDes.Text)
        ' The size is a number followed by one of four units, for example ": 1.5 MB".
        Assert.Matches("^: [0-9.]+ (Bytes|KB|MB|GB)$", about.lSize.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub WhatsNewShowsAtStartWhenSetAndFromTheMenu()
        ' With StartupNote on, the start shows the What's new note from the startup timer. Waiting
        ' until that timer stops makes the note fall inside this Answer call.
        Settings.Default.StartupNote = True
        Dim f As SoldaNix.fMain = Nothing
        Dim said = Answer(Sub()
                              f = Start()
                              WaitFor(Function() Not f.tmrStartup.Enabled)
                          End Sub, DialogResult.OK)
        Assert.Single(said)
        Assert.StartsWith("What's new", said(0))
        ' The menu shows the same note again, as exactly one dialog.
        said = Answer(Sub() Raise(f, "ToolStripMenuItem8_Click"), DialogResult.OK)
        Assert.StartsWith("What's new", said.Single())
        f.Close()
    End Sub

    <Fact>
    Public Sub AContactNamedOnTheCommandLineOpensInTheEditPanel()
        Full("Alpha") : Full("Beta")
        ' A contact name given as the start argument opens that contact in the edit panel with its
        ' fields filled in.
        Dim f = Start("Beta")
        Assert.Equal("Beta", f.tname.Text)
        Assert.Equal("Beta Smith", f.tfname.Text)
        Assert.Equal("Edit Beta ...", f.Labeladd.Text)
        ' A child index of 0 means the add panel is in front of its siblings.
        Assert.Equal(0, f.padd.Parent.Controls.GetChildIndex(f.padd))
        ' The expected path is built with backslashes on top of root.
        Assert.Equal(root & "\Contacts\Beta\Pic.pbp", f.tPicPath.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub TheWindowMovesAndResizes()
        Dim f = Start()
        ' Drag presses the mouse at (10, 10) and releases it 40 further right, so the window's
        ' left edge moves by 40.
        Dim left = f.Left, width = f.Width
        Drag(f, 40)
        Assert.Equal(left + 40, f.Left)
        ' The resize grip is pressed at x 5 and released at x 35, so the width grows by 30.
        Raise(f, "bResize_MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Raise(f, "bResize_MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 35, 5, 0))
        Assert.Equal(width + 30, f.Width)
        f.Close()
    End Sub

    <Fact>
    Public Sub ClosingWithAnUnsavedContactAsks()
        Dim f = Start()
        ' A name typed into a new contact that has not been saved makes Close ask first. Yes is
        ' the answer given.
        f.bAdd.PerformClick()
        f.tname.Text = "Delta"
        Dim said = Answer(Sub() f.bClose.PerformClick(), DialogResult.Yes)
        Assert.Equal({"Contact not saved: The contact Delta is not saved. Do you want to continue editing save?"}, said)
        f.Close()
    End Sub

    Private Function Folder(name As String) As String
        Return Path.Combine(contacts, name)
    End Function

    <Fact>
    Public Sub AddingAContactWritesItsFilesAndPictureAndItThenShows()
        Dim f = Start()
        ' This menu item opens the add panel, just as bAdd does.
        Raise(f, "ToolStripMenuItem6_Click")
        f.tname.Text = "Delta" : f.tfname.Text = "Delta Jones" : f.tmobile.Text = "1" : f.tHome.Text = "2"
        f.tother.Text = "3" : f.taddress.Text = "4 Low Road" : f.temail.Text = "d@example.org" : f.tdes.Text = "new"
        ' A save of a valid new contact raises no dialog at all.
        Assert.Empty(Answer(Sub() f.bSave.PerformClick()))
        ' A new contact gets a byte-for-byte copy of the Default picture as its Pic.pbp.
        Assert.Equal(File.ReadAllBytes(Path.Combine(root, "Default", "pic.jpg")), File.ReadAllBytes(Path.Combine(Folder("Delta"), "Pic.pbp")))
        ' Selecting the new contact raises no dialog, so all eight of its files were written.
        Assert.Empty(Answer(Sub() [Select](f, "Delta")))
        Assert.Equal({"Delta", "Delta Jones", "1", "2", "3", "4 Low Road", "d@example.org", "new"},
                     {f.lName.Text, f.lFName.Text, f.lMobile.Text, f.lHome.Text, f.lOther.Text, f.lAddress.Text, f.lEmail.Text, f.lDes.Text})
        f.Close()
    End Sub

    <Fact>
    Public Sub AddingRefusesAnEmptyOrExistingNameAndLeavingAnExistingNameAppendsTwo()
        Full("Alpha")
        Dim f = Start()
        f.bAdd.PerformClick()
        Dim refused = "Adding contact: Please check the details you entered are correct"
        ' With no name typed, Save is refused with a single message.
        Assert.Equal({refused}, Answer(Sub() f.bSave.PerformClick(), DialogResult.OK))
        f.tname.Text = "Alpha"
        f.tfname.Text = "Other Alpha"
        ' A name that is already taken is refused with the same message. Two OKs are supplied, and
        ' only the first entry is checked.
        Assert.Equal(refused, Answer(Sub() f.bSave.PerformClick(), DialogResult.OK, DialogResult.OK)(0))
        ' Alpha's files keep their first contents, so the refused save wrote nothing over them.
        Assert.Equal("Alpha Smith", File.ReadAllText(Path.Combine(Folder("Alpha"), "FullName.pbi")))
        f.bAdd.PerformClick()
        f.tname.Text = "Alpha"
        ' Moving focus off the name field checks the name. A taken name is reported and then
        ' changed to "Alpha - 2".
        Assert.Equal({"Calling name error: Alpha is already exists. Please enter a different name"}, Answer(Sub() f.tfname.Focus(), DialogResult.OK))
        Assert.Equal("Alpha - 2", f.tname.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub EditingSavesTheFieldsRenamesTheFolderAndCopiesThePictureOnlyWhenChangedOrReset()
        Full("Alpha")
        Dim f = Start()
        ' A rename moves the folder Alpha to Alfa and writes the new name into Name.pbn. The
        ' edited mobile is saved and the display label follows.
        [Select](f, "Alpha")
        f.bEdit.PerformClick()
        f.tname.Text = "Alfa" : f.tmobile.Text = "999"
        f.bSave.PerformClick()
        Assert.False(Directory.Exists(Folder("Alpha")))
        Assert.Equal("999", File.ReadAllText(Path.Combine(Folder("Alfa"), "Mobile.pbi")))
        Assert.Equal("Alfa", File.ReadAllText(Path.Combine(Folder("Alfa"), "Name.pbn")))
        Assert.Equal("Alfa", f.lName.Text)
        ' The contact keeps its own picture through the rename. It is not replaced by the Default
        ' copy.
        Dim own = File.ReadAllBytes(Path.Combine(Folder("Alfa"), "Pic.pbp"))
        Assert.NotEqual(File.ReadAllBytes(Path.Combine(root, "Default", "pic.jpg")), own)

        ' Pause lets the message loop settle between steps, at a user's pace.
        Pause()
        f.bEdit.PerformClick()
        f.tmobile.Text = "cancelled"
        ' Cancel discards the typed mobile, so the file still holds 999.
        f.bCancel.PerformClick()
        Assert.Equal("999", File.ReadAllText(Path.Combine(Folder("Alfa"), "Mobile.pbi")))

        f.bEdit.PerformClick()
        Pause()
        ' Reset puts the Default picture back, and Save copies it over Pic.pbp.
        f.bReset.PerformClick()
        f.bSave.PerformClick()
        Assert.Equal(File.ReadAllBytes(Path.Combine(root, "Default", "pic.jpg")), File.ReadAllBytes(Path.Combine(Folder("Alfa"), "Pic.pbp")))

        ' Another contact's name is refused, and neither contact changes.
        Full("Beta")
        f.bVAll.PerformClick()
        [Select](f, "Alfa")
        f.bEdit.PerformClick()
        f.tname.Text = "Beta"
        ' A rename onto another contact's name is refused, and both folders keep their files.
        Assert.Equal({"Adding contact: Please check the details you entered are correct"}, Answer(Sub() f.bSave.PerformClick(), DialogResult.OK))
        Assert.Equal("999", File.ReadAllText(Path.Combine(Folder("Alfa"), "Mobile.pbi")))
        Assert.Equal("Beta", File.ReadAllText(Path.Combine(Folder("Beta"), "Name.pbn")))
        f.Close()
    End Sub

    <Fact>
    Public Sub ThePictureIsChangedThroughTheFileDialog()
        Full("Alpha")
        Dim chosen = Path.Combine(root, "new.png")
        ' The chosen picture is 12 by 34, so its bytes differ from the contact's own picture.
        Picture(chosen, 12, 34)
        Dim f = Start()
        [Select](f, "Alpha")
        f.bEdit.PerformClick()
        Pause()
        ' bChange opens a file dialog, which ChooseFile answers by typing the path and pressing
        ' Open. The path is shown in tPicPath, and Save copies that file's bytes.
        Answer(Sub() f.bChange.PerformClick(), ChooseFile(chosen))
        Assert.Equal(chosen, f.tPicPath.Text)
        f.bSave.PerformClick()
        Assert.Equal(File.ReadAllBytes(chosen), File.ReadAllBytes(Path.Combine(Folder("Alpha"), "Pic.pbp")))
        f.Close()
    End Sub

    <Fact>
    Public Sub DeletingAsksFirst()
        Full("Alpha") : Full("Beta")
        Dim f = Start()
        [Select](f, "Alpha")
        ' Answering No to the confirmation keeps the folder.
        Assert.Equal({"Confirm delete : SoldaNix: Are you sure you want to delete the contact Alpha ?"}, Answer(Sub() f.bDelete.PerformClick(), DialogResult.No))
        Assert.True(Directory.Exists(Folder("Alpha")))
        ' The context menu deletes too. After Yes the folder is removed and the list shows only
        ' Beta.
        Answer(Sub() Raise(f, "MenuDel_Click"), DialogResult.Yes)
        Assert.False(Directory.Exists(Folder("Alpha")))
        Assert.Equal({"Beta"}, Items(f))
        f.Close()
    End Sub

    <Fact>
    Public Sub PropertiesShowTheContactsDetailsSizesAndHiddenFlag()
        Full("Alpha")
        ' Pic.pbp is replaced by 3000 zero bytes. Alpha's text files add 70 bytes, so the folder
        ' is 3070 / 1024 = 2.998 KB. The picture alone is 3000 / 1024 = 2.9296..., shown as 2.929
        ' KB.
        File.WriteAllBytes(Path.Combine(Folder("Alpha"), "Pic.pbp"), New Byte(3000 - 1) {})
        Full("Beta")
        ' 1572864 bytes is exactly 1.5 MB, shown as "1.5 MB". Beta's text files add 67 bytes, so
        ' the folder is 1572931 bytes, shown as "1.500 MB".
        File.WriteAllBytes(Path.Combine(Folder("Beta"), "Pic.pbp"), New Byte(1572864 - 1) {})
        Dim f = Start()
        Dim shown As New List(Of String)
        ' The same answer serves both openings. It records the full name, location, two sizes,
        ' creation time and hidden flag, then checks Hidden and presses OK.
        Dim read = Work(Of SoldaNix.fProp)(Sub(p)
                                               shown.AddRange({p.lfname.Text, p.llocation.Text, p.lFsize.Text, p.lpsize.Text, p.lcreated.Text, p.chkHid.Checked.ToString()})
                                               p.chkHid.Checked = True
                                               p.bOK.PerformClick()
                                           End Sub)
        f.ListB.SelectedItem = "Alpha"
        Answer(Sub() Raise(f, "MenuProp_Click"), read)
        Assert.Equal({"Alpha Smith", root & "\Contacts\Alpha", "2.998 KB", "2.929 KB"}, shown.Take(4))
        ' The creation time is compared with the folder's own time, formatted the same way.
        Assert.Equal(Directory.GetCreationTime(Folder("Alpha")).ToString(), shown(4))
        shown.Clear()
        f.ListB.SelectedItem = "Beta"
        ' Double-clicking the list opens the properties as the menu does.
        Answer(Sub() Raise(f, "ListB_DoubleClick"), read)
        Assert.Equal({"1.500 MB", "1.5 MB"}, shown.Skip(2).Take(2))
        f.Close()
    End Sub

    <Fact>
    Public Sub SettingsChangeTheDefaultPictureAndSaveTheChecksThatTheMainWindowFollows()
        Full("Alpha")
        Dim chosen = Path.Combine(root, "default.png")
        Picture(chosen, 20, 20)
        Dim f = Start()
        Dim seen As New List(Of String)
        ' The answers follow the order the dialogs open: the settings dialog first, then the file
        ' dialog opened by pEditBox_Click. ChooseFile picks the new default picture there.
        Answer(Sub() f.bSettings.PerformClick(),
               Work(Of SoldaNix.fSettings)(Sub(s)
                                               seen.Add(s.tdefault.Text)
                                               s.chktop.Checked = True : s.chkPicture.Checked = False : s.chkWhat.Checked = True
                                               Raise(s, "pEditBox_Click")
                                               s.bOK.PerformClick()
                                           End Sub),
               ChooseFile(chosen))
        ' The chosen file is copied over Default\pic.jpg.
        Assert.Equal(File.ReadAllBytes(chosen), File.ReadAllBytes(Path.Combine(root, "Default", "pic.jpg")))
        ' Reload reads the settings back from storage, so these asserts show that OK saved them
        ' rather than only setting them in memory.
        Settings.Default.Reload()
        Assert.True(Settings.Default.TopMost)
        Assert.False(Settings.Default.Picture)
        Assert.True(Settings.Default.StartupNote)
        ' The open main window follows the new choices at once: its picture is hidden and it stays
        ' on top.
        Assert.False(f.picBox.Visible)
        Assert.True(f.TopMost)
        Assert.Equal(root & "\Default\pic.jpg", seen(0))

        Answer(Sub() Raise(f, "ToolStripMenuItem4_Click"),
               Work(Of SoldaNix.fSettings)(Sub(s)
                                               ' Bde fills the default picture path and the checks
                                               ' with their restored values. Cancel then closes
                                               ' without saving.
                                               s.Bde.PerformClick()
                                               seen.Add(s.tdefault.Text & " " & s.chkPicture.Checked & s.chktop.Checked)
                                               s.bCancel.PerformClick()
                                           End Sub))
        ' Restore points at the picture bundled beside the program (here, the test runner's).
        Assert.Equal(Path.GetDirectoryName(Application.ExecutablePath) & "\Default\pic.jpg TrueFalse", seen(1))

        ' The next start takes keep on top and show picture from the saved settings.
        f.Close()
        ' Reload before restarting makes the new window read only what was saved, which the
        ' cancelled dialog did not change.
        Settings.Default.Reload()
        f = Start()
        Assert.True(f.TopMost)
        Assert.False(f.picBox.Visible)
        Answer(Sub() f.bSettings.PerformClick(),
               Work(Of SoldaNix.fSettings)(Sub(s)
                                               s.chktop.Checked = False : s.chkPicture.Checked = True
                                               ' A drag by the window's surface chooses no picture.
                                               Drag(s, 40)
                                               s.bOK.PerformClick()
                                           End Sub))
        Assert.False(f.TopMost)
        Assert.True(f.picBox.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub ChangingTheFolderMovesEveryContactAndTheDefaultPicture()
        Full("Alpha") : Full("Beta")
        Dim target = NewFolder()
        Dim f = Start()
        Dim moving As Boolean, shown As String = Nothing
        ' bFChange in settings opens fSetup. fSetup's own bFChange opens the folder dialog, which
        ' ChooseFolder answers by setting the path on fSetup's FolderD, found among the open
        ' forms. OK in fSetup then starts the move.
        Answer(Sub() f.bSettings.PerformClick(),
               Work(Of SoldaNix.fSettings)(Sub(s)
                                               s.bFChange.PerformClick()
                                               ' This line runs only after fSetup has closed,
                                               ' because bFChange shows it modally. tpath therefore
                                               ' already holds the new folder.
                                               shown = s.tpath.Text
                                               ' A drag and OK after the move choose no picture.
                                               Drag(s, 40)
                                               s.bOK.PerformClick()
                                           End Sub),
               Work(Of SoldaNix.fSetup)(Sub(s)
                                            s.bFChange.PerformClick()
                                            s.bOK.PerformClick()
                                            moving = s.GRMove.Visible
                                        End Sub),
               ChooseFolder(Function() CType(Application.OpenForms("fSetup"), SoldaNix.fSetup).FolderD, target))
        Assert.True(moving)
        Assert.Equal(target, shown)
        ' Every contact and the Default picture moved to the target, the old Contacts folder is
        ' gone, and the path was saved.
        Assert.Equal(target, Settings.Default.Path)
        Assert.True(File.Exists(Path.Combine(target, "Contacts", "Alpha", "Name.pbn")))
        Assert.True(File.Exists(Path.Combine(target, "Contacts", "Beta", "Pic.pbp")))
        Assert.True(File.Exists(Path.Combine(target, "Default", "pic.jpg")))
        Assert.False(Directory.Exists(contacts))

        ' A move that fails (here, the Default folder is gone) says so and keeps the folder.
        Directory.Delete(Path.Combine(target, "Default"), True)
        ' The answers match the order of the dialogs: settings, fSetup, the folder dialog, then OK
        ' for the error message. That message is the fourth entry, said(3).
        Dim said = Answer(Sub() f.bSettings.PerformClick(),
               Work(Of SoldaNix.fSettings)(Sub(s)
                                               s.bFChange.PerformClick()
                                               s.Close()
                                           End Sub),
               Work(Of SoldaNix.fSetup)(Sub(s)
                                            s.bFChange.PerformClick()
                                            s.bOK.PerformClick()
                                        End Sub),
               ChooseFolder(Function() CType(Application.OpenForms("fSetup"), SoldaNix.fSetup).FolderD, NewFolder()),
               DialogResult.OK)
        Assert.StartsWith("Contact folder: ", said(3))
        ' The saved path is still the target, so the failed move left the setting as it was.
        Settings.Default.Reload()
        Assert.Equal(target, Settings.Default.Path)
        f.Close()
    End Sub

    <Fact>
    Public Sub AnOldContactIsConvertedAndThenShows()
        ' The old layout has no Name.pbn, uses the older names Full.pbi, Add.pbi and Des.pbi, and
        ' keeps its picture as Pic.jpg, 25 wide.
        Dim old = Contact(contacts, "Omega", "Mobile.pbi", "42", "Full.pbi", "Omega Old", "Add.pbi", "Old Street", "Des.pbi", "old friend")
        Picture(Path.Combine(old, "Pic.jpg"), 25, 25)
        Dim f = Start()
        ' Yes accepts the update, and the conversion dialog's OK runs it. Two dialogs are
        ' recorded.
        Dim said = Answer(Sub() f.ListB.SelectedItem = "Omega", DialogResult.Yes, Work(Of SoldaNix.fConvert)(Sub(c) c.bOK.PerformClick()))
        Assert.Equal(2, said.Count)
        ' After conversion the folder holds exactly the current file set. No old-named file is
        ' left.
        Assert.Equal({"Name.pbn", "FullName.pbi", "Mobile.pbi", "Home.pbi", "Other.pbi", "Address.pbi", "email.pbi", "Description.pbi", "Pic.pbp"}.OrderBy(Function(s) s),
                     Directory.GetFiles(old).Select(Function(p) Path.GetFileName(p)).OrderBy(Function(s) s))
        ' Clearing the selection first makes the next Select a real change, so the converted
        ' contact is loaded again.
        f.ListB.SelectedItem = Nothing
        Assert.Empty(Answer(Sub() [Select](f, "Omega")))
        Assert.Equal({"Omega", "Omega Old", "Old Street", "old friend"}, {f.lName.Text, f.lFName.Text, f.lAddress.Text, f.lDes.Text})
        ' A width of 25 shows the converted picture is the old Pic.jpg.
        Assert.Equal(25, f.picBox.BackgroundImage.Width)
        f.Close()
    End Sub

    <Fact>
    Public Sub HelpStartsTheHelpProgramWithItsSwitch()
        Dim f = Start()
        ' Started catches the new Help.exe process, ends it and returns its command line. The
        ' trailing space appears because the NUL separators in /proc/<id>/cmdline become spaces.
        Assert.EndsWith("Help.exe /Main ", Ui.Started("Help.exe", Sub() f.bHelp.PerformClick()))
        Dim line As String = Nothing
        Answer(Sub() f.bSettings.PerformClick(),
               Work(Of SoldaNix.fSettings)(Sub(s)
                                               ' F1 pressed in the settings dialog starts help with
                                               ' the /Settings switch instead of /Main.
                                               line = Ui.Started("Help.exe", Sub() Raise(s, "fSettings_KeyDown", New KeyEventArgs(Keys.F1)))
                                               s.Close()
                                           End Sub))
        Assert.EndsWith("Help.exe /Settings ", line)
        f.Close()
    End Sub
End Class
