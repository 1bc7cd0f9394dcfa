''' <summary>
''' One short test for each job of the program, run from Form1 as a user runs it.
''' </summary>
Public Class JobTests
    ''' <summary>
    ''' Zeroes the eight bytes first, so the check under the name NoSuchGame can show that nothing
    ''' was written. The patch lands only once ComboBox1 names the running MCC-Win64-Shipping
    ''' process, and Peek reads it back from the module file in the scratch folder.
    ''' </summary>
    <Fact>
    Public Sub GameProcessNamesTheTargetOfEveryWrite()
        Run(Sub()
                Dim f = Fresh()
                Poke("halo2.dll", &H8E99B8, New Byte(7) {})
                f.ComboBox1.Text = "NoSuchGame"
                f.CheckBox50.Checked = True
                Assert.Equal("00 00 00 00 00 00 00 00", Hex(Peek("halo2.dll", &H8E99B8, 8)))
                ' Unticking first matters: setting Checked to the value it already has raises no
                ' CheckedChanged, so the second write would never run.
                f.CheckBox50.Checked = False
                f.ComboBox1.Text = "MCC-Win64-Shipping"
                f.CheckBox50.Checked = True
                Assert.Equal("90 90 90 90 90 90 90 90", Hex(Peek("halo2.dll", &H8E99B8, 8)))
            End Sub)
    End Sub

    <Fact>
    Public Sub DetectionShowsAndLogsTheGamesState()
        Run(Sub()
                Dim f = Fresh(detect:=True)
                Assert.True(Pump(Function() f.Label2.Text = "Active"))
                ' The whole log is compared, so any extra or missing line on finding the game
                ' fails; the version line carries nothing after its colon, and the mismatch
                ' warning follows it.
                Assert.Equal({"MCC-Win64-Shipping.exe found", "Game version detected: ", "", "1.1955.0.0 expected! Some or all features may not work", ""}, f.ListBox1.Items.Cast(Of String))
                StopGame()
                Assert.True(Pump(Function() f.Label2.Text = "Searching..."))
                ' Skip(5) passes over the five lines logged on finding the game, leaving only
                ' those logged once it is gone.
                Assert.Equal({"Searching for MCC-Win64-Shipping.exe", ""}, f.ListBox1.Items.Cast(Of String).Skip(5))
            End Sub)
    End Sub

    <Fact>
    Public Sub ConsoleRunsATypedCommandOnEnter()
        Run(Sub() Assert.Equal({"type commands for command list", ""}, Command(Fresh(), "help")))
    End Sub

    <Fact>
    Public Sub HotkeysHideAndShowTheWindow()
        Run(Sub()
                Dim f = Fresh()
                ' Hotkeys act only while CheckBox1 is ticked; Reveal selects its tab page first,
                ' as a user would reach it.
                Reveal(f.CheckBox1).Checked = True
                Hold("Delete", Sub() Assert.True(Pump(Function() f.WindowState = FormWindowState.Minimized)))
                Assert.Equal("Press Delete To Hide Menu!", f.Label18.Text)
                Hold("Insert", Sub() Assert.True(Pump(Function() f.WindowState = FormWindowState.Normal)))
                Assert.True(f.TopMost)
                Assert.True(f.Label18.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub WindowControlsWork()
        Run(Sub()
                Dim f = Fresh()
                f.CheckBox4.Checked = False
                Assert.False(f.ShowInTaskbar)
                ' Slide raises Scroll itself because setting Value from code does not; a value of
                ' 50 gives Opacity 0.5, compared to two decimal places.
                Slide(f.TrackBar1, 50)
                Assert.Equal(0.5, f.Opacity, 2)
                f.TabControl1.SelectedTab = f.TabPage1
                ' Drag moves the held mouse 30 right and 20 down, so Size(30, 20) means the window
                ' followed exactly; TabPage1 is selected so Label3 is on screen under the pointer.
                Assert.Equal(New Size(30, 20), Drag(f.Label3))
                f.CheckBox1.Checked = True
                ' Label18 gets text only after CheckBox1 is ticked, and the test waits for that
                ' before using the label as a second grip.
                Assert.True(Pump(Function() f.Label18.Text <> ""))
                Assert.Equal(New Size(30, 20), Drag(f.Label18))
                f.Button2.PerformClick()
                Assert.True(Pump(Function() f.WindowState = FormWindowState.Minimized))
                f.Button1.PerformClick()
                Assert.True(f.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub ThemeColoursReachTheirSettingsAndOtherWindows()
        Run(Sub()
                Dim f = Fresh()
                Reveal(f.Button10).PerformClick()
                ' The Edit_Tabs instance is kept before any colour is picked, so the last
                ' assertion checks that the already open window took the new colours.
                Dim other = Forms.Edit_Tabs
                Pick(f.Button3, f.ColorDialog1, Color.Red)
                Pick(f.Button4, f.ColorDialog2, Color.Green)
                Pick(f.Button5, f.ColorDialog3, Color.Blue)
                Assert.Equal({Color.Red, Color.Green, Color.Blue}, {Settings.primarybackcolor, Settings.secondarybackcolor, Settings.textforcolor})
                ' The primary colour lands on Panel1, the secondary on the window's own BackColor,
                ' and the text colour on Button3's ForeColor.
                Assert.Equal({Color.Red, Color.Green, Color.Blue}, {other.Panel1.BackColor, other.BackColor, other.Button3.ForeColor})
            End Sub)
    End Sub

    <Fact>
    Public Sub EditTabsHidesATabAndTheChoiceOutlivesARestart()
        Run(Sub()
                Dim f = Fresh()
                Reveal(f.Button10).PerformClick()
                Assert.True(Forms.Edit_Tabs.Visible)
                ' OnClick flips the CheckBox as a user's click does, and that is what removes
                ' TabPage12 from TabControl2.
                Raise(Forms.Edit_Tabs.CheckBox8, "Click")
                Assert.DoesNotContain(f.TabPage12, f.TabControl2.TabPages.Cast(Of TabPage))
                Forms.Edit_Tabs.Close()
                f = Reopen()
                Assert.DoesNotContain(f.TabPage12, f.TabControl2.TabPages.Cast(Of TabPage))
                ' The closed Edit_Tabs was disposed, so Forms.Edit_Tabs builds a new one; its
                ' unticked CheckBox8 therefore comes from the saved choice, as does the missing
                ' page in the reopened Form1.
                Assert.False(Forms.Edit_Tabs.CheckBox8.Checked)
            End Sub)
    End Sub

    <Fact>
    Public Sub Halo2TabSlidesFourFloatsAndOpensItsSkulls()
        Run(Sub()
                Dim f = Fresh()
                Reveal(f.CheckBox36).Checked = True
                Slide(f.TrackBar5, 7)
                For Each offset In {&H2D4, &H2D8, &H2DC, &H2F4}
                    ' Each float is read at Target plus its offset in halo2.dll's file, Target
                    ' being where the pointer the program follows leads.
                    Assert.Equal(7.0F, PeekSingle("halo2.dll", Target + offset))
                Next
                f.Button7.PerformClick()
                Assert.True(Forms.Halo_2_Skulls.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub HaloCETabSlidesFloatsAndAnIntAndOpensItsSkulls()
        Run(Sub()
                Dim f = Fresh()
                Reveal(f.CheckBox37).Checked = True
                Slide(f.TrackBar6, 6)
                For Each offset In {&H310, &H314, &H318, &H330}
                    Assert.Equal(6.0F, PeekSingle("halo1.dll", Target + offset))
                Next
                f.CheckBox22.Checked = True
                Slide(f.TrackBar3, 120)
                ' The int goes straight to a fixed halo1.dll offset, with no pointer and no Target
                ' added.
                Assert.Equal(120, BitConverter.ToInt32(Peek("halo1.dll", &H2998448, 4), 0))
                f.Button8.PerformClick()
                Assert.True(Forms.Halo_CE_Skulls.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub HaloReachTabSlidesAFloat()
        Run(Sub()
                Dim f = Fresh()
                Reveal(f.CheckBox44).Checked = True
                Slide(f.TrackBar8, 110)
                Assert.Equal(110.0F, PeekSingle("haloreach.dll", &H27E1288))
            End Sub)
    End Sub

    <Theory>
    <InlineData("Halo_2_Skulls", "Button7", "halo2.dll", &H13B6170)>
    <InlineData("Halo_CE_Skulls", "Button8", "halo1.dll", &H1ABDCC2)>
    Public Sub SkullWindowTicksASkullAndHides(window As String, opener As String, file As String, blackEye As Integer)
        Run(Sub()
                Dim f = Fresh()
                Poke(file, blackEye, {0})
                Reveal(CType(f.Controls.Find(opener, True)(0), Button)).PerformClick()
                Dim skulls As Form = If(window = "Halo_2_Skulls", Forms.Halo_2_Skulls, Forms.Halo_CE_Skulls)
                Dim tips = If(window = "Halo_2_Skulls", Forms.Halo_2_Skulls.ToolTip1, Forms.Halo_CE_Skulls.ToolTip1)
                Dim box = CType(skulls.Controls.Find("CheckBox3", True)(0), CheckBox)
                Assert.Equal("Black Eye Skull", box.Text)
                Assert.NotEmpty(tips.GetToolTip(box))
                box.Checked = True
                Assert.Equal(1, Peek(file, blackEye, 1)(0))
                Assert.Equal(New Size(30, 20), Drag(skulls.Controls("Panel1")))
                CType(skulls.Controls.Find("Button1", True)(0), Button).PerformClick()
                Assert.False(skulls.Visible)
                ' Button1 hides the skull window without closing it, so the window is neither
                ' visible nor disposed.
                Assert.False(skulls.IsDisposed)
            End Sub)
    End Sub

    <Fact>
    Public Sub EditTabsWindowDragsAndCloses()
        Run(Sub()
                Dim f = Fresh()
                Reveal(f.Button10).PerformClick()
                Dim tabs = Forms.Edit_Tabs
                Assert.Equal(New Size(30, 20), Drag(tabs.Panel1))
                tabs.Button3.PerformClick()
                Assert.True(tabs.IsDisposed)
            End Sub)
    End Sub
End Class
