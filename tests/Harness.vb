<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Joins the tests to the program as it runs: every window lives on one UI thread, the game
''' stand-in runs in a scratch folder whose module files the tests read back, and keys are held on
''' the X server with xdotool for GetAsyncKeyState.
''' </summary>
Friend Module Harness
    ''' <summary>Where the stand-in's pointers at halo1.dll+02886470 and halo2.dll+018172B0 lead.</summary>
    Friend Const Target As Long = &H3000000
    Friend ReadOnly Repo As String = Path.GetFullPath(Path.Combine(Path.GetDirectoryName(GetType(Harness).Assembly.Location), "..", "..", "..", ".."))
    Friend ReadOnly Scratch As String = Path.Combine(Path.GetTempPath(), "toolbox-tests")
    Private ReadOnly work As New Collections.Concurrent.BlockingCollection(Of Action)
    Private ReadOnly ui As Threading.Thread = StartUi()

    Friend ReadOnly Property Forms As Global.Halo_MCC_Toolbox.My.MyProject.MyForms
        Get
            Return Global.Halo_MCC_Toolbox.My.MyProject.Forms
        End Get
    End Property

    Friend ReadOnly Property Settings As Global.Halo_MCC_Toolbox.My.MySettings
        Get
            Return Global.Halo_MCC_Toolbox.My.MySettings.Default
        End Get
    End Property

    Private Function StartUi() As Threading.Thread
        Dim thread As New Threading.Thread(Sub()
                                               For Each body In work.GetConsumingEnumerable()
                                                   body()
                                               Next
                                           End Sub)
        thread.IsBackground = True
        thread.SetApartmentState(Threading.ApartmentState.STA)
        thread.Start()
        StopGame()
        If Directory.Exists(Scratch) Then Directory.Delete(Scratch, True)
        Directory.SetCurrentDirectory(Directory.CreateDirectory(Scratch).FullName)
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() StopGame()
        Return thread
    End Function

    ''' <summary>Runs body on the UI thread and rethrows what it threw.</summary>
    Friend Sub Run(body As Action)
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Using done As New Threading.ManualResetEventSlim()
            work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    ''' <summary>Pumps the UI until done answers True or ms pass, and returns its last answer.</summary>
    Friend Function Pump(done As Func(Of Boolean), Optional ms As Integer = 5000) As Boolean
        Dim watch = Stopwatch.StartNew()
        Do Until done()
            If watch.ElapsedMilliseconds > ms Then Return False
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Return True
    End Function

    ''' <summary>
    ''' A new default Form1, shown, with the settings at their defaults, the other windows closed
    ''' and the game stand-in running.
    ''' </summary>
    Friend Function Fresh(Optional detect As Boolean = False) As Global.Halo_MCC_Toolbox.Form1
        StartGame()
        Settings.Reset()
        Forms.Halo_2_Skulls = Nothing
        Forms.Halo_CE_Skulls = Nothing
        Forms.Edit_Tabs = Nothing
        Return Reopen(detect)
    End Function

    ''' <summary>Closes the default Form1 and shows a new one, as a restart of the program does.</summary>
    Friend Function Reopen(Optional detect As Boolean = False) As Global.Halo_MCC_Toolbox.Form1
        Forms.Form1 = Nothing
        Dim form = Forms.Form1
        form.CheckBox2.Checked = detect
        form.Show()
        form.Activate()
        Pump(Function() form.Visible, 200)
        Return form
    End Function

    Friend Sub StartGame()
        If Process.GetProcessesByName("MCC-Win64-Shipping").Length > 0 Then Return
        Dim game = Process.Start(New ProcessStartInfo(Path.Combine(Repo, "stubs", "game", "MCC-Win64-Shipping.exe")) With {.WorkingDirectory = Scratch, .UseShellExecute = False})
        Pump(Function() File.ReadAllText("/proc/" & game.Id & "/maps").Contains("MCC-Win64-Shipping.mem"))
    End Sub

    Friend Sub StopGame()
        For Each game In Process.GetProcessesByName("MCC-Win64-Shipping")
            game.Kill()
            game.WaitForExit()
        Next
    End Sub

    Friend Function Peek(file As String, offset As Long, count As Integer) As Byte()
        Using stream As New FileStream(Path.Combine(Scratch, file), FileMode.Open, FileAccess.Read, FileShare.ReadWrite)
            Dim data(count - 1) As Byte
            stream.Position = offset
            stream.Read(data, 0, count)
            Return data
        End Using
    End Function

    Friend Sub Poke(file As String, offset As Long, data As Byte())
        Using stream As New FileStream(Path.Combine(Scratch, file), FileMode.Open, FileAccess.Write, FileShare.ReadWrite)
            stream.Position = offset
            stream.Write(data, 0, data.Length)
        End Using
    End Sub

    Friend Function PeekSingle(file As String, offset As Long) As Single
        Return BitConverter.ToSingle(Peek(file, offset, 4), 0)
    End Function

    Friend Function Hex(data As Byte()) As String
        Return BitConverter.ToString(data).Replace("-", " ")
    End Function

    ''' <summary>Raises a control's event as a user's action does, through its On method.</summary>
    Friend Sub Raise(control As Control, name As String)
        control.GetType().GetMethod("On" & name, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Brings control's tab pages to the front, as a user does before using it.</summary>
    Friend Function Reveal(Of T As Control)(control As T) As T
        Dim page = control.Parent
        Do Until page Is Nothing
            If TypeOf page Is TabPage Then CType(page.Parent, TabControl).SelectedTab = page
            page = page.Parent
        Loop
        Return control
    End Function

    Friend Sub Slide(bar As TrackBar, value As Integer)
        bar.Value = value
        Raise(bar, "Scroll")
    End Sub

    Friend Function Xdotool(args As String) As String
        Using tool = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim output = tool.StandardOutput.ReadToEnd()
            tool.WaitForExit()
            Return output
        End Using
    End Function

    ''' <summary>Holds key down on the X server while body runs, as a user holds it.</summary>
    Friend Sub Hold(key As String, body As Action)
        Xdotool("keydown " & key)
        Try
            body()
        Finally
            Xdotool("keyup " & key)
        End Try
    End Sub

    ''' <summary>
    ''' Types text into Form1's console and holds Enter, then returns the lines it logged.
    ''' </summary>
    Friend Function Command(form As Global.Halo_MCC_Toolbox.Form1, text As String) As String()
        Dim before = form.ListBox1.Items.Count
        form.TabControl1.SelectedTab = form.TabPage9
        form.TextBox10.Text = text
        form.TextBox10.Focus()
        Pump(Function() form.TextBox10.Focused, 1000)
        Hold("Return", Sub() Pump(Function() form.IsDisposed OrElse form.TextBox10.Text = "", 3000))
        If form.IsDisposed Then Return {}
        Return form.ListBox1.Items.Cast(Of String).Skip(before).ToArray()
    End Function

    ''' <summary>
    ''' Clicks button, whose handler opens dialog, and picks color there: the dialog opens on
    ''' color and a timer presses its OK button, as a user does.
    ''' </summary>
    Friend Sub Pick(button As Button, dialog As ColorDialog, color As Color)
        dialog.Color = color
        Using closer As New Timer With {.Interval = 300}
            AddHandler closer.Tick, Sub()
                                        closer.Stop()
                                        Application.OpenForms.Cast(Of Form).SelectMany(AddressOf Buttons).First(Function(ok) ok.Text = "OK").PerformClick()
                                    End Sub
            closer.Start()
            Reveal(button).PerformClick()
        End Using
    End Sub

    Private Function Buttons(root As Control) As IEnumerable(Of Button)
        Return root.Controls.OfType(Of Button)().Concat(root.Controls.Cast(Of Control).SelectMany(AddressOf Buttons))
    End Function

    ''' <summary>Drags grip's window with the mouse and returns how far the window moved.</summary>
    Friend Function Drag(grip As Control) As Size
        Dim window = grip.FindForm()
        Dim point = grip.PointToScreen(New Point(4, 4))
        Xdotool($"mousemove {point.X} {point.Y}")
        Pump(Function() False, 300)
        Dim start = window.Location
        Xdotool("mousedown 1")
        Pump(Function() False, 200)
        Xdotool($"mousemove {point.X + 30} {point.Y + 20}")
        Pump(Function() False, 300)
        Xdotool("mouseup 1")
        Return New Size(window.Location.X - start.X, window.Location.Y - start.Y)
    End Function
End Module
