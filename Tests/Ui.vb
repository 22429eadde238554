Imports System.IO
Imports System.Reflection
Imports System.Collections.ObjectModel
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the programs as a user would: their own start-up arguments, their modal dialogs
''' answered from a timer, and the built install tree for runs as separate processes.
''' </summary>
Friend Module Ui

    ''' <summary>The install tree laid out by the build, beside this Tests folder.</summary>
    Friend ReadOnly Install As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(Ui).Assembly.Location), "..", "..", "install"))

    ''' <summary>Gives an application object the command line that its program would have been started with.</summary>
    Friend Sub SetArgs(app As Object, ParamArray args As String())
        app.GetType().GetProperty("InternalCommandLine", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(app, New ReadOnlyCollection(Of String)(args))
    End Sub

    ''' <summary>Calls a form's event handler by name, as its control would.</summary>
    Friend Sub Raise(target As Object, handler As String, Optional e As EventArgs = Nothing)
        target.GetType().GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, New Object() {target, If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>Drags a form by its surface through its own MouseDown and MouseUp handlers: pressed at (10, 10), released dx further right.</summary>
    Friend Sub Drag(form As Form, dx As Integer)
        Raise(form, form.Name & "_MouseDown", New MouseEventArgs(MouseButtons.Left, 1, 10, 10, 0))
        Raise(form, form.Name & "_MouseUp", New MouseEventArgs(MouseButtons.Left, 1, 10 + dx, 10, 0))
    End Sub

    ''' <summary>
    ''' Runs action; each modal dialog it opens (but the splash, which closes itself) is read (its
    ''' title and every text on it) and then given the next answer: a DialogResult that closes it,
    ''' or an Action(Of Form) that works it as a user would. Returns what the dialogs said.
    ''' </summary>
    Friend Function Answer(action As Action, ParamArray answers As Object()) As List(Of String)
        Dim said As New List(Of String)
        Dim seen As New HashSet(Of Form)
        Dim n As Integer = 0
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If f.Modal AndAlso f.Visible AndAlso f.Name <> "splash" AndAlso seen.Add(f) Then
                                       Dim message = f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                       said.Add(f.Text & ": " & If(message IsNot Nothing, message.GetValue(f), String.Join(" ", AllText(f))))
                                       Dim reply = If(n < answers.Length, answers(n), DialogResult.Cancel)
                                       n += 1
                                       ' Answered after this tick returns, so the timer goes on
                                       ' ticking in any dialog that the answer opens.
                                       If TypeOf reply Is Action(Of Form) Then
                                           f.BeginInvoke(reply, f)
                                       Else
                                           f.BeginInvoke(New Action(Sub() f.DialogResult = CType(reply, DialogResult)))
                                       End If
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
        End Try
        Return said
    End Function

    ''' <summary>An answer that works a dialog of type T as a user would.</summary>
    Friend Function Work(Of T As Form)(act As Action(Of T)) As Action(Of Form)
        Return Sub(f) act(CType(f, T))
    End Function

    Private Iterator Function AllText(c As Control) As IEnumerable(Of String)
        For Each child As Control In c.Controls
            If child.Text <> "" Then Yield child.Text
            For Each s In AllText(child)
                Yield s
            Next
        Next
    End Function

    ''' <summary>Lets the message loop run until the condition holds or the time (five seconds) passes.</summary>
    Friend Function WaitFor(condition As Func(Of Boolean), Optional milliseconds As Integer = 5000) As Boolean
        Dim sw = Stopwatch.StartNew()
        Do Until condition()
            If sw.ElapsedMilliseconds > milliseconds Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>Starts a program of the install tree under Mono, on this display.</summary>
    Friend Function Start(exe As String, ParamArray args As String()) As Process
        Dim psi As New ProcessStartInfo("mono", """" & Path.Combine(Install, exe) & """ " & String.Join(" ", args.Select(Function(a) """" & a & """")))
        psi.UseShellExecute = False
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        Return Process.Start(psi)
    End Function

    ''' <summary>Runs xdotool with the given arguments and returns what it printed.</summary>
    Friend Function Xdo(args As String) As String
        Dim p = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim out = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return out.Trim()
    End Function

    ''' <summary>Waits up to fifteen seconds for a window with this exact title and returns its id.</summary>
    Friend Function Window(title As String) As String
        Dim sw = Stopwatch.StartNew()
        Do While sw.ElapsedMilliseconds < 15000
            Dim id = Xdo("search --name ""^" & title & "$""")
            If id <> "" Then Return id.Split(ControlChars.Lf)(0)
            Threading.Thread.Sleep(200)
        Loop
        Return ""
    End Function

    ''' <summary>Lets the message loop run for a moment, as a user's pace would.</summary>
    Friend Sub Pause()
        WaitFor(Function() False, 500)
    End Sub

    ''' <summary>Answers a file dialog by typing the file's path and pressing Open.</summary>
    Friend Function ChooseFile(file As String) As Action(Of Form)
        Return Sub(d)
                   d.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = file
                   d.Controls.OfType(Of Button)().First(Function(b) b.Text = "Open").PerformClick()
               End Sub
    End Function

    ''' <summary>Answers a folder dialog by choosing the folder and pressing OK.</summary>
    Friend Function ChooseFolder(dialog As Func(Of FolderBrowserDialog), folder As String) As Action(Of Form)
        Return Sub(d)
                   dialog().SelectedPath = folder
                   d.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK").PerformClick()
               End Sub
    End Function

    ''' <summary>
    ''' Runs action, then waits for a new process whose command line contains marker, ends it and
    ''' returns its command line (Nothing when none started).
    ''' </summary>
    Friend Function Started(marker As String, action As Action) As String
        Dim before = Process.GetProcesses().Select(Function(p) p.Id).ToList()
        action()
        Dim line As String = Nothing
        WaitFor(Function()
                    For Each p In Process.GetProcesses().Where(Function(q) Not before.Contains(q.Id))
                        Dim text = ""
                        Try
                            text = File.ReadAllText("/proc/" & p.Id & "/cmdline").Replace(ControlChars.NullChar, " ")
                        Catch ex As IOException
                        End Try
                        If text.Contains(marker) Then
                            line = text
                            p.Kill()
                        End If
                    Next
                    Return line IsNot Nothing
                End Function)
        Return line
    End Function

    ''' <summary>A new empty folder for one test's files.</summary>
    Friend Function NewFolder() As String
        Dim d = Path.Combine(Path.GetTempPath(), "pbtest-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    ''' <summary>Writes a contact folder with the given files (name, text).</summary>
    Friend Function Contact(folder As String, name As String, ParamArray files As String()) As String
        Dim d = Path.Combine(folder, name)
        Directory.CreateDirectory(d)
        For i = 0 To files.Length - 1 Step 2
            File.WriteAllText(Path.Combine(d, files(i)), files(i + 1))
        Next
        Return d
    End Function

    ''' <summary>A small real picture, red, of the given size.</summary>
    Friend Sub Picture(file As String, w As Integer, h As Integer)
        Using b As New Bitmap(w, h)
            Using g = Graphics.FromImage(b)
                g.Clear(Color.Red)
            End Using
            b.Save(file, Imaging.ImageFormat.Png)
        End Using
    End Sub
End Module
