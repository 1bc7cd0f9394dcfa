Imports Memory
Imports System.Runtime.InteropServices.Marshal
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' One Mem for every handler of this form. Each handler opens the process, writes and closes
    ''' it again.
    ''' </summary>
    Dim m As New Mem

    ''' <summary>
    ''' Windows' key state query: the high bit is set while the key is down.
    ''' </summary>
    Public Declare Function GetAsyncKeyState Lib "user32" (ByVal vKey As Integer) As Short

    ''' <summary>
    ''' The file version of the main module of the running process named name.
    ''' </summary>
    Private Function GetFileVersionInfo(ByVal name As String) As String
        Return Process.GetProcessesByName(name)(0).MainModule.FileVersionInfo.FileVersion
    End Function

    ''' <summary>
    ''' Applies game tweaks from one form. Each checkbox or text box handler opens the process named
    ''' in ComboBox1, writes floats, integers or byte runs into its memory through the Memory.dll
    ''' object m, then closes it again, so no process handle outlives a single event. Trackbars copy
    ''' their value into a paired text box. That text box's TextChanged handler writes the value
    ''' only while the matching checkbox is checked, and unchecking writes fixed constants back. A
    ''' timer polls the chosen show and hide keys to restore or minimize the window. A console in
    ''' TextBox10 and ListBox1 runs typed commands and logs the detection status that appears in
    ''' Label2.
    ''' </summary>
    Private Sub CheckBox36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox36.CheckedChanged
        m.OpenProcess(ComboBox1.Text)
        ' Checked writes TextBox6's value to four floats behind one pointer. Unchecked writes a
        ' constant per offset (2.25, 2, 2 and 1.05), so one user value replaces four different
        ' restore values. Checked is read unchanged throughout, so only one of each pair of
        ' branches runs.
        If CheckBox36.Checked = False Then
            ' The address is a Memory.dll pointer chain: the pointer stored at halo2.dll+018172B0
            ' is read and hex offset 2D4 is added to it, so the target follows wherever that
            ' pointer currently leads.
            m.WriteMemory("halo2.dll+018172B0,2D4", "float", "2.25")
        End If
        If CheckBox36.Checked = True Then
            m.WriteMemory("halo2.dll+018172B0,2D4", "float", TextBox6.Text)
        End If
        If CheckBox36.Checked = False Then
            m.WriteMemory("halo2.dll+018172B0,2D8", "float", "2")
        End If
        If CheckBox36.Checked = True Then
            m.WriteMemory("halo2.dll+018172B0,2D8", "float", TextBox6.Text)
        End If
        If CheckBox36.Checked = False Then
            m.WriteMemory("halo2.dll+018172B0,2DC", "float", "2")
        End If
        If CheckBox36.Checked = True Then
            m.WriteMemory("halo2.dll+018172B0,2DC", "float", TextBox6.Text)
        End If
        If CheckBox36.Checked = False Then
            m.WriteMemory("halo2.dll+018172B0,2F4", "float", "1.05")
        End If
        If CheckBox36.Checked = True Then
            m.WriteMemory("halo2.dll+018172B0,2F4", "float", TextBox6.Text)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Fires on every edit, including each one TrackBar5 makes, and writes the same four offsets
    ''' CheckBox36 uses. It does this only while CheckBox36 is checked, so edits made while
    ''' unchecked change nothing until the box is ticked. Example: dragging to 100 sets the text to
    ''' 100, and 100 lands in all four floats.
    ''' </summary>
    Private Sub TextBox6_TextChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox6.TextChanged
        m.OpenProcess(ComboBox1.Text)
        If CheckBox36.Checked = True Then
            m.WriteMemory("halo2.dll+018172B0,2D4", "float", TextBox6.Text)
        End If
        If CheckBox36.Checked = True Then
            m.WriteMemory("halo2.dll+018172B0,2D8", "float", TextBox6.Text)
        End If
        If CheckBox36.Checked = True Then
            m.WriteMemory("halo2.dll+018172B0,2DC", "float", TextBox6.Text)
        End If
        If CheckBox36.Checked = True Then
            m.WriteMemory("halo2.dll+018172B0,2F4", "float", TextBox6.Text)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Value is an Integer converted to text. Setting Text raises TextBox6.TextChanged, which does
    ''' the memory write, so the slider never touches the game directly.
    ''' </summary>
    Private Sub TrackBar5_Scroll_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar5.Scroll
        TextBox6.Text = TrackBar5.Value
    End Sub

    ''' <summary>
    ''' Same pattern as TextBox6, but for the four floats behind the pointer at halo1.dll+02886470,
    ''' gated by CheckBox37.
    ''' </summary>
    Private Sub TextBox7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox7.TextChanged
        m.OpenProcess(ComboBox1.Text)
        If CheckBox37.Checked = True Then
            m.WriteMemory("halo1.dll+02886470,310", "float", TextBox7.Text)
        End If
        If CheckBox37.Checked = True Then
            m.WriteMemory("halo1.dll+02886470,314", "float", TextBox7.Text)
        End If
        If CheckBox37.Checked = True Then
            m.WriteMemory("halo1.dll+02886470,318", "float", TextBox7.Text)
        End If
        If CheckBox37.Checked = True Then
            m.WriteMemory("halo1.dll+02886470,330", "float", TextBox7.Text)
        End If
        m.CloseProcess()
    End Sub

    Private Sub TrackBar6_Scroll(ByVal sender As System.Object,
ByVal e As System.EventArgs)
    End Sub

    ''' <summary>
    ''' Feeds TextBox7, whose TextChanged handler performs the write.
    ''' </summary>
    Private Sub TrackBar6_Scroll_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar6.Scroll
        TextBox7.Text = TrackBar6.Value
    End Sub
    ''' <summary>
    ''' Checked applies TextBox7 to four offsets. Unchecked writes a constant per offset: 2.25, 2
    ''' and 2 for 310, 314 and 318, and 0.035 for 330. Keep each restore value paired with its own
    ''' offset when editing.
    ''' </summary>
    Private Sub CheckBox37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox37.CheckedChanged
        m.OpenProcess(ComboBox1.Text)
        If CheckBox37.Checked = True Then
            m.WriteMemory("halo1.dll+02886470,310", "float", TextBox7.Text)
        End If
        If CheckBox37.Checked = True Then
            m.WriteMemory("halo1.dll+02886470,314", "float", TextBox7.Text)
        End If
        If CheckBox37.Checked = True Then
            m.WriteMemory("halo1.dll+02886470,318", "float", TextBox7.Text)
        End If
        If CheckBox37.Checked = True Then
            m.WriteMemory("halo1.dll+02886470,330", "float", TextBox7.Text)
        End If
        If CheckBox37.Checked = False Then
            m.WriteMemory("halo1.dll+02886470,310", "float", "2.25")
        End If
        If CheckBox37.Checked = False Then
            m.WriteMemory("halo1.dll+02886470,314", "float", "2")
        End If
        If CheckBox37.Checked = False Then
            m.WriteMemory("halo1.dll+02886470,318", "float", "2")
        End If
        If CheckBox37.Checked = False Then
            m.WriteMemory("halo1.dll+02886470,330", "float", "0.035")
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' ShowDialog's result isn't tested, so cancelling still assigns the dialog's current Color,
    ''' which is the last accepted colour or the dialog default. Button4 and Button5 below behave
    ''' the same way with their own dialogs.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ColorDialog1.ShowDialog()
        Panel1.BackColor = ColorDialog1.Color
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ColorDialog2.ShowDialog()
        Button4.BackColor = ColorDialog2.Color
    End Sub

    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ColorDialog3.ShowDialog()
        Button5.BackColor = ColorDialog3.Color
    End Sub
    ''' <summary>
    ''' Couples the hotkey timer with Label18, its hint text. While this is unchecked, the show and
    ''' hide keys are not polled at all.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            topmosthotkey.Enabled = True
            Label18.Visible = True
        End If

        If CheckBox1.Checked = False Then
            topmosthotkey.Enabled = False
            Label18.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Starts or stops the CheckGameRunning timer and shows or hides its two status labels.
    ''' Label2's text is what Label2_TextChanged turns into console log lines.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            CheckGameRunning.Enabled = True
            Label1.Visible = True
            Label2.Visible = True
        End If

        If CheckBox2.Checked = False Then
            CheckGameRunning.Enabled = False
            Label1.Visible = False
            Label2.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Only toggles the taskbar button. The hotkey timer minimizes and restores the window either
    ''' way.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked = True Then
            Me.ShowInTaskbar = True
        End If
        If CheckBox4.Checked = False Then
            Me.ShowInTaskbar = False
        End If
    End Sub
    Private Sub CheckBox15_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox12_CheckedChanged_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Form.Opacity takes 0 to 1, so the trackbar value is scaled by 0.01: a value of 75 gives
    ''' 0.75. The bar's minimum decides the faintest reachable opacity.
    ''' </summary>
    Private Sub TrackBar1_Scroll_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        Me.Opacity = TrackBar1.Value * 0.01
    End Sub


    Private Sub topmosthotkey_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Form1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

    End Sub

    Private Sub Form1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

    End Sub

    ''' <summary>
    ''' Polls once per tick, so a key counts only if it is reported at the moment the tick fires.
    ''' </summary>
    Private Sub topmosthotkey_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles topmosthotkey.Tick
        ' Rebuilt every tick, so a new choice in ComboBox3 shows up in the hint without any other
        ' handler.
        Label18.Text = "Press " + ComboBox3.Text + " To Hide Menu!"
        ' Starts False. If ComboBox2's text matches none of the names below, no key is polled and
        ' the window is never restored by key.
        Dim KeyShowApp As Boolean
        ' Each name must match one of these texts exactly. PgUp and PgDn map to Keys.Prior and
        ' Keys.Next, and Num1 to Num6 map to the numeric keypad keys.
        If ComboBox2.Text = "Insert" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.Insert)
        End If
        If ComboBox2.Text = "Delete" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.Delete)
        End If
        If ComboBox2.Text = "Home" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.Home)
        End If
        If ComboBox2.Text = "End" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.End)
        End If
        If ComboBox2.Text = "PgUp" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.Prior)
        End If
        If ComboBox2.Text = "PgDn" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.Next)
        End If
        If ComboBox2.Text = "F1" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.F1)
        End If
        If ComboBox2.Text = "F2" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.F2)
        End If
        If ComboBox2.Text = "F3" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.F3)
        End If
        If ComboBox2.Text = "F4" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.F4)
        End If
        If ComboBox2.Text = "F5" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.F5)
        End If
        If ComboBox2.Text = "F6" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.F6)
        End If
        If ComboBox2.Text = "Num1" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.NumPad1)
        End If
        If ComboBox2.Text = "Num2" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.NumPad2)
        End If
        If ComboBox2.Text = "Num3" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.NumPad3)
        End If
        If ComboBox2.Text = "Num4" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.NumPad4)
        End If
        If ComboBox2.Text = "Num5" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.NumPad5)
        End If
        If ComboBox2.Text = "Num6" Then
            KeyShowApp = Form1.GetAsyncKeyState(Keys.NumPad6)
        End If

        ' A nonzero key state counts as pressed. Showing restores the window, puts it topmost and
        ' shows the hint. With CheckBox98 checked, it also writes a fixed float at an address
        ' whose module name is built from the process name: a process named X gives X.exe+38E7C4C.
        If KeyShowApp Then
            Me.WindowState = FormWindowState.Normal
            Label18.Visible = True
            Me.TopMost = True
            If CheckBox98.Checked = True Then
                m.OpenProcess(ComboBox1.Text)
                m.WriteMemory(ComboBox1.Text + ".exe+38E7C4C", "float", "2.350988702E-38")
                m.CloseProcess()
            End If
        End If
        ' Checked after the show key in the same tick. If both combo boxes name the same key, one
        ' press shows the window and then immediately minimizes it, because this branch runs last.
        Dim KeyHideApp As Boolean
        If ComboBox3.Text = "Insert" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.Insert)
        End If
        If ComboBox3.Text = "Delete" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.Delete)
        End If
        If ComboBox3.Text = "Home" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.Home)
        End If
        If ComboBox3.Text = "End" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.End)
        End If
        If ComboBox3.Text = "PgUp" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.Prior)
        End If
        If ComboBox3.Text = "PgDn" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.Next)
        End If
        If ComboBox3.Text = "F1" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.F1)
        End If
        If ComboBox3.Text = "F2" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.F2)
        End If
        If ComboBox3.Text = "F3" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.F3)
        End If
        If ComboBox3.Text = "F4" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.F4)
        End If
        If ComboBox3.Text = "F5" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.F5)
        End If
        If ComboBox3.Text = "F6" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.F6)
        End If
        If ComboBox3.Text = "Num1" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.NumPad1)
        End If
        If ComboBox3.Text = "Num2" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.NumPad2)
        End If
        If ComboBox3.Text = "Num3" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.NumPad3)
        End If
        If ComboBox3.Text = "Num4" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.NumPad4)
        End If
        If ComboBox3.Text = "Num5" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.NumPad5)
        End If
        If ComboBox3.Text = "Num6" Then
            KeyHideApp = Form1.GetAsyncKeyState(Keys.NumPad6)
        End If
        ' Drops TopMost before minimizing. With CheckBox98 checked, it writes 0 to the same
        ' address the show branch writes, so the two keys switch that value back and forth.
        If KeyHideApp Then
            Me.TopMost = False
            Me.WindowState = FormWindowState.Minimized
            Label18.Visible = False
            If CheckBox98.Checked = True Then
                m.OpenProcess(ComboBox1.Text)
                m.WriteMemory(ComboBox1.Text + ".exe+38E7C4C", "float", "0")
                m.CloseProcess()
            End If
        End If

    End Sub
    Private Sub Button6_Click_4(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The filter limits the picker to jpg, png and gif files. The chosen file is loaded
        ' straight from its path as TabPage1's background, and cancelling leaves the current
        ' image.
        Dim dlg As New OpenFileDialog
        dlg.Filter = "Choose Image(*.jpg;*.png;*.gif)|*.jpg;*.png;*.gif"
        If dlg.ShowDialog() = DialogResult.OK Then
            TabPage1.BackgroundImage = Image.FromFile(dlg.FileName)
        End If
    End Sub

    Private Sub Button7_Click_5(ByVal sender As System.Object, ByVal e As System.EventArgs)
        TabPage1.BackgroundImage = Nothing
    End Sub

    Private Sub CheckBox44_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox48_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Label9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label9.Click

    End Sub

    ''' <summary>
    ''' Writes a single float at a fixed module offset, with no pointer step because the address has
    ''' no comma. It writes only while CheckBox44 is checked.
    ''' </summary>
    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        m.OpenProcess(ComboBox1.Text)
        If CheckBox44.Checked = True Then
            m.WriteMemory("haloreach.dll+27E1288", "float", TextBox9.Text)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Feeds TextBox9, whose TextChanged handler performs the write.
    ''' </summary>
    Private Sub TrackBar8_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar8.Scroll
        TextBox9.Text = TrackBar8.Value
    End Sub

    Private Sub CheckBox48_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Byte patch: checked writes a fixed run over the bytes at the address, and unchecked writes a
    ''' different fixed sequence back. Both are eight bytes, so the restore covers exactly what the
    ''' patch replaced. Any edit must keep the two lengths equal.
    ''' </summary>
    Private Sub CheckBox50_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox50.CheckedChanged
        m.OpenProcess(ComboBox1.Text)
        If CheckBox50.Checked = True Then
            m.WriteMemory("halo2.dll+8E99B8", "bytes", "90 90 90 90 90 90 90 90")
        End If
        If CheckBox50.Checked = False Then
            m.WriteMemory("halo2.dll+8E99B8", "bytes", "F3 0F 11 83 84 01 00 00")
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Same patch pattern at another halo2.dll address, with eight bytes each way.
    ''' </summary>
    Private Sub CheckBox49_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox49.CheckedChanged
        m.OpenProcess(ComboBox1.Text)
        If CheckBox49.Checked = True Then
            m.WriteMemory("halo2.dll+8ECCBF", "bytes", "90 90 90 90 90 90 90 90")
        End If
        If CheckBox49.Checked = False Then
            m.WriteMemory("halo2.dll+8ECCBF", "bytes", "F3 0F 11 87 80 01 00 00")
        End If
        m.CloseProcess()
    End Sub


    Private Sub CheckBox51_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CheckBox52_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Nine bytes each way. Patch and restore must stay the same length here too.
    ''' </summary>
    Private Sub CheckBox54_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox54.CheckedChanged
        m.OpenProcess(ComboBox1.Text)
        If CheckBox54.Checked = True Then
            m.WriteMemory("haloreach.dll+496B58", "bytes", "90 90 90 90 90 90 90 90 90")
        End If
        If CheckBox54.Checked = False Then
            m.WriteMemory("haloreach.dll+496B58", "bytes", "F3 41 0F 11 83 E4 01 00 00")
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Same patch pattern with eight bytes each way.
    ''' </summary>
    Private Sub CheckBox53_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox53.CheckedChanged
        m.OpenProcess(ComboBox1.Text)
        If CheckBox53.Checked = True Then
            m.WriteMemory("haloreach.dll+49A0CA", "bytes", "90 90 90 90 90 90 90 90")
        End If
        If CheckBox53.Checked = False Then
            m.WriteMemory("haloreach.dll+49A0CA", "bytes", "F3 0F 11 83 E0 01 00 00")
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Two addresses are patched and restored together, and both get the identical restore
    ''' sequence, so the pair is always switched as one.
    ''' </summary>
    Private Sub CheckBox55_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox55.CheckedChanged
        m.OpenProcess(ComboBox1.Text)
        If CheckBox55.Checked = True Then
            m.WriteMemory("haloreach.dll+4C43B5", "bytes", "90 90 90 90 90 90 90 90")
            m.WriteMemory("haloreach.dll+4C4232", "bytes", "90 90 90 90 90 90 90 90")
        End If
        If CheckBox55.Checked = False Then
            m.WriteMemory("haloreach.dll+4C43B5", "bytes", "F3 0F 11 97 EC 01 00 00")
            m.WriteMemory("haloreach.dll+4C4232", "bytes", "F3 0F 11 97 EC 01 00 00")
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' The shortest patch: four bytes replaced and four restored.
    ''' </summary>
    Private Sub CheckBox56_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox56.CheckedChanged
        m.OpenProcess(ComboBox1.Text)
        If CheckBox56.Checked = True Then
            m.WriteMemory("haloreach.dll+4A30C2", "bytes", "90 90 90 90")
        End If
        If CheckBox56.Checked = False Then
            m.WriteMemory("haloreach.dll+4A30C2", "bytes", "89 44 1F 24")
        End If
        m.CloseProcess()
    End Sub

    Private Sub CheckBox57_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub


    Private Sub Button7_Click_6(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub Button7_Click_7(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Kills every process whose name equals ComboBox1's text, given without the .exe
        ' extension. The not-found message appears only when no process matched.
        Dim closeProc() As Process
        closeProc = Process.GetProcessesByName(ComboBox1.Text)
        For Each thisProc As Process In closeProc
            thisProc.Kill()
        Next
        If closeProc.Length = 0 Then
            MsgBox(ComboBox1.Text + " Not Found")
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    ''' <summary>
    ''' Each command runs only when the key state query reports Enter and the text equals the
    ''' command exactly. The checks run in order and most of them clear the text, so later checks in
    ''' the same call see an empty string and at most one command acts per press.
    ''' </summary>
    Private Sub TextBox10_KeyDown(sender As Object, e As KeyEventArgs) Handles TextBox10.KeyDown

        Dim p() As Process
        ' Snapshot taken on every key press, before any command runs. Only the kill command uses
        ' it.
        p = Process.GetProcessesByName(ComboBox1.Text)

        If Form1.GetAsyncKeyState(Keys.Enter) And TextBox10.Text = "commands" Then
            ListBox1.Items.Add("Commands list:")
            ListBox1.Items.Add("exit            - application exit")
            ListBox1.Items.Add("restart         - restart application")
            ListBox1.Items.Add("kill            - close game process")
            ListBox1.Items.Add("my info         - display system info")
            ListBox1.Items.Add("save log        - save console text to textfile")
            ListBox1.Items.Add("")
            TextBox10.Text = ""
        End If

        ' Restart and exit don't clear the text, since the application is closing or restarting
        ' anyway.
        If Form1.GetAsyncKeyState(Keys.Enter) And TextBox10.Text = "restart" Then
            Application.Restart()
        End If

        If Form1.GetAsyncKeyState(Keys.Enter) And TextBox10.Text = "help" Then
            ListBox1.Items.Add("type commands for command list")
            ListBox1.Items.Add("")
            TextBox10.Text = ""
        End If

        If Form1.GetAsyncKeyState(Keys.Enter) And TextBox10.Text = "exit" Then
            Me.Close()
        End If

        ' Output mode creates or overwrites console log.txt in the current directory, writing one
        ' line per ListBox item. The saved-to lines are added after FileClose, so they appear in
        ' the console but not in the file just written.
        If Form1.GetAsyncKeyState(Keys.Enter) And TextBox10.Text = "save log" Then
            ' File number 1 ties FileOpen to PrintLine, and FileClose with no arguments closes
            ' every file opened this way.
            FileOpen(1, My.Computer.FileSystem.CurrentDirectory + "/console log.txt", OpenMode.Output)
            For i = 0 To ListBox1.Items.Count - 1 Step 1
                PrintLine(1, ListBox1.Items(i))
                ' Cleared inside the loop, so with an empty log the text survives until the final
                ' Enter check below clears it.
                TextBox10.Text = ""
            Next i
            FileClose()
            ListBox1.Items.Add("console log.txt saved to ")
            ListBox1.Items.Add(My.Computer.FileSystem.CurrentDirectory)
            ListBox1.Items.Add("")
        End If

        ' Lists the machine name, OS name, platform and version, the user name, and the primary
        ' monitor size formatted as width x height, e.g. 1920x1080.
        If Form1.GetAsyncKeyState(Keys.Enter) And TextBox10.Text = "my info" Then
            ListBox1.Items.Add("System info:")
            ListBox1.Items.Add("Computer info      - " + My.Computer.Name)
            ListBox1.Items.Add("                   & " + My.Computer.Info.OSFullName)
            ListBox1.Items.Add("                   & " + My.Computer.Info.OSPlatform)
            ListBox1.Items.Add("                   & " + My.Computer.Info.OSVersion)
            ListBox1.Items.Add("Current user       - " + SystemInformation.UserName)
            ListBox1.Items.Add("Current resolution - " + SystemInformation.PrimaryMonitorSize.Width.ToString() + "x" + SystemInformation.PrimaryMonitorSize.Height.ToString())
            ListBox1.Items.Add("")
            TextBox10.Text = ""
        End If

        ' Uses the snapshot p: every matching process is killed with its own pair of log lines.
        ' The not-found line appears only when the snapshot was empty.
        If Form1.GetAsyncKeyState(Keys.Enter) And TextBox10.Text = "kill" Then
            TextBox10.Text = ""
            For Each proc As Process In p
                proc.Kill()
                ListBox1.Items.Add(ComboBox1.Text + ".exe killed")
                ListBox1.Items.Add("")
            Next
            TextBox10.Text = ""
            If p.Length = 0 Then
                ListBox1.Items.Add(ComboBox1.Text + ".exe could not be found")
                ListBox1.Items.Add("")
            End If
        End If

        ' Runs last, so unrecognized text such as a typo is discarded whenever Enter is seen.
        If Form1.GetAsyncKeyState(Keys.Enter) Then
            TextBox10.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Applies TextBox9 when checked and writes 90 when unchecked. TextBox9's own handler only
    ''' rewrites the value while this is checked.
    ''' </summary>
    Private Sub CheckBox44_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox44.CheckedChanged
        m.OpenProcess(ComboBox1.Text)
        If CheckBox44.Checked = True Then
            m.WriteMemory("haloreach.dll+27E1288", "float", TextBox9.Text)
        End If
        If CheckBox44.Checked = False Then
            m.WriteMemory("haloreach.dll+27E1288", "float", "90")
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Seven-byte patch at a halo1.dll address, restored with seven bytes.
    ''' </summary>
    Private Sub CheckBox31_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox31.CheckedChanged
        m.OpenProcess(ComboBox1.Text)
        If CheckBox31.Checked = True Then
            m.WriteMemory("halo1.dll+B44D89", "bytes", "90 90 90 90 90 90 90")
        End If
        If CheckBox31.Checked = False Then
            m.WriteMemory("halo1.dll+B44D89", "bytes", "66 89 85 FA 01 00 00")
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Five-byte patch, restored with five bytes.
    ''' </summary>
    Private Sub CheckBox30_CheckedChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox30.CheckedChanged
        m.OpenProcess(ComboBox1.Text)
        If CheckBox30.Checked = True Then
            m.WriteMemory("halo1.dll+BE5E9A", "bytes", "90 90 90 90 90")
        End If
        If CheckBox30.Checked = False Then
            m.WriteMemory("halo1.dll+BE5E9A", "bytes", "F3 0F 11 47 1C")
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Writes an integer, not a float, taken from TextBox4 at the moment of toggling. Unchecking
    ''' writes 90.
    ''' </summary>
    Private Sub CheckBox22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox22.CheckedChanged
        m.OpenProcess(ComboBox1.Text)
        If CheckBox22.Checked = True Then
            m.WriteMemory("halo1.dll+2998448", "int", TextBox4.Text)
        End If
        If CheckBox22.Checked = False Then
            m.WriteMemory("halo1.dll+2998448", "int", "90")
        End If
        m.CloseProcess()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Button8_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Turns status text into log lines. Active logs the found process and its version,
    ''' Searching... logs a search line, and any other text logs nothing. Each change of text adds
    ''' new lines, so repeated changes repeat the entries.
    ''' </summary>
    Private Sub Label2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.TextChanged
        If Label2.Text = "Active" Then
            ' The version string is compared with 1.1955.0.0 exactly. Any other value only adds a
            ' warning line, and no feature is disabled.
            Dim x As String = GetFileVersionInfo(ComboBox1.Text)
            m.OpenProcess(ComboBox1.Text)
            ListBox1.Items.Add(ComboBox1.Text + ".exe" + " found")
            ListBox1.Items.Add("Game version detected: " + x)
            ListBox1.Items.Add("")
            If x <> "1.1955.0.0" Then
                ListBox1.Items.Add("1.1955.0.0 expected! Some or all features may not work")
                ListBox1.Items.Add("")
            End If
            m.CloseProcess()

        End If

        If Label2.Text = "Searching..." Then
            ListBox1.Items.Add("Searching for " + ComboBox1.Text + ".exe")
            ListBox1.Items.Add("")
        End If

    End Sub


    Private Sub TextBox10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.Click

    End Sub

    Private Sub Button7_Click_8(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Halo_2_Skulls.Show()
    End Sub

    Private Sub Button8_Click_3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Halo_CE_Skulls.Show()
    End Sub

    Private Sub TextBox10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox10.TextChanged

    End Sub

    ''' <summary>
    ''' Sets Label2 to Active while a process named in ComboBox1 runs, else to Searching.... Only a
    ''' change of text raises Label2_TextChanged, so each state is logged once.
    ''' </summary>
    Private Sub CheckGameRunning_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckGameRunning.Tick
        If Process.GetProcessesByName(ComboBox1.Text).Length > 0 Then
            Label2.Text = "Active"
        Else
            Label2.Text = "Searching..."
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Edit_Tabs.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Drag the borderless window by Label18 or Label3: x and y hold the cursor's offset from the
    ''' form's top-left corner, captured on mouse down, and a left-button move keeps that point
    ''' under the cursor.
    ''' </summary>
    Dim newpoint As New Point
    Dim x As Integer
    Dim y As Integer
    Private Sub Label18_MouseDown(ByVal sender As System.Object, ByVal e As MouseEventArgs) Handles Label18.MouseDown, Label3.MouseDown
        x = (MousePosition.X - Me.Location.X)
        y = (MousePosition.Y - Me.Location.Y)
    End Sub
    Private Sub Label18_MouseMove(ByVal sender As System.Object, ByVal e As MouseEventArgs) Handles Label18.MouseMove, Label3.MouseMove
        If e.Button = Windows.Forms.MouseButtons.Left Then
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Me.Location = newpoint
        End If
    End Sub

    ''' <summary>
    ''' Feeds TextBox4, whose TextChanged handler performs the write.
    ''' </summary>
    Private Sub TrackBar3_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar3.Scroll
        TextBox4.Text = TrackBar3.Value
    End Sub

    ''' <summary>
    ''' Writes TextBox4's value as an integer at the address CheckBox22 uses, only while it is
    ''' checked.
    ''' </summary>
    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox4.TextChanged
        m.OpenProcess(ComboBox1.Text)
        If CheckBox22.Checked = True Then
            m.WriteMemory("halo1.dll+2998448", "int", TextBox4.Text)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Applies the tabs that Edit_Tabs saved: each page whose setting is False is removed, so the
    ''' window matches Edit_Tabs' boxes.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If My.Settings.showwelcome = False Then
            TabControl1.TabPages.Remove(TabPage1)
        End If
        If My.Settings.showconsole = False Then
            TabControl1.TabPages.Remove(TabPage9)
        End If
        If My.Settings.haloreachtab = False Then
            TabControl2.TabPages.Remove(TabPage6)
        End If
        If My.Settings.halocetab = False Then
            TabControl2.TabPages.Remove(TabPage7)
        End If
        If My.Settings.halo2tab = False Then
            TabControl2.TabPages.Remove(TabPage8)
        End If
        If My.Settings.halo3tab = False Then
            TabControl2.TabPages.Remove(TabPage10)
        End If
        If My.Settings.h3odsttab = False Then
            TabControl2.TabPages.Remove(TabPage3)
        End If
        If My.Settings.halo4tab = False Then
            TabControl2.TabPages.Remove(TabPage12)
        End If
    End Sub
End Class
