''' <summary>
''' The rules under each job: restore values, patches, skulls, console commands, detection, hotkeys,
''' Edit Tabs and settings, and what happens with empty text or no game.
''' </summary>
Public Class RuleTests
    <Theory>
    <InlineData("CheckBox36", "TextBox6", "halo2.dll", True, "2D4 2D8 2DC 2F4", "2.25 2 2 1.05")>
    <InlineData("CheckBox37", "TextBox7", "halo1.dll", True, "310 314 318 330", "2.25 2 2 0.035")>
    <InlineData("CheckBox44", "TextBox9", "haloreach.dll", False, "27E1288", "90")>
    <InlineData("CheckBox22", "TextBox4", "halo1.dll", False, "2998448", "90")>
    Public Sub ValueTweakWritesWhileCheckedAndRestoresEachOffset(box As String, text As String, file As String, pointer As Boolean, offsets As String, restores As String)
        Run(Sub()
                Dim f = Fresh()
                Dim check = CType(f.Controls.Find(box, True)(0), CheckBox)
                Dim edit = CType(f.Controls.Find(text, True)(0), TextBox)
                ' When pointer is set, each offset is taken past Target: 2D4 for halo2.dll becomes
                ' &H30002D4. Otherwise the offset is read from the file as it is.
                Dim at = offsets.Split(" "c).Select(Function(o) Convert.ToInt64(o, 16) + If(pointer, Target, 0)).ToArray()
                ' CheckBox22's value is an Int32 and the others are Singles; both are widened to
                ' Double so one comparison serves every row.
                Dim read = Function(a As Long) If(box = "CheckBox22", BitConverter.ToInt32(Peek(file, a, 4), 0), CDbl(PeekSingle(file, a)))
                For Each a In at
                    Poke(file, a, New Byte(3) {})
                Next
                edit.Text = "7"
                ' Text typed while unticked writes nothing; ticking writes the current text, and a
                ' text change while ticked is written at once.
                Assert.All(at, Sub(a) Assert.Equal(0.0, read(a)))
                check.Checked = True
                Assert.All(at, Sub(a) Assert.Equal(7.0, read(a)))
                edit.Text = "8"
                Assert.All(at, Sub(a) Assert.Equal(8.0, read(a)))
                check.Checked = False
                ' Unticking writes each offset's own restore value. Restores pass through Single
                ' before Double so they match the widened float read back, since 0.035 as a Double
                ' is not the Single 0.035 widened.
                Assert.Equal(restores.Split(" "c).Select(Function(r) CDbl(CSng(r))), at.Select(read))
            End Sub)
    End Sub

    <Theory>
    <InlineData("CheckBox50", "halo2.dll", "8E99B8", "F3 0F 11 83 84 01 00 00")>
    <InlineData("CheckBox49", "halo2.dll", "8ECCBF", "F3 0F 11 87 80 01 00 00")>
    <InlineData("CheckBox53", "haloreach.dll", "49A0CA", "F3 0F 11 83 E0 01 00 00")>
    <InlineData("CheckBox54", "haloreach.dll", "496B58", "F3 41 0F 11 83 E4 01 00 00")>
    <InlineData("CheckBox55", "haloreach.dll", "4C43B5 4C4232", "F3 0F 11 97 EC 01 00 00")>
    <InlineData("CheckBox56", "haloreach.dll", "4A30C2", "89 44 1F 24")>
    <InlineData("CheckBox31", "halo1.dll", "B44D89", "66 89 85 FA 01 00 00")>
    <InlineData("CheckBox30", "halo1.dll", "BE5E9A", "F3 0F 11 47 1C")>
    Public Sub PatchWritesNopsAndRestoresTheSameLength(box As String, file As String, addresses As String, original As String)
        Run(Sub()
                Dim f = Fresh()
                Dim check = CType(f.Controls.Find(box, True)(0), CheckBox)
                ' Length counts the original's bytes: CheckBox56's four bytes give an expected 90
                ' 90 90 90 CC.
                Dim length = original.Split(" "c).Length
                Dim at = addresses.Split(" "c).Select(Function(a) Convert.ToInt64(a, 16)).ToArray()
                For Each a In at
                    ' One CC byte past each patch is poked too, so a write that runs a byte long
                    ' changes the trailing CC and fails.
                    Poke(file, a, Enumerable.Repeat(CByte(&HCC), length + 1).ToArray())
                Next
                check.Checked = True
                Assert.All(at, Sub(a) Assert.Equal(String.Join(" ", Enumerable.Repeat("90", length)) & " CC", Hex(Peek(file, a, length + 1))))
                check.Checked = False
                Assert.All(at, Sub(a) Assert.Equal(original & " CC", Hex(Peek(file, a, length + 1))))
            End Sub)
    End Sub

    <Theory>
    <InlineData("Halo_2_Skulls", "halo2.dll", &H13B6168, &H13B618A, 34)>
    <InlineData("Halo_CE_Skulls", "halo1.dll", &H1ABDCB9, &H1ABDCD7, 24)>
    Public Sub EachSkullWritesOneThenZeroToItsOwnByteOnly(window As String, file As String, first As Integer, last As Integer, count As Integer)
        Run(Sub()
                Fresh()
                Dim skulls As Form = If(window = "Halo_2_Skulls", Forms.Halo_2_Skulls, Forms.Halo_CE_Skulls)
                skulls.Show()
                ' New Byte(n) holds n + 1 bytes, so last - first + 3 bytes are zeroed, with one
                ' guard byte before first and one after last; for halo2.dll that is &H22 + 3 = 37.
                Poke(file, first - 1, New Byte(last - first + 2) {})
                Dim hit As New HashSet(Of Integer)
                For Each box In skulls.Controls("GroupBox1").Controls.OfType(Of CheckBox)()
                    box.Checked = True
                    Dim bytes = Peek(file, first - 1, last - first + 3)
                    Dim written = Enumerable.Range(0, bytes.Length).Where(Function(i) bytes(i) <> 0).ToArray()
                    Assert.Single(written)
                    Assert.Equal(1, bytes(written(0)))
                    ' Index 0 and the last index are the guard bytes, so the range 1 to last -
                    ' first + 1 admits only the skull bytes themselves.
                    Assert.InRange(written(0), 1, last - first + 1)
                    ' HashSet.Add returns False for an index already taken, and the message names
                    ' the box whose byte overlaps an earlier one.
                    Assert.True(hit.Add(written(0)), box.Text & " writes another skull's byte")
                    box.Checked = False
                    Assert.All(Peek(file, first - 1, last - first + 3), Sub(b) Assert.Equal(0, b))
                Next
                ' Every box hit a distinct byte, so the count equals the number of boxes: 34 of
                ' halo2.dll's 35-byte span and 24 of halo1.dll's 31.
                Assert.Equal(count, hit.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub ConsoleListsCommandsAndSystemInfoThenExits()
        Run(Sub()
                Dim f = Fresh()
                Dim lines = Command(f, "commands")
                Assert.Equal(7, lines.Length)
                Assert.Equal("Commands list:", lines(0))
                Assert.Contains("save log        - save console text to textfile", lines)
                lines = Command(f, "my info")
                Assert.Equal(8, lines.Length)
                ' The expected names come from Environment on the host running the test; the
                ' resolution is checked only for its digits-x-digits shape.
                Assert.Equal({"System info:", "Computer info      - " & Environment.MachineName}, lines.Take(2))
                Assert.Equal("Current user       - " & Environment.UserName, lines(5))
                Assert.Matches("^Current resolution - \d+x\d+$", lines(6))
                Command(f, "exit")
                Assert.True(f.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveLogWritesEveryLineBeforeItsOwnSavedToLines()
        Run(Sub()
                Dim f = Fresh()
                Command(f, "help")
                ' The harness made the scratch folder the current directory, so the file is
                ' written there and the saved-to line names it.
                Assert.Equal({"console log.txt saved to ", My.Computer.FileSystem.CurrentDirectory, ""}, Command(f, "save log"))
                ' The file holds only the help lines, because the save log's own lines are logged
                ' after the file is written.
                Assert.Equal({"type commands for command list", ""}, File.ReadAllLines(Path.Combine(Scratch, "console log.txt")))
            End Sub)
    End Sub

    <Fact>
    Public Sub KillEndsTheGameOrSaysItCouldNotBeFound()
        Run(Sub()
                Dim f = Fresh()
                Assert.Equal({"MCC-Win64-Shipping.exe killed", ""}, Command(f, "kill"))
                ' The test waits for the process to disappear before the second kill, whose answer
                ' depends on it being gone; the next Fresh starts it again.
                Assert.True(Pump(Function() Process.GetProcessesByName("MCC-Win64-Shipping").Length = 0))
                Assert.Equal({"MCC-Win64-Shipping.exe could not be found", ""}, Command(f, "kill"))
            End Sub)
    End Sub

    <Fact>
    Public Sub ConsoleClearsUnknownTextAndRunsNothingWithoutEnter()
        Run(Sub()
                Dim f = Fresh()
                ' Unknown text logs nothing, so Command returns an empty array, yet the box is
                ' still cleared.
                Assert.Empty(Command(f, "helps"))
                Assert.Equal("", f.TextBox10.Text)
                f.TextBox10.Text = "help"
                ' A key other than Enter must neither run nor clear the command, leaving the text
                ' in place and the log empty.
                Hold("Shift_L", Sub() Pump(Function() False, 300))
                Assert.Equal("help", f.TextBox10.Text)
                Assert.Equal(0, f.ListBox1.Items.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub OnlyAChangeToActiveOrSearchingIsLogged()
        Run(Sub()
                Dim f = Fresh()
                f.Label2.Text = "Idle"
                Assert.Equal(0, f.ListBox1.Items.Count)
                f.CheckBox2.Checked = True
                Assert.True(Pump(Function() f.Label2.Text = "Active"))
                ' Waiting 2.5 seconds more gives detection time to run again; the count staying at
                ' five shows that a state seen twice is logged once.
                Pump(Function() False, 2500)
                Assert.Equal(5, f.ListBox1.Items.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub HotkeysPollTheChosenKeysAndWriteOnlyWithCheckBox98()
        Run(Sub()
                Dim f = Fresh()
                ' The float in the mapped MCC-Win64-Shipping.mem starts at 1.0, so any hotkey
                ' write shows as a change.
                Const file = "MCC-Win64-Shipping.mem", at = &H38E7C4C
                Poke(file, at, BitConverter.GetBytes(1.0F))
                f.CheckBox98.Checked = True
                ' CheckBox98 alone enables neither hiding nor the write, so Delete leaves both the
                ' window and the float as they were.
                Hold("Delete", Sub() Pump(Function() False, 400))
                Assert.Equal(FormWindowState.Normal, f.WindowState)
                Assert.Equal(1.0F, PeekSingle(file, at))
                f.CheckBox1.Checked = True
                ' With CheckBox1 ticked too, Insert writes this exact Single and Delete writes 0.
                Hold("Insert", Sub() Assert.True(Pump(Function() PeekSingle(file, at) = 2.350988702E-38F)))
                Hold("Delete", Sub() Assert.True(Pump(Function() PeekSingle(file, at) = 0)))
                f.ComboBox2.Text = "F2"
                ' Once ComboBox2 names F2, Insert no longer restores the window that Delete
                ' minimized.
                Hold("Insert", Sub() Pump(Function() False, 400))
                Assert.Equal(FormWindowState.Minimized, f.WindowState)
                f.CheckBox98.Checked = False
                Hold("F2", Sub() Assert.True(Pump(Function() f.WindowState = FormWindowState.Normal)))
                ' With CheckBox98 unticked, F2 still restores the window but writes nothing,
                ' leaving the 0 from Delete.
                Assert.Equal(0.0F, PeekSingle(file, at))
            End Sub)
    End Sub

    <Fact>
    Public Sub EditTabsPutsEachPageBackAtItsIndex()
        Run(Sub()
                Dim f = Fresh()
                Reveal(f.Button10).PerformClick()
                Dim tabs = Forms.Edit_Tabs
                For Each c In {(tabs.CheckBox2, f.TabPage1, 0), (tabs.CheckBox1, f.TabPage9, 2), (tabs.CheckBox3, f.TabPage6, 0),
                               (tabs.CheckBox4, f.TabPage7, 1), (tabs.CheckBox5, f.TabPage8, 2), (tabs.CheckBox7, f.TabPage10, 4),
                               (tabs.CheckBox6, f.TabPage3, 5), (tabs.CheckBox8, f.TabPage12, 6)}
                    ' The TabControl is taken before the first click, since a page removed from it
                    ' has no Parent afterwards.
                    Dim pages = CType(c.Item2.Parent, TabControl).TabPages
                    Raise(c.Item1, "Click")
                    Assert.False(pages.Contains(c.Item2))
                    Raise(c.Item1, "Click")
                    ' Each page is shown again before the next is hidden, so every index is
                    ' measured against the full set of pages.
                    Assert.Equal(c.Item3, pages.IndexOf(c.Item2))
                Next
            End Sub)
    End Sub

    ''' <summary>
    ''' Halo 4's index 6 is past the end once Reach and CE are hidden. The .NET Framework throws
    ''' there and Edit_Tabs' catch puts the page first; Mono appends it instead.
    ''' </summary>
    <Fact>
    Public Sub EditTabsShowsAPageWhoseIndexIsPastTheEnd()
        Run(Sub()
                Dim f = Fresh()
                Reveal(f.Button10).PerformClick()
                Dim tabs = Forms.Edit_Tabs
                Raise(tabs.CheckBox3, "Click")
                Raise(tabs.CheckBox4, "Click")
                Raise(tabs.CheckBox8, "Click")
                Raise(tabs.CheckBox8, "Click")
                Assert.Contains(f.TabControl2.TabPages.IndexOf(f.TabPage12), {0, 4})
                Assert.Equal({f.TabPage8, f.TabPage11, f.TabPage10, f.TabPage3}, f.TabControl2.TabPages.Cast(Of TabPage).Where(Function(p) p IsNot f.TabPage12))
            End Sub)
    End Sub

    <Fact>
    Public Sub SavedTabsAreAppliedWhenForm1Loads()
        Run(Sub()
                Fresh()
                For Each name In {"showwelcome", "showconsole", "haloreachtab", "halocetab", "halo2tab", "halo3tab", "h3odsttab", "halo4tab"}
                    ' Reopen does not reset Settings, so the new Form1 loads with all eight tabs
                    ' switched off.
                    Settings(name) = False
                Next
                Dim f = Reopen()
                Assert.Equal({f.TabPage2, f.TabPage4}, f.TabControl1.TabPages.Cast(Of TabPage))
                ' Only TabPage2 and TabPage4 remain in TabControl1, and only TabPage11 in
                ' TabControl2.
                Assert.Equal({f.TabPage11}, f.TabControl2.TabPages.Cast(Of TabPage))
            End Sub)
    End Sub

    <Fact>
    Public Sub EmptiedTextWritesNothingAndThrowsNothing()
        Run(Sub()
                Dim f = Fresh()
                f.TextBox6.Text = "5"
                f.CheckBox36.Checked = True
                ' Run rethrows anything thrown while the text changes, so emptying the text must
                ' pass without an exception and leave the 5 in place.
                f.TextBox6.Text = ""
                Assert.Equal(5.0F, PeekSingle("halo2.dll", Target + &H2D4))
            End Sub)
    End Sub

    <Fact>
    Public Sub WithNoGameEveryTweakWritesNothingAndThrowsNothing()
        Run(Sub()
                Dim f = Fresh()
                Dim files = {"halo1.dll", "halo2.dll", "haloreach.dll", "MCC-Win64-Shipping.mem"}
                Dim sums = Function() files.Select(Function(name) Convert.ToBase64String(Security.Cryptography.MD5.Create().ComputeHash(File.ReadAllBytes(Path.Combine(Scratch, name))))).ToArray()
                StopGame()
                ' Digests are taken after StopGame, so any later difference could come only from
                ' the program's writes.
                Dim before = sums()
                Dim boxes = {f.CheckBox36, f.CheckBox37, f.CheckBox22, f.CheckBox44, f.CheckBox50, f.CheckBox49, f.CheckBox53, f.CheckBox54, f.CheckBox55, f.CheckBox56, f.CheckBox31, f.CheckBox30, f.CheckBox98, f.CheckBox1}.
                    Concat(Forms.Halo_2_Skulls.GroupBox1.Controls.OfType(Of CheckBox)).Concat(Forms.Halo_CE_Skulls.GroupBox1.Controls.OfType(Of CheckBox)).ToArray()
                For Each box In boxes
                    box.Checked = True
                Next
                For Each bar In {f.TrackBar5, f.TrackBar6, f.TrackBar3, f.TrackBar8}
                    Slide(bar, bar.Maximum)
                Next
                ' Insert is held with CheckBox1 and CheckBox98 ticked so the hotkey write is tried
                ' too, and unticking every box afterwards tries each restore.
                Hold("Insert", Sub() Pump(Function() False, 300))
                For Each box In boxes
                    box.Checked = False
                Next
                Assert.Equal(before, sums())
            End Sub)
    End Sub

    <Fact>
    Public Sub ClosingTheProgramSavesEverySetting()
        ' This test runs outside Run: it starts the built program as its own mono process, with
        ' XDG_DATA_HOME pointed at a scratch folder that is later searched for its user.config.
        Dim data = Directory.CreateDirectory(Path.Combine(Scratch, "data")).FullName
        Dim start As New ProcessStartInfo("mono", """" & GetType(Global.Halo_MCC_Toolbox.Form1).Assembly.Location & """") With {.UseShellExecute = False}
        start.EnvironmentVariables("XDG_DATA_HOME") = data
        ' Form1 windows that are already visible are listed first, so the search below finds only
        ' the new program's window.
        Dim others = Xdotool("search --onlyvisible --name ^Form1$").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Using program = Process.Start(start)
            Dim window = ""
            Assert.True(Threading.SpinWait.SpinUntil(Function()
                                                         window = Xdotool("search --onlyvisible --name ^Form1$").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Except(others).FirstOrDefault()
                                                         Return window IsNot Nothing
                                                     End Function, 30000))
            Assert.True(Threading.SpinWait.SpinUntil(Function()
                                                         ' wmctrl asks the window to close, as a user closing
                                                         ' it does, and the request repeats until the program
                                                         ' exits within two seconds of one, for up to 30
                                                         ' seconds.
                                                         Process.Start("wmctrl", "-i -c " & window).WaitForExit()
                                                         Return program.WaitForExit(2000)
                                                     End Function, 30000))
        End Using
        Dim saved = File.ReadAllText(Directory.GetFiles(data, "user.config", SearchOption.AllDirectories).Single())
        Assert.Contains("primarybackcolor", saved)
        Assert.DoesNotMatch("<value>\s*</value>", saved)
    End Sub
End Class
