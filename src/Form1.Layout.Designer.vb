<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeFrameAndTabs()
        ' 
        ' Panel1
        ' 
        Panel1.BackColor = My.MySettings.Default.primarybackcolor
        Panel1.Controls.Add(Button2)
        Panel1.Controls.Add(Button1)
        Panel1.Controls.Add(Label18)
        Panel1.Controls.Add(Label2)
        Panel1.Controls.Add(Label1)
        Panel1.DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "primarybackcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        Panel1.Dock = DockStyle.Top
        Panel1.Location = New Point(0, 0)
        Panel1.Name = "Panel1"
        Panel1.Size = New Size(600, 30)
        Panel1.TabIndex = 0
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Location = New Point(8, 8)
        Label1.Name = "Label1"
        Label1.Size = New Size(80, 15)
        Label1.TabIndex = 4
        Label1.Text = "Game Status:"
        ' 
        ' Label2
        ' 
        Label2.AutoSize = True
        Label2.Location = New Point(95, 8)
        Label2.Name = "Label2"
        Label2.Size = New Size(80, 15)
        Label2.TabIndex = 3
        Label2.Text = "Waiting"
        ' 
        ' Label18
        ' 
        Label18.AutoSize = True
        Label18.Location = New Point(200, 8)
        Label18.Name = "Label18"
        Label18.Size = New Size(150, 15)
        Label18.TabIndex = 2
        Label18.Visible = False
        ' 
        ' Button1
        ' 
        Button1.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Button1.FlatAppearance.BorderSize = 0
        Button1.FlatStyle = FlatStyle.Flat
        Button1.Location = New Point(572, 2)
        Button1.Name = "Button1"
        Button1.Size = New Size(26, 26)
        Button1.TabIndex = 1
        Button1.Text = "X"
        Button1.UseVisualStyleBackColor = True
        ' 
        ' Button2
        ' 
        Button2.Anchor = AnchorStyles.Top Or AnchorStyles.Right
        Button2.FlatAppearance.BorderSize = 0
        Button2.FlatStyle = FlatStyle.Flat
        Button2.Location = New Point(544, 2)
        Button2.Name = "Button2"
        Button2.Size = New Size(26, 26)
        Button2.TabIndex = 0
        Button2.Text = "_"
        Button2.UseVisualStyleBackColor = True
        ' 
        ' Panel2
        ' 
        Panel2.BackColor = My.MySettings.Default.primarybackcolor
        Panel2.DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "primarybackcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        Panel2.Dock = DockStyle.Bottom
        Panel2.Location = New Point(0, 450)
        Panel2.Name = "Panel2"
        Panel2.Size = New Size(600, 10)
        Panel2.TabIndex = 3
        ' 
        ' Panel3
        ' 
        Panel3.BackColor = My.MySettings.Default.primarybackcolor
        Panel3.DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "primarybackcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        Panel3.Dock = DockStyle.Left
        Panel3.Location = New Point(0, 30)
        Panel3.Name = "Panel3"
        Panel3.Size = New Size(5, 420)
        Panel3.TabIndex = 2
        ' 
        ' Panel4
        ' 
        Panel4.BackColor = My.MySettings.Default.primarybackcolor
        Panel4.DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "primarybackcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        Panel4.Dock = DockStyle.Right
        Panel4.Location = New Point(595, 30)
        Panel4.Name = "Panel4"
        Panel4.Size = New Size(5, 420)
        Panel4.TabIndex = 1
        ' 
        ' TabControl1
        ' 
        TabControl1.Controls.Add(TabPage1)
        TabControl1.Controls.Add(TabPage2)
        TabControl1.Controls.Add(TabPage9)
        TabControl1.Controls.Add(TabPage4)
        TabControl1.Dock = DockStyle.Fill
        TabControl1.Location = New Point(5, 30)
        TabControl1.Name = "TabControl1"
        TabControl1.SelectedIndex = 0
        TabControl1.Size = New Size(590, 420)
        TabControl1.TabIndex = 0
        ' 
        ' TabPage1
        ' 
        TabPage1.Controls.Add(Label3)
        TabPage1.BackColor = My.MySettings.Default.secondarybackcolor
        TabPage1.DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "secondarybackcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        TabPage1.Location = New Point(4, 24)
        TabPage1.Name = "TabPage1"
        TabPage1.Size = New Size(582, 392)
        TabPage1.TabIndex = 0
        TabPage1.Text = "Welcome"
        ' 
        ' Label3
        ' 
        Label3.Dock = DockStyle.Fill
        Label3.Location = New Point(0, 0)
        Label3.Name = "Label3"
        Label3.Size = New Size(582, 392)
        Label3.TabIndex = 0
        Label3.Text = "Welcome! Start the game, then pick your tweaks on the Games tab."
        Label3.TextAlign = ContentAlignment.MiddleCenter
        ' 
        ' TabPage2
        ' 
        TabPage2.Controls.Add(TabControl2)
        TabPage2.BackColor = My.MySettings.Default.secondarybackcolor
        TabPage2.DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "secondarybackcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        TabPage2.Location = New Point(4, 24)
        TabPage2.Name = "TabPage2"
        TabPage2.Size = New Size(582, 392)
        TabPage2.TabIndex = 1
        TabPage2.Text = "Games"
        ' 
        ' TabControl2
        ' 
        TabControl2.Controls.Add(TabPage6)
        TabControl2.Controls.Add(TabPage7)
        TabControl2.Controls.Add(TabPage8)
        TabControl2.Controls.Add(TabPage11)
        TabControl2.Controls.Add(TabPage10)
        TabControl2.Controls.Add(TabPage3)
        TabControl2.Controls.Add(TabPage12)
        TabControl2.Dock = DockStyle.Fill
        TabControl2.Location = New Point(0, 0)
        TabControl2.Name = "TabControl2"
        TabControl2.SelectedIndex = 0
        TabControl2.Size = New Size(582, 392)
        TabControl2.TabIndex = 0
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeGameTabs()
        ' 
        ' TabPage6
        ' 
        TabPage6.Controls.Add(GroupBox6)
        TabPage6.Controls.Add(GroupBox13)
        TabPage6.BackColor = My.MySettings.Default.secondarybackcolor
        TabPage6.DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "secondarybackcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        TabPage6.Location = New Point(4, 24)
        TabPage6.Name = "TabPage6"
        TabPage6.Size = New Size(574, 368)
        TabPage6.TabIndex = 0
        TabPage6.Text = "Halo Reach"
        ' 
        ' GroupBox13
        ' 
        GroupBox13.Controls.Add(TextBox9)
        GroupBox13.Controls.Add(CheckBox44)
        GroupBox13.Controls.Add(TrackBar8)
        GroupBox13.Location = New Point(8, 8)
        GroupBox13.Name = "GroupBox13"
        GroupBox13.Size = New Size(555, 100)
        GroupBox13.TabIndex = 0
        GroupBox13.Text = "Values"
        ' 
        ' CheckBox44
        ' 
        CheckBox44.AutoSize = True
        CheckBox44.Location = New Point(12, 22)
        CheckBox44.Name = "CheckBox44"
        CheckBox44.Size = New Size(200, 19)
        CheckBox44.TabIndex = 1
        CheckBox44.Text = "Set float at haloreach.dll+27E1288"
        ' 
        ' TrackBar8
        ' 
        TrackBar8.Maximum = 150
        TrackBar8.Minimum = 60
        TrackBar8.TickFrequency = 10
        TrackBar8.Value = 90
        TrackBar8.Location = New Point(12, 46)
        TrackBar8.Name = "TrackBar8"
        TrackBar8.Size = New Size(300, 45)
        TrackBar8.TabIndex = 0
        ' 
        ' TextBox9
        ' 
        TextBox9.Location = New Point(320, 50)
        TextBox9.Name = "TextBox9"
        TextBox9.Size = New Size(60, 23)
        TextBox9.TabIndex = 2
        TextBox9.Text = "90"
        ' 
        ' GroupBox6
        ' 
        GroupBox6.Controls.Add(CheckBox56)
        GroupBox6.Controls.Add(CheckBox55)
        GroupBox6.Controls.Add(CheckBox54)
        GroupBox6.Controls.Add(CheckBox53)
        GroupBox6.Location = New Point(8, 114)
        GroupBox6.Name = "GroupBox6"
        GroupBox6.Size = New Size(555, 126)
        GroupBox6.TabIndex = 1
        GroupBox6.Text = "Patches"
        ' 
        ' CheckBox53
        ' 
        CheckBox53.AutoSize = True
        CheckBox53.Location = New Point(12, 22)
        CheckBox53.Name = "CheckBox53"
        CheckBox53.Size = New Size(200, 19)
        CheckBox53.TabIndex = 0
        CheckBox53.Text = "NOP haloreach.dll+49A0CA"
        ' 
        ' CheckBox54
        ' 
        CheckBox54.AutoSize = True
        CheckBox54.Location = New Point(12, 46)
        CheckBox54.Name = "CheckBox54"
        CheckBox54.Size = New Size(200, 19)
        CheckBox54.TabIndex = 1
        CheckBox54.Text = "NOP haloreach.dll+496B58"
        ' 
        ' CheckBox55
        ' 
        CheckBox55.AutoSize = True
        CheckBox55.Location = New Point(12, 70)
        CheckBox55.Name = "CheckBox55"
        CheckBox55.Size = New Size(200, 19)
        CheckBox55.TabIndex = 2
        CheckBox55.Text = "NOP haloreach.dll+4C43B5 and +4C4232"
        ' 
        ' CheckBox56
        ' 
        CheckBox56.AutoSize = True
        CheckBox56.Location = New Point(12, 94)
        CheckBox56.Name = "CheckBox56"
        CheckBox56.Size = New Size(200, 19)
        CheckBox56.TabIndex = 3
        CheckBox56.Text = "NOP haloreach.dll+4A30C2"
        ' 
        ' TabPage7
        ' 
        TabPage7.Controls.Add(GroupBox7)
        TabPage7.Controls.Add(GroupBox8)
        TabPage7.Controls.Add(GroupBox10)
        TabPage7.BackColor = My.MySettings.Default.secondarybackcolor
        TabPage7.DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "secondarybackcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        TabPage7.Location = New Point(4, 24)
        TabPage7.Name = "TabPage7"
        TabPage7.Size = New Size(574, 368)
        TabPage7.TabIndex = 1
        TabPage7.Text = "Halo CE"
        ' 
        ' GroupBox10
        ' 
        GroupBox10.Controls.Add(Button8)
        GroupBox10.Controls.Add(TextBox7)
        GroupBox10.Controls.Add(CheckBox37)
        GroupBox10.Controls.Add(TrackBar6)
        GroupBox10.Location = New Point(8, 8)
        GroupBox10.Name = "GroupBox10"
        GroupBox10.Size = New Size(555, 100)
        GroupBox10.TabIndex = 0
        GroupBox10.Text = "Values"
        ' 
        ' CheckBox37
        ' 
        CheckBox37.AutoSize = True
        CheckBox37.Location = New Point(12, 22)
        CheckBox37.Name = "CheckBox37"
        CheckBox37.Size = New Size(200, 19)
        CheckBox37.TabIndex = 1
        CheckBox37.Text = "Set 4 floats at halo1.dll+02886470 ptr"
        ' 
        ' TrackBar6
        ' 
        TrackBar6.Maximum = 10
        TrackBar6.Minimum = 1
        TrackBar6.TickFrequency = 1
        TrackBar6.Value = 2
        TrackBar6.Location = New Point(12, 46)
        TrackBar6.Name = "TrackBar6"
        TrackBar6.Size = New Size(300, 45)
        TrackBar6.TabIndex = 0
        ' 
        ' TextBox7
        ' 
        TextBox7.Location = New Point(320, 50)
        TextBox7.Name = "TextBox7"
        TextBox7.Size = New Size(60, 23)
        TextBox7.TabIndex = 2
        TextBox7.Text = "2"
        ' 
        ' Button8
        ' 
        Button8.Location = New Point(460, 46)
        Button8.Name = "Button8"
        Button8.Size = New Size(80, 25)
        Button8.TabIndex = 3
        Button8.Text = "Skulls"
        ' 
        ' GroupBox8
        ' 
        GroupBox8.Controls.Add(TextBox4)
        GroupBox8.Controls.Add(CheckBox22)
        GroupBox8.Controls.Add(TrackBar3)
        GroupBox8.Location = New Point(8, 114)
        GroupBox8.Name = "GroupBox8"
        GroupBox8.Size = New Size(555, 100)
        GroupBox8.TabIndex = 1
        GroupBox8.Text = "Values"
        ' 
        ' CheckBox22
        ' 
        CheckBox22.AutoSize = True
        CheckBox22.Location = New Point(12, 22)
        CheckBox22.Name = "CheckBox22"
        CheckBox22.Size = New Size(200, 19)
        CheckBox22.TabIndex = 1
        CheckBox22.Text = "Set int at halo1.dll+2998448"
        ' 
        ' TrackBar3
        ' 
        TrackBar3.Maximum = 150
        TrackBar3.Minimum = 60
        TrackBar3.TickFrequency = 10
        TrackBar3.Value = 90
        TrackBar3.Location = New Point(12, 46)
        TrackBar3.Name = "TrackBar3"
        TrackBar3.Size = New Size(300, 45)
        TrackBar3.TabIndex = 0
        ' 
        ' TextBox4
        ' 
        TextBox4.Location = New Point(320, 50)
        TextBox4.Name = "TextBox4"
        TextBox4.Size = New Size(60, 23)
        TextBox4.TabIndex = 2
        TextBox4.Text = "90"
        ' 
        ' GroupBox7
        ' 
        GroupBox7.Controls.Add(CheckBox30)
        GroupBox7.Controls.Add(CheckBox31)
        GroupBox7.Location = New Point(8, 220)
        GroupBox7.Name = "GroupBox7"
        GroupBox7.Size = New Size(555, 78)
        GroupBox7.TabIndex = 2
        GroupBox7.Text = "Patches"
        ' 
        ' CheckBox31
        ' 
        CheckBox31.AutoSize = True
        CheckBox31.Location = New Point(12, 22)
        CheckBox31.Name = "CheckBox31"
        CheckBox31.Size = New Size(200, 19)
        CheckBox31.TabIndex = 0
        CheckBox31.Text = "NOP halo1.dll+B44D89"
        ' 
        ' CheckBox30
        ' 
        CheckBox30.AutoSize = True
        CheckBox30.Location = New Point(12, 46)
        CheckBox30.Name = "CheckBox30"
        CheckBox30.Size = New Size(200, 19)
        CheckBox30.TabIndex = 1
        CheckBox30.Text = "NOP halo1.dll+BE5E9A"
        ' 
        ' TabPage8
        ' 
        TabPage8.Controls.Add(GroupBox5)
        TabPage8.Controls.Add(GroupBox9)
        TabPage8.BackColor = My.MySettings.Default.secondarybackcolor
        TabPage8.DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "secondarybackcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        TabPage8.Location = New Point(4, 24)
        TabPage8.Name = "TabPage8"
        TabPage8.Size = New Size(574, 368)
        TabPage8.TabIndex = 2
        TabPage8.Text = "Halo 2"
        ' 
        ' GroupBox9
        ' 
        GroupBox9.Controls.Add(Button7)
        GroupBox9.Controls.Add(TextBox6)
        GroupBox9.Controls.Add(CheckBox36)
        GroupBox9.Controls.Add(TrackBar5)
        GroupBox9.Location = New Point(8, 8)
        GroupBox9.Name = "GroupBox9"
        GroupBox9.Size = New Size(555, 100)
        GroupBox9.TabIndex = 0
        GroupBox9.Text = "Values"
        ' 
        ' CheckBox36
        ' 
        CheckBox36.AutoSize = True
        CheckBox36.Location = New Point(12, 22)
        CheckBox36.Name = "CheckBox36"
        CheckBox36.Size = New Size(200, 19)
        CheckBox36.TabIndex = 1
        CheckBox36.Text = "Set 4 floats at halo2.dll+018172B0 ptr"
        ' 
        ' TrackBar5
        ' 
        TrackBar5.Maximum = 10
        TrackBar5.Minimum = 1
        TrackBar5.TickFrequency = 1
        TrackBar5.Value = 2
        TrackBar5.Location = New Point(12, 46)
        TrackBar5.Name = "TrackBar5"
        TrackBar5.Size = New Size(300, 45)
        TrackBar5.TabIndex = 0
        ' 
        ' TextBox6
        ' 
        TextBox6.Location = New Point(320, 50)
        TextBox6.Name = "TextBox6"
        TextBox6.Size = New Size(60, 23)
        TextBox6.TabIndex = 2
        TextBox6.Text = "2"
        ' 
        ' Button7
        ' 
        Button7.Location = New Point(460, 46)
        Button7.Name = "Button7"
        Button7.Size = New Size(80, 25)
        Button7.TabIndex = 3
        Button7.Text = "Skulls"
        ' 
        ' GroupBox5
        ' 
        GroupBox5.Controls.Add(CheckBox49)
        GroupBox5.Controls.Add(CheckBox50)
        GroupBox5.Location = New Point(8, 114)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New Size(555, 78)
        GroupBox5.TabIndex = 1
        GroupBox5.Text = "Patches"
        ' 
        ' CheckBox50
        ' 
        CheckBox50.AutoSize = True
        CheckBox50.Location = New Point(12, 22)
        CheckBox50.Name = "CheckBox50"
        CheckBox50.Size = New Size(200, 19)
        CheckBox50.TabIndex = 0
        CheckBox50.Text = "NOP halo2.dll+8E99B8"
        ' 
        ' CheckBox49
        ' 
        CheckBox49.AutoSize = True
        CheckBox49.Location = New Point(12, 46)
        CheckBox49.Name = "CheckBox49"
        CheckBox49.Size = New Size(200, 19)
        CheckBox49.TabIndex = 1
        CheckBox49.Text = "NOP halo2.dll+8ECCBF"
        ' 
        ' TabPage11
        ' 
        TabPage11.BackColor = My.MySettings.Default.secondarybackcolor
        TabPage11.DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "secondarybackcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        TabPage11.Location = New Point(4, 24)
        TabPage11.Name = "TabPage11"
        TabPage11.Size = New Size(574, 368)
        TabPage11.TabIndex = 3
        TabPage11.Text = "Halo 2A"
        ' 
        ' TabPage10
        ' 
        TabPage10.BackColor = My.MySettings.Default.secondarybackcolor
        TabPage10.DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "secondarybackcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        TabPage10.Location = New Point(4, 24)
        TabPage10.Name = "TabPage10"
        TabPage10.Size = New Size(574, 368)
        TabPage10.TabIndex = 4
        TabPage10.Text = "Halo 3"
        ' 
        ' TabPage3
        ' 
        TabPage3.BackColor = My.MySettings.Default.secondarybackcolor
        TabPage3.DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "secondarybackcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        TabPage3.Location = New Point(4, 24)
        TabPage3.Name = "TabPage3"
        TabPage3.Size = New Size(574, 368)
        TabPage3.TabIndex = 5
        TabPage3.Text = "Halo 3: ODST"
        ' 
        ' TabPage12
        ' 
        TabPage12.BackColor = My.MySettings.Default.secondarybackcolor
        TabPage12.DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "secondarybackcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        TabPage12.Location = New Point(4, 24)
        TabPage12.Name = "TabPage12"
        TabPage12.Size = New Size(574, 368)
        TabPage12.TabIndex = 6
        TabPage12.Text = "Halo 4"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeConsoleAndSettingsTabs()
        ' 
        ' TabPage9
        ' 
        TabPage9.Controls.Add(ListBox1)
        TabPage9.Controls.Add(TextBox10)
        TabPage9.BackColor = My.MySettings.Default.secondarybackcolor
        TabPage9.DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "secondarybackcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        TabPage9.Location = New Point(4, 24)
        TabPage9.Name = "TabPage9"
        TabPage9.Size = New Size(582, 392)
        TabPage9.TabIndex = 2
        TabPage9.Text = "Console"
        ' 
        ' ListBox1
        ' 
        ListBox1.Dock = DockStyle.Fill
        ListBox1.FormattingEnabled = True
        ListBox1.IntegralHeight = False
        ListBox1.Location = New Point(0, 0)
        ListBox1.Name = "ListBox1"
        ListBox1.Size = New Size(582, 369)
        ListBox1.TabIndex = 1
        ' 
        ' TextBox10
        ' 
        TextBox10.Dock = DockStyle.Bottom
        TextBox10.Location = New Point(0, 369)
        TextBox10.Name = "TextBox10"
        TextBox10.Size = New Size(582, 23)
        TextBox10.TabIndex = 0
        ' 
        ' TabPage4
        ' 
        TabPage4.Controls.Add(GroupBox3)
        TabPage4.Controls.Add(GroupBox24)
        TabPage4.Controls.Add(GroupBox1)
        TabPage4.Controls.Add(GroupBox15)
        TabPage4.BackColor = My.MySettings.Default.secondarybackcolor
        TabPage4.DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "secondarybackcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        TabPage4.Location = New Point(4, 24)
        TabPage4.Name = "TabPage4"
        TabPage4.Size = New Size(582, 392)
        TabPage4.TabIndex = 3
        TabPage4.Text = "Settings"
        ' 
        ' GroupBox15
        ' 
        GroupBox15.Controls.Add(ComboBox1)
        GroupBox15.Controls.Add(Label7)
        GroupBox15.Location = New Point(8, 8)
        GroupBox15.Name = "GroupBox15"
        GroupBox15.Size = New Size(280, 60)
        GroupBox15.TabIndex = 0
        GroupBox15.Text = "Game"
        ' 
        ' Label7
        ' 
        Label7.AutoSize = True
        Label7.Location = New Point(10, 26)
        Label7.Name = "Label7"
        Label7.Size = New Size(80, 15)
        Label7.TabIndex = 0
        Label7.Text = "Game process:"
        ' 
        ' ComboBox1
        ' 
        ComboBox1.FormattingEnabled = True
        ComboBox1.Items.AddRange(New Object() {"MCC-Win64-Shipping"})
        ComboBox1.Location = New Point(110, 22)
        ComboBox1.Name = "ComboBox1"
        ComboBox1.Size = New Size(160, 23)
        ComboBox1.TabIndex = 1
        ComboBox1.Text = "MCC-Win64-Shipping"
        ' 
        ' GroupBox1
        ' 
        GroupBox1.Controls.Add(Button10)
        GroupBox1.Controls.Add(CheckBox4)
        GroupBox1.Controls.Add(CheckBox2)
        GroupBox1.Location = New Point(8, 74)
        GroupBox1.Name = "GroupBox1"
        GroupBox1.Size = New Size(280, 110)
        GroupBox1.TabIndex = 1
        GroupBox1.Text = "General"
        ' 
        ' CheckBox2
        ' 
        CheckBox2.AutoSize = True
        CheckBox2.Checked = True
        CheckBox2.CheckState = CheckState.Checked
        CheckBox2.Location = New Point(10, 22)
        CheckBox2.Name = "CheckBox2"
        CheckBox2.Size = New Size(200, 19)
        CheckBox2.TabIndex = 0
        CheckBox2.Text = "Check if game is running"
        ' 
        ' CheckBox4
        ' 
        CheckBox4.AutoSize = True
        CheckBox4.Checked = True
        CheckBox4.CheckState = CheckState.Checked
        CheckBox4.Location = New Point(10, 46)
        CheckBox4.Name = "CheckBox4"
        CheckBox4.Size = New Size(200, 19)
        CheckBox4.TabIndex = 1
        CheckBox4.Text = "Show in taskbar"
        ' 
        ' Button10
        ' 
        Button10.Location = New Point(10, 72)
        Button10.Name = "Button10"
        Button10.Size = New Size(100, 25)
        Button10.TabIndex = 2
        Button10.Text = "Edit Tabs"
        ' 
        ' GroupBox24
        ' 
        GroupBox24.Controls.Add(CheckBox98)
        GroupBox24.Controls.Add(ComboBox3)
        GroupBox24.Controls.Add(ComboBox2)
        GroupBox24.Controls.Add(Label20)
        GroupBox24.Controls.Add(Label19)
        GroupBox24.Controls.Add(CheckBox1)
        GroupBox24.Location = New Point(296, 8)
        GroupBox24.Name = "GroupBox24"
        GroupBox24.Size = New Size(278, 176)
        GroupBox24.TabIndex = 2
        GroupBox24.Text = "Hotkeys"
        ' 
        ' CheckBox1
        ' 
        CheckBox1.AutoSize = True
        CheckBox1.Location = New Point(10, 22)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New Size(200, 19)
        CheckBox1.TabIndex = 0
        CheckBox1.Text = "Enable hotkeys"
        ' 
        ' Label19
        ' 
        Label19.AutoSize = True
        Label19.Location = New Point(10, 54)
        Label19.Name = "Label19"
        Label19.Size = New Size(80, 15)
        Label19.TabIndex = 1
        Label19.Text = "Show key:"
        ' 
        ' ComboBox2
        ' 
        ComboBox2.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBox2.FormattingEnabled = True
        ComboBox2.Items.AddRange(New Object() {"Insert", "Delete", "Home", "End", "PgUp", "PgDn", "F1", "F2", "F3", "F4", "F5", "F6", "Num1", "Num2", "Num3", "Num4", "Num5", "Num6"})
        ComboBox2.Location = New Point(90, 50)
        ComboBox2.Name = "ComboBox2"
        ComboBox2.Size = New Size(100, 23)
        ComboBox2.TabIndex = 3
        ComboBox2.SelectedIndex = 0
        ' 
        ' Label20
        ' 
        Label20.AutoSize = True
        Label20.Location = New Point(10, 82)
        Label20.Name = "Label20"
        Label20.Size = New Size(80, 15)
        Label20.TabIndex = 2
        Label20.Text = "Hide key:"
        ' 
        ' ComboBox3
        ' 
        ComboBox3.DropDownStyle = ComboBoxStyle.DropDownList
        ComboBox3.FormattingEnabled = True
        ComboBox3.Items.AddRange(New Object() {"Insert", "Delete", "Home", "End", "PgUp", "PgDn", "F1", "F2", "F3", "F4", "F5", "F6", "Num1", "Num2", "Num3", "Num4", "Num5", "Num6"})
        ComboBox3.Location = New Point(90, 78)
        ComboBox3.Name = "ComboBox3"
        ComboBox3.Size = New Size(100, 23)
        ComboBox3.TabIndex = 4
        ComboBox3.SelectedIndex = 1
        ' 
        ' CheckBox98
        ' 
        CheckBox98.AutoSize = True
        CheckBox98.Location = New Point(10, 106)
        CheckBox98.Name = "CheckBox98"
        CheckBox98.Size = New Size(200, 19)
        CheckBox98.TabIndex = 5
        CheckBox98.Text = "Write MCC+38E7C4C on show/hide"
        ' 
        ' GroupBox3
        ' 
        GroupBox3.Controls.Add(Label14)
        GroupBox3.Controls.Add(TrackBar1)
        GroupBox3.Controls.Add(Label9)
        GroupBox3.Controls.Add(Label8)
        GroupBox3.Controls.Add(Label5)
        GroupBox3.Controls.Add(Button5)
        GroupBox3.Controls.Add(Button4)
        GroupBox3.Controls.Add(Button3)
        GroupBox3.Location = New Point(8, 190)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New Size(566, 120)
        GroupBox3.TabIndex = 3
        GroupBox3.Text = "Theme"
        ' 
        ' Button3
        ' 
        Button3.FlatStyle = FlatStyle.Flat
        Button3.Location = New Point(10, 22)
        Button3.Name = "Button3"
        Button3.Size = New Size(30, 22)
        Button3.TabIndex = 0
        ' 
        ' Label5
        ' 
        Label5.AutoSize = True
        Label5.Location = New Point(46, 26)
        Label5.Name = "Label5"
        Label5.Size = New Size(80, 15)
        Label5.TabIndex = 3
        Label5.Text = "Primary color"
        ' 
        ' Button4
        ' 
        Button4.BackColor = My.MySettings.Default.secondarybackcolor
        Button4.DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "secondarybackcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        Button4.FlatStyle = FlatStyle.Flat
        Button4.Location = New Point(10, 50)
        Button4.Name = "Button4"
        Button4.Size = New Size(30, 22)
        Button4.TabIndex = 1
        ' 
        ' Label8
        ' 
        Label8.AutoSize = True
        Label8.Location = New Point(46, 54)
        Label8.Name = "Label8"
        Label8.Size = New Size(80, 15)
        Label8.TabIndex = 4
        Label8.Text = "Secondary color"
        ' 
        ' Button5
        ' 
        Button5.BackColor = My.MySettings.Default.textforcolor
        Button5.DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "textforcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        Button5.FlatStyle = FlatStyle.Flat
        Button5.Location = New Point(10, 78)
        Button5.Name = "Button5"
        Button5.Size = New Size(30, 22)
        Button5.TabIndex = 2
        ' 
        ' Label9
        ' 
        Label9.AutoSize = True
        Label9.Location = New Point(46, 82)
        Label9.Name = "Label9"
        Label9.Size = New Size(80, 15)
        Label9.TabIndex = 5
        Label9.Text = "Text color"
        ' 
        ' TrackBar1
        ' 
        TrackBar1.Maximum = 100
        TrackBar1.Minimum = 20
        TrackBar1.TickFrequency = 10
        TrackBar1.Value = 100
        TrackBar1.Location = New Point(200, 22)
        TrackBar1.Name = "TrackBar1"
        TrackBar1.Size = New Size(200, 45)
        TrackBar1.TabIndex = 6
        ' 
        ' Label14
        ' 
        Label14.AutoSize = True
        Label14.Location = New Point(406, 26)
        Label14.Name = "Label14"
        Label14.Size = New Size(80, 15)
        Label14.TabIndex = 7
        Label14.Text = "Opacity"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeTimersAndForm()
        ' 
        ' CheckGameRunning
        ' 
        CheckGameRunning.Interval = 1000
        ' 
        ' topmosthotkey
        ' 
        topmosthotkey.Interval = 100
        ' 
        ' Form1
        ' 
        AutoScaleDimensions = New SizeF(6.0F, 13.0F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = My.MySettings.Default.secondarybackcolor
        ClientSize = New Size(600, 460)
        Controls.Add(TabControl1)
        Controls.Add(Panel4)
        Controls.Add(Panel3)
        Controls.Add(Panel2)
        Controls.Add(Panel1)
        DataBindings.Add(New Binding("BackColor", My.MySettings.Default, "secondarybackcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        DataBindings.Add(New Binding("ForeColor", My.MySettings.Default, "textforcolor", True, DataSourceUpdateMode.OnPropertyChanged))
        ForeColor = My.MySettings.Default.textforcolor
        FormBorderStyle = FormBorderStyle.None
        Name = "Form1"
        StartPosition = FormStartPosition.CenterScreen
        Text = "Form1"
        TabControl1.ResumeLayout(False)
        TabPage1.ResumeLayout(False)
        TabPage1.PerformLayout()
        CType(PictureBox4, ComponentModel.ISupportInitialize).EndInit()
        TabPage2.ResumeLayout(False)
        TabPage2.PerformLayout()
        TabControl2.ResumeLayout(False)
        TabPage6.ResumeLayout(False)
        TabPage6.PerformLayout()
        GroupBox14.ResumeLayout(False)
        CType(TrackBar9, ComponentModel.ISupportInitialize).EndInit()
        GroupBox13.ResumeLayout(False)
        GroupBox13.PerformLayout()
        CType(TrackBar14, ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar8, ComponentModel.ISupportInitialize).EndInit()
        GroupBox6.ResumeLayout(False)
        GroupBox6.PerformLayout()
        TabPage7.ResumeLayout(False)
        TabPage7.PerformLayout()
        GroupBox10.ResumeLayout(False)
        GroupBox10.PerformLayout()
        CType(TrackBar17, ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar6, ComponentModel.ISupportInitialize).EndInit()
        GroupBox8.ResumeLayout(False)
        GroupBox8.PerformLayout()
        CType(TrackBar4, ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar3, ComponentModel.ISupportInitialize).EndInit()
        GroupBox7.ResumeLayout(False)
        GroupBox7.PerformLayout()
        TabPage8.ResumeLayout(False)
        TabPage8.PerformLayout()
        GroupBox9.ResumeLayout(False)
        GroupBox9.PerformLayout()
        CType(TrackBar5, ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar11, ComponentModel.ISupportInitialize).EndInit()
        GroupBox5.ResumeLayout(False)
        GroupBox5.PerformLayout()
        GroupBox4.ResumeLayout(False)
        CType(TrackBar2, ComponentModel.ISupportInitialize).EndInit()
        TabPage10.ResumeLayout(False)
        TabPage10.PerformLayout()
        GroupBox17.ResumeLayout(False)
        GroupBox18.ResumeLayout(False)
        GroupBox19.ResumeLayout(False)
        CType(TrackBar13, ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar10, ComponentModel.ISupportInitialize).EndInit()
        TabPage3.ResumeLayout(False)
        TabPage3.PerformLayout()
        GroupBox16.ResumeLayout(False)
        GroupBox21.ResumeLayout(False)
        GroupBox22.ResumeLayout(False)
        CType(TrackBar7, ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar12, ComponentModel.ISupportInitialize).EndInit()
        TabPage12.ResumeLayout(False)
        TabPage12.PerformLayout()
        GroupBox11.ResumeLayout(False)
        GroupBox12.ResumeLayout(False)
        GroupBox20.ResumeLayout(False)
        CType(TrackBar15, ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar16, ComponentModel.ISupportInitialize).EndInit()
        TabPage11.ResumeLayout(False)
        TabPage11.PerformLayout()
        GroupBox26.ResumeLayout(False)
        GroupBox25.ResumeLayout(False)
        GroupBox23.ResumeLayout(False)
        TabPage9.ResumeLayout(False)
        TabPage9.PerformLayout()
        TabPage4.ResumeLayout(False)
        TabPage4.PerformLayout()
        GroupBox24.ResumeLayout(False)
        GroupBox24.PerformLayout()
        GroupBox15.ResumeLayout(False)
        GroupBox15.PerformLayout()
        CType(PictureBox3, ComponentModel.ISupportInitialize).EndInit()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        CType(TrackBar1, ComponentModel.ISupportInitialize).EndInit()
        GroupBox1.ResumeLayout(False)
        GroupBox1.PerformLayout()
        TabPage5.ResumeLayout(False)
        GroupBox2.ResumeLayout(False)
        CType(PictureBox2, ComponentModel.ISupportInitialize).EndInit()
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        Panel2.ResumeLayout(False)
        ResumeLayout(False)
    End Sub

    Friend WithEvents GroupBox14 As GroupBox
    Friend WithEvents CheckBox39 As CheckBox
    Friend WithEvents CheckBox41 As CheckBox
    Friend WithEvents CheckBox48 As CheckBox
    Friend WithEvents TrackBar9 As TrackBar
    Friend WithEvents CheckBox59 As CheckBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents GroupBox13 As GroupBox
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents CheckBox19 As CheckBox
    Friend WithEvents TrackBar8 As TrackBar
    Friend WithEvents CheckBox44 As CheckBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents CheckBox133 As CheckBox
    Friend WithEvents CheckBox91 As CheckBox
    Friend WithEvents Label21 As Label
    Friend WithEvents CheckBox56 As CheckBox
    Friend WithEvents CheckBox55 As CheckBox
    Friend WithEvents CheckBox53 As CheckBox
    Friend WithEvents CheckBox54 As CheckBox
    Friend WithEvents GroupBox10 As GroupBox
    Friend WithEvents CheckBox140 As CheckBox
    Friend WithEvents TextBox19 As TextBox
    Friend WithEvents TrackBar17 As TrackBar
    Friend WithEvents CheckBox136 As CheckBox
    Friend WithEvents CheckBox118 As CheckBox
    Friend WithEvents TrackBar6 As TrackBar
    Friend WithEvents CheckBox37 As CheckBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents CheckBox132 As CheckBox
    Friend WithEvents Label24 As Label
    Friend WithEvents CheckBox31 As CheckBox
    Friend WithEvents CheckBox30 As CheckBox
    Friend WithEvents CheckBox24 As CheckBox
    Friend WithEvents CheckBox10 As CheckBox
    Friend WithEvents GroupBox9 As GroupBox
    Friend WithEvents CheckBox45 As CheckBox
    Friend WithEvents CheckBox43 As CheckBox
    Friend WithEvents CheckBox113 As CheckBox
    Friend WithEvents CheckBox108 As CheckBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents TrackBar5 As TrackBar
    Friend WithEvents CheckBox36 As CheckBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TrackBar11 As TrackBar
    Friend WithEvents Label22 As Label
    Friend WithEvents CheckBox49 As CheckBox
    Friend WithEvents CheckBox50 As CheckBox
    Friend WithEvents CheckBox33 As CheckBox
    Friend WithEvents CheckBox34 As CheckBox
    Friend WithEvents CheckBox32 As CheckBox
    Friend WithEvents CheckBox138 As CheckBox
    Friend WithEvents CheckBox131 As CheckBox
    Friend WithEvents Label35 As Label
    Friend WithEvents CheckBox60 As CheckBox
    Friend WithEvents CheckBox82 As CheckBox
    Friend WithEvents CheckBox88 As CheckBox
    Friend WithEvents CheckBox124 As CheckBox
    Friend WithEvents CheckBox127 As CheckBox
    Friend WithEvents Label23 As Label
    Friend WithEvents CheckBox125 As CheckBox
    Friend WithEvents CheckBox65 As CheckBox
    Friend WithEvents Button6 As Button
    Friend WithEvents TrackBar13 As TrackBar
    Friend WithEvents CheckBox64 As CheckBox
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents CheckBox70 As CheckBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents CheckBox79 As CheckBox
    Friend WithEvents TrackBar10 As TrackBar
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents GroupBox16 As GroupBox
    Friend WithEvents CheckBox100 As CheckBox
    Friend WithEvents CheckBox101 As CheckBox
    Friend WithEvents GroupBox21 As GroupBox
    Friend WithEvents Label26 As Label
    Friend WithEvents CheckBox135 As CheckBox
    Friend WithEvents CheckBox105 As CheckBox
    Friend WithEvents CheckBox109 As CheckBox
    Friend WithEvents CheckBox110 As CheckBox
    Friend WithEvents CheckBox111 As CheckBox
    Friend WithEvents CheckBox112 As CheckBox
    Friend WithEvents CheckBox114 As CheckBox
    Friend WithEvents CheckBox117 As CheckBox
    Friend WithEvents CheckBox119 As CheckBox
    Friend WithEvents CheckBox120 As CheckBox
    Friend WithEvents GroupBox22 As GroupBox
    Friend WithEvents TrackBar7 As TrackBar
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents CheckBox121 As CheckBox
    Friend WithEvents Button12 As Button
    Friend WithEvents Label29 As Label
    Friend WithEvents TrackBar12 As TrackBar
    Friend WithEvents CheckBox35 As CheckBox
    Friend WithEvents Label31 As Label
    Friend WithEvents Label30 As Label
    Friend WithEvents Label28 As Label
    Friend WithEvents CheckBox130 As CheckBox
    Friend WithEvents CheckBox134 As CheckBox
    Friend WithEvents GroupBox26 As GroupBox
    Friend WithEvents CheckBox139 As CheckBox
    Friend WithEvents GroupBox25 As GroupBox
    Friend WithEvents CheckBox137 As CheckBox
    Friend WithEvents GroupBox23 As GroupBox
    Friend WithEvents Label34 As Label
    Friend WithEvents Label33 As Label
    Friend WithEvents Label32 As Label
    Friend WithEvents ComboBox8 As ComboBox
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents GroupBox15 As GroupBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents GroupBox3 As GroupBox
    Friend WithEvents Label14 As Label
    Friend WithEvents TrackBar1 As TrackBar
    Friend WithEvents Button5 As Button
    Friend WithEvents Button4 As Button
    Friend WithEvents Button3 As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Label8 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents GroupBox1 As GroupBox
    Friend WithEvents Button10 As Button
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Panel1 As Panel
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Panel2 As Panel
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents topmosthotkey As Timer
    Friend WithEvents halo2aobscan As ComponentModel.BackgroundWorker
    Friend WithEvents haloreachinfshields As Timer
    Friend WithEvents halo2infshields As Timer
    Friend WithEvents halo1infshields As Timer
    Friend WithEvents halo3infshields As Timer
    Friend WithEvents halo4infshields As Timer
End Class
