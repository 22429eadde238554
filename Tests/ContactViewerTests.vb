Imports System.IO
Imports Xunit
Imports Viewer = ContactViewer.My.MyProject

''' <summary>
''' Most checks run the viewer's fMain inside this process. A check that needs a real window, or a
''' second start, launches ContactViewer.exe as its own process instead.
''' </summary>
Public Class ContactViewerTests

    ''' <summary>
    ''' Sets the arguments the viewer sees, then sets the default form to Nothing so that the next
    ''' read builds a new fMain. The form shown is therefore built from the file given here, not
    ''' left over from an earlier test.
    ''' </summary>
    Private Function Open(file As String) As ContactViewer.fMain
        SetArgs(Viewer.Application, file)
        Viewer.Forms.fMain = Nothing
        Dim f = Viewer.Forms.fMain
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub ShowsTheFileTextTitledByItsName()
        Dim d = Contact(NewFolder(), "Alpha", "Mobile.pbi", "0123 456")
        Dim f = Open(Path.Combine(d, "Mobile.pbi"))
        ' The title is the file name without its extension, followed by " : Contact Viewer".
        Assert.Equal("Mobile : Contact Viewer", f.Text)
        Assert.Equal("0123 456", f.tValue.Text)
        Assert.True(f.tValue.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub ShowsAPictureFileAsThePicture()
        Dim d = Contact(NewFolder(), "Alpha")
        Picture(Path.Combine(d, "pic.pbp"), 30, 20)
        Dim f = Open(Path.Combine(d, "pic.pbp"))
        Assert.Equal("Picture : Contact Viewer", f.Text)
        Assert.False(f.tValue.Visible)
        ' The check is polled through WaitFor rather than made once. A width of 30 ties the image
        ' to the 30 by 20 picture written above.
        Assert.True(WaitFor(Function() f.pbox.BackgroundImage IsNot Nothing AndAlso f.pbox.BackgroundImage.Width = 30))
        f.Close()
    End Sub

    <Fact>
    Public Sub EditWithoutPhonebookSaysItIsNotInstalled()
        Dim d = Contact(NewFolder(), "Alpha", "Mobile.pbi", "1")
        Dim f = Open(Path.Combine(d, "Mobile.pbi"))
        ' Unlike the next test, currpath keeps its own value here, so no Phonebook.exe is found.
        ' The single message box is answered with OK, and its text is returned.
        Dim said = Answer(Sub() f.bEdit.PerformClick(), DialogResult.OK)
        Assert.Equal({"Alrotro Contact Viewer: Alrotro Phonebook is not installed"}, said)
        f.Close()
    End Sub

    <Fact>
    Public Sub EditStartsPhonebookWithTheContactsFolderName()
        Dim d = Contact(NewFolder(), "Alpha", "Mobile.pbi", "1")
        Dim f = Open(Path.Combine(d, "Mobile.pbi"))
        ' As when ContactViewer.exe runs from install/Viewer: Phonebook.exe is in the folder above.
        f.GetType().GetField("currpath", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).SetValue(f, Install)
        Dim started = Ui.Started("Phonebook.exe", Sub() f.bEdit.PerformClick())
        ' The contact is the folder that holds the opened file, so Alpha\Mobile.pbi passes Alpha,
        ' followed by a space.
        Assert.EndsWith("Phonebook.exe Alpha ", started)
        f.Close()
    End Sub

    <Fact>
    Public Sub WithoutAFileItSaysSoAndEnds()
        Using p = Start("Viewer/ContactViewer.exe")
            Dim box = Window("Contact Viewer")
            Assert.NotEqual("", box)
            ' Return answers the message box found by its title. The process must then end within
            ' ten seconds.
            Xdo("key --window " & box & " Return")
            Assert.True(p.WaitForExit(10000))
        End Using
    End Sub

    <Fact>
    Public Sub ASecondStartHandsItsFileToTheOpenWindow()
        ' Files that no test in this process opens: a form closed here can keep its window on
        ' the display until this process reads its events again, and would be found instead.
        Dim d = Contact(NewFolder(), "Alpha", "Home.pbi", "1", "Address.pbi", "2")
        Using first = Start("Viewer/ContactViewer.exe", Path.Combine(d, "Home.pbi"))
            Assert.NotEqual("", Window("Home : Contact Viewer"))
            ' The second process must exit. The first window's new title then shows that it took
            ' over Address.pbi.
            Using second = Start("Viewer/ContactViewer.exe", Path.Combine(d, "Address.pbi"))
                Assert.True(second.WaitForExit(10000))
            End Using
            Assert.NotEqual("", Window("Address : Contact Viewer"))
            Assert.False(first.HasExited)
            first.Kill()
        End Using
    End Sub
End Class
