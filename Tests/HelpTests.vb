Imports System.IO
Imports System.Reflection
Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports Xunit
Imports Help = Help_Desk.My.MyProject

''' <summary>Help.exe's jobs, run in this process through its own form and handlers.</summary>
Public Class HelpTests

    ''' <summary>
    ''' Mono's WebBrowser has no engine here; this records what it is told to do in its place,
    ''' as the engine behind the browser's host and navigation interfaces.
    ''' </summary>
    Private Class Engine
        Inherits RealProxy

        ''' <summary>
        ''' One list is shared by the test and by every engine made for a navigation interface, so
        ''' all recorded calls land in one place.
        ''' </summary>
        Private ReadOnly visited As List(Of String)

        Public Sub New(type As Type, visited As List(Of String))
            MyBase.New(type)
            Me.visited = visited
        End Sub

        ''' <summary>
        ''' Every call made on the transparent proxy arrives here. get_Navigation hands back a
        ''' second engine for the interface it returns. Any INavigation call is recorded as its name
        ''' plus its first argument, such as "Reload None". All other calls do nothing.
        ''' </summary>
        Public Overrides Function Invoke(msg As IMessage) As IMessage
            Dim [call] = CType(msg, IMethodCallMessage)
            Dim method = CType([call].MethodBase, MethodInfo)
            Dim result As Object = Nothing
            If method.Name = "get_Navigation" Then
                result = New Engine(method.ReturnType, visited).GetTransparentProxy()
            ElseIf method.DeclaringType.Name = "INavigation" Then
                visited.Add(method.Name & If([call].ArgCount > 0, " " & [call].GetArg(0).ToString(), ""))
            End If
            ' A value-type result cannot be Nothing, so its default is returned, such as False for
            ' a Boolean. Void counts as a value type but has no instance, so it is excluded.
            If result Is Nothing AndAlso method.ReturnType.IsValueType AndAlso method.ReturnType IsNot GetType(Void) Then
                result = Activator.CreateInstance(method.ReturnType)
            End If
            ' No out arguments are passed back, and the caller's call context is kept.
            Return New ReturnMessage(result, Nothing, 0, [call].LogicalCallContext, [call])
        End Function
    End Class

    Private ReadOnly pages As String = Path.Combine(Install, "Help Desk")
    ''' <summary>
    ''' xUnit builds a new HelpTests for each test, so each test starts with an empty list.
    ''' </summary>
    Private ReadOnly visited As New List(Of String)

    ''' <summary>Starts the help window as Help.exe does, with these arguments.</summary>
    Private Function Start(ParamArray args As String()) As Help_Desk.fMain
        SetArgs(Help.Application, args)
        Help.Forms.fMain = Nothing
        Dim f = Help.Forms.fMain
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' currPath and the browser's engine are both set before Show. The form then finds its
        ' pages in the installed Help Desk folder, and the navigation made during load is
        ' recorded.
        f.GetType().GetField("currPath", flags).SetValue(f, pages)
        Dim host = GetType(WebBrowserBase).GetField("webHost", flags)
        host.SetValue(f.web, New Engine(host.FieldType, visited).GetTransparentProxy())
        f.Show()
        Return f
    End Function

    Private Function Page(name As String) As String
        ' Fails if the page is absent, then returns the record that a navigation to it leaves. For
        ' example, About.htm gives "Go <pages>\About.htm". A name that starts with / keeps its
        ' slash, with no backslash added.
        Assert.True(File.Exists(Path.Combine(pages, name.TrimStart("/"c))), name & " is missing")
        Return "Go " & pages & If(name.StartsWith("/"), "", "\") & name
    End Function

    <Theory>
    <InlineData("/Main", "MainWindow.htm")>
    <InlineData("/About", "About.htm")>
    <InlineData("/Start", "Start.htm")>
    <InlineData("/Convert", "FAQ.htm")>
    <InlineData("/Print", "HowTo.htm")>
    <InlineData("/Prop", "Properties.htm")>
    <InlineData("/Settings", "Settings.htm")>
    <InlineData("/Viewer", "ImageViewer.htm")>
    <InlineData("/WhatsNew", "WhatsNew.htm")>
    Public Sub EachSwitchOpensItsPage(switch As String, name As String)
        Dim f = Start(switch)
        ' Each switch loads the index first and then its own page; for example, /Convert opens
        ' FAQ.htm.
        Assert.Equal({Page("index.htm"), Page(name)}, visited)
        f.Close()
    End Sub

    <Fact>
    Public Sub WithoutASwitchTheIndexShowsAndSearchOpensTheSearchTab()
        Dim f = Start()
        Assert.Equal({Page("index.htm")}, visited)
        f.Close()
        visited.Clear()
        f = Start("/Search")
        Assert.Equal({Page("index.htm")}, visited)
        ' /Search opens no page of its own but selects the second tab.
        Assert.Equal(1, f.tabC.SelectedIndex)
        f.Close()
    End Sub

    <Fact>
    Public Sub EveryTopicOpensAPageThatIsThere()
        Dim f = Start()
        Dim all As New List(Of TreeNode)
        ' Collects every node at every depth, each parent before its children.
        Dim walk As Action(Of TreeNodeCollection) = Sub(nodes)
                                                        For Each n As TreeNode In nodes
                                                            all.Add(n)
                                                            walk(n.Nodes)
                                                        Next
                                                    End Sub
        walk(f.TreeV.Nodes)
        ' Only nodes with a Tag name a page. Selecting one must open exactly that page and nothing
        ' else.
        For Each n In all.Where(Function(x) x.Tag IsNot Nothing)
            visited.Clear()
            f.TreeV.SelectedNode = n
            Assert.Equal({Page(n.Tag.ToString())}, visited)
        Next
        visited.Clear()
        f.TreeV.SelectedNode = all.Single(Function(x) x.Text = "Updates")
        ' The Updates topic opens a web address instead, and only its last navigation is checked.
        Assert.Equal("Go http://updates.example/phonebook.php", visited.Last())
        f.Close()
    End Sub

    <Fact>
    Public Sub SearchListsThePagesThatHoldTheWordsAndOpensTheOneChosen()
        Dim f = Start("/Search")
        Assert.False(f.bSearch.Enabled)
        f.tFind.Text = "PICTURE"
        Assert.True(f.bSearch.Enabled)
        Assert.Same(f.bSearch, f.AcceptButton)
        f.bSearch.PerformClick()
        ' The expected pages are every .htm file that holds the word in any case, named without
        ' extension. Both sides are sorted, so order does not matter.
        Dim expected = Directory.GetFiles(pages, "*.htm").Where(Function(p) File.ReadAllText(p).ToLower().Contains("picture")).Select(Function(p) Path.GetFileNameWithoutExtension(p))
        Assert.Equal(expected.OrderBy(Function(s) s), f.ListB.Items.Cast(Of String).OrderBy(Function(s) s))
        Assert.InRange(f.ListB.Items.Count, 2, 10)
        visited.Clear()
        f.ListB.SelectedItem = "Settings"
        Assert.Equal({Page("/Settings.htm")}, visited)

        f.tFind.Text = "zebra"
        f.bSearch.PerformClick()
        ' With no match, the list holds one message and is disabled, so the message cannot be
        ' chosen as a page.
        Assert.Equal({"No results found"}, f.ListB.Items.Cast(Of String))
        Assert.False(f.ListB.Enabled)
        f.tFind.Text = ""
        Assert.False(f.bSearch.Enabled)
        Assert.Null(f.AcceptButton)
        f.Close()
    End Sub

    <Fact>
    Public Sub BackForwardRefreshAndTheWindowButtonsWork()
        Dim f = Start()
        visited.Clear()
        f.BBack.PerformClick()
        f.BForward.PerformClick()
        f.BRefresh.PerformClick()
        ' Each button goes straight to the navigation interface; Refresh sends Reload with None.
        Assert.Equal({"Back", "Forward", "Reload None"}, visited)
        Dim left = f.Left, width = f.Width
        Drag(f, 30)
        Assert.Equal(left + 30, f.Left)
        Raise(f, "bResize_MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        ' Pressing at x 5 and releasing at x 25 widens the window by the 20 between them.
        Raise(f, "bResize_MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 25, 5, 0))
        Assert.Equal(width + 20, f.Width)
        ' The maximise and minimise handlers are only run, not checked.
        Raise(f, "bMax_Click")
        Raise(f, "bMin_Click")
        f.Close()
    End Sub
End Class
