Imports Memory

''' <summary>
''' Form that ties each of its 34 checkboxes to one byte in the game process's memory, writing 1
''' when a box is checked and 0 when it is cleared. It keeps no other record of the game's state.
''' The top strip, Panel1, works as the drag handle for the borderless window.
''' </summary>
Public Class Halo_2_Skulls
    ''' <summary>
    ''' Scratch point for dragging: it is filled from the cursor position, shifted by x and y, and
    ''' then assigned to Location.
    ''' </summary>
    Private newpoint As New Point
    ''' <summary>
    ''' Cursor offset from the form's top-left corner. It is captured on mouse-down in Panel1 and
    ''' kept for the whole drag, so the window moves with the cursor instead of jumping so its
    ''' corner sits under it.
    ''' </summary>
    Dim x As Integer, y As Integer
    ''' <summary>
    ''' One Mem instance shared by every checkbox handler. Each handler opens the process, writes
    ''' and closes it again, so no process is held open between clicks.
    ''' </summary>
    Dim m As Mem = New Mem

    'Form stuff
    Private Sub Panel1_MouseDown(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        ' MousePosition and a top-level form's Location are both in screen coordinates, so the
        ' difference is the grab point inside the window. For a form at (100, 200) clicked at
        ' (150, 210), x = 50 and y = 10.
        x = MousePosition.X - Me.Location.X
        y = MousePosition.Y - Me.Location.Y
    End Sub
    Private Sub Panel1_MouseMove(sender As Object, e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        ' The window moves only while the left button is held, because plain hovering over the
        ' strip also raises MouseMove and must leave the window where it is.
        If e.Button = Windows.Forms.MouseButtons.Left Then
            ' Continuing the example, a cursor at (400, 300) gives a new Location of (350, 290),
            ' which keeps the grab point under the cursor.
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Me.Location = newpoint
        End If
    End Sub
    Private Sub Button1_Click(sender As Object, e As System.EventArgs) Handles Button1.Click
        ' Hiding rather than closing keeps this instance alive. The checkbox states and the Mem
        ' object survive, and the window comes back as it was when shown again.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when a box is checked and when it is cleared. Every handler below
    ''' follows the same open, write, close sequence; this one belongs to the box captioned Blind
    ''' Skull.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        ' The target is the text in ComboBox1 on Form1's default instance. It is read fresh on
        ' every toggle, so changing that choice sends the next write to the newly chosen process.
        m.OpenProcess(Form1.ComboBox1.Text)
        ' The two If tests are mutually exclusive, so exactly one write happens per event.
        If CheckBox4.Checked = True Then
            ' The address is a module name plus a hex offset, which Memory.dll resolves against
            ' where halo2.dll is loaded in the target. The string "1" is written as a single byte.
            m.WriteMemory("halo2.dll+13B616E", "byte", "1", "", Nothing)
        End If
        If CheckBox4.Checked = False Then
            m.WriteMemory("halo2.dll+13B616E", "byte", "0", "", Nothing)
        End If
        ' Closing after each write releases the process, which is why every handler opens it again
        ' before writing.
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Assassins Skull.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox1.Checked = True Then
            m.WriteMemory("halo2.dll+13B616A", "byte", "1", "", Nothing)
        End If
        If CheckBox1.Checked = False Then
            m.WriteMemory("halo2.dll+13B616A", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Anger Skull. It sits first in the left column, yet its offset
    ''' falls mid-block, so screen order says nothing about offset order.
    ''' </summary>
    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox15.Checked = True Then
            m.WriteMemory("halo2.dll+13B6175", "byte", "1", "", Nothing)
        End If
        If CheckBox15.Checked = False Then
            m.WriteMemory("halo2.dll+13B6175", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Bandanna Skull.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox2.Checked = True Then
            m.WriteMemory("halo2.dll+13B6177", "byte", "1", "", Nothing)
        End If
        If CheckBox2.Checked = False Then
            m.WriteMemory("halo2.dll+13B6177", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Black Eye Skull.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox3.Checked = True Then
            m.WriteMemory("halo2.dll+13B6170", "byte", "1", "", Nothing)
        End If
        If CheckBox3.Checked = False Then
            m.WriteMemory("halo2.dll+13B6170", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Bonded Pair Skull.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox5.Checked = True Then
            m.WriteMemory("halo2.dll+13B6185", "byte", "1", "", Nothing)
        End If
        If CheckBox5.Checked = False Then
            m.WriteMemory("halo2.dll+13B6185", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Catch Skull.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox6.Checked = True Then
            m.WriteMemory("halo2.dll+13B6171", "byte", "1", "", Nothing)
        End If
        If CheckBox6.Checked = False Then
            m.WriteMemory("halo2.dll+13B6171", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Boom Skull. CheckBox33 sits between Bonded Pair and Catch in
    ''' the left column, so control numbers don't follow screen position either.
    ''' </summary>
    Private Sub CheckBox33_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox33.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox33.Checked = True Then
            m.WriteMemory("halo2.dll+13B6178", "byte", "1", "", Nothing)
        End If
        If CheckBox33.Checked = False Then
            m.WriteMemory("halo2.dll+13B6178", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Envy Skull. Its +13B6168 is the lowest offset any handler
    ''' writes, and Acrophobia's +13B618A is the highest. Each handler uses its own byte, so no two
    ''' boxes overwrite each other.
    ''' </summary>
    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox7.Checked = True Then
            m.WriteMemory("halo2.dll+13B6168", "byte", "1", "", Nothing)
        End If
        If CheckBox7.Checked = False Then
            m.WriteMemory("halo2.dll+13B6168", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Eye Patch Skull.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox8.Checked = True Then
            m.WriteMemory("halo2.dll+13B6179", "byte", "1", "", Nothing)
        End If
        If CheckBox8.Checked = False Then
            m.WriteMemory("halo2.dll+13B6179", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Famine Skull.
    ''' </summary>
    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox9.Checked = True Then
            m.WriteMemory("halo2.dll+13B616C", "byte", "1", "", Nothing)
        End If
        If CheckBox9.Checked = False Then
            m.WriteMemory("halo2.dll+13B616C", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Feather Skull.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox10.Checked = True Then
            m.WriteMemory("halo2.dll+13B6172", "byte", "1", "", Nothing)
        End If
        If CheckBox10.Checked = False Then
            m.WriteMemory("halo2.dll+13B6172", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Fog Skull.
    ''' </summary>
    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox11.Checked = True Then
            m.WriteMemory("halo2.dll+13B617A", "byte", "1", "", Nothing)
        End If
        If CheckBox11.Checked = False Then
            m.WriteMemory("halo2.dll+13B617A", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Ghost Skull.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox12.Checked = True Then
            m.WriteMemory("halo2.dll+13B616F", "byte", "1", "", Nothing)
        End If
        If CheckBox12.Checked = False Then
            m.WriteMemory("halo2.dll+13B616F", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Grunt Birthday Party Skull.
    ''' </summary>
    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox13.Checked = True Then
            m.WriteMemory("halo2.dll+13B6169", "byte", "1", "", Nothing)
        End If
        If CheckBox13.Checked = False Then
            m.WriteMemory("halo2.dll+13B6169", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Grunt Funeral Skull.
    ''' </summary>
    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox14.Checked = True Then
            m.WriteMemory("halo2.dll+13B617C", "byte", "1", "", Nothing)
        End If
        If CheckBox14.Checked = False Then
            m.WriteMemory("halo2.dll+13B617C", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned IWHBYD Skull.
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox16.Checked = True Then
            m.WriteMemory("halo2.dll+13B616D", "byte", "1", "", Nothing)
        End If
        If CheckBox16.Checked = False Then
            m.WriteMemory("halo2.dll+13B616D", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Iron Skull. The byte is written at once; as Label4 warns the
    ''' user, some skulls only show their effect after a level restart.
    ''' </summary>
    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox17.Checked = True Then
            m.WriteMemory("halo2.dll+13B6173", "byte", "1", "", Nothing)
        End If
        If CheckBox17.Checked = False Then
            m.WriteMemory("halo2.dll+13B6173", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Jacked Skull.
    ''' </summary>
    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox18.Checked = True Then
            m.WriteMemory("halo2.dll+13B6181", "byte", "1", "", Nothing)
        End If
        If CheckBox18.Checked = False Then
            m.WriteMemory("halo2.dll+13B6181", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Malfunction Skull.
    ''' </summary>
    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox19.Checked = True Then
            m.WriteMemory("halo2.dll+13B617F", "byte", "1", "", Nothing)
        End If
        If CheckBox19.Checked = False Then
            m.WriteMemory("halo2.dll+13B617F", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Masterblaster Skull.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox20.Checked = True Then
            m.WriteMemory("halo2.dll+13B6186", "byte", "1", "", Nothing)
        End If
        If CheckBox20.Checked = False Then
            m.WriteMemory("halo2.dll+13B6186", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Mythic Skull.
    ''' </summary>
    Private Sub CheckBox21_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox21.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox21.Checked = True Then
            m.WriteMemory("halo2.dll+13B6174", "byte", "1", "", Nothing)
        End If
        If CheckBox21.Checked = False Then
            m.WriteMemory("halo2.dll+13B6174", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Pinata Skull.
    ''' </summary>
    Private Sub CheckBox22_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox22.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox22.Checked = True Then
            m.WriteMemory("halo2.dll+13B617D", "byte", "1", "", Nothing)
        End If
        If CheckBox22.Checked = False Then
            m.WriteMemory("halo2.dll+13B617D", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Prophet Birthday Party Skull.
    ''' </summary>
    Private Sub CheckBox23_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox23.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox23.Checked = True Then
            m.WriteMemory("halo2.dll+13B6188", "byte", "1", "", Nothing)
        End If
        If CheckBox23.Checked = False Then
            m.WriteMemory("halo2.dll+13B6188", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Recession Skull.
    ''' </summary>
    Private Sub CheckBox24_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox24.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox24.Checked = True Then
            m.WriteMemory("halo2.dll+13B617E", "byte", "1", "", Nothing)
        End If
        If CheckBox24.Checked = False Then
            m.WriteMemory("halo2.dll+13B617E", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Scarab Skull.
    ''' </summary>
    Private Sub CheckBox25_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox25.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox25.Checked = True Then
            m.WriteMemory("halo2.dll+13B6182", "byte", "1", "", Nothing)
        End If
        If CheckBox25.Checked = False Then
            m.WriteMemory("halo2.dll+13B6182", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned So..Angry... Skull.
    ''' </summary>
    Private Sub CheckBox26_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox26.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox26.Checked = True Then
            m.WriteMemory("halo2.dll+13B6187", "byte", "1", "", Nothing)
        End If
        If CheckBox26.Checked = False Then
            m.WriteMemory("halo2.dll+13B6187", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Sputnik Skull.
    ''' </summary>
    Private Sub CheckBox27_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox27.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox27.Checked = True Then
            m.WriteMemory("halo2.dll+13B6184", "byte", "1", "", Nothing)
        End If
        If CheckBox27.Checked = False Then
            m.WriteMemory("halo2.dll+13B6184", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Streaking Skull.
    ''' </summary>
    Private Sub CheckBox28_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox28.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox28.Checked = True Then
            m.WriteMemory("halo2.dll+13B6180", "byte", "1", "", Nothing)
        End If
        If CheckBox28.Checked = False Then
            m.WriteMemory("halo2.dll+13B6180", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Swarm Skull.
    ''' </summary>
    Private Sub CheckBox29_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox29.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox29.Checked = True Then
            m.WriteMemory("halo2.dll+13B6183", "byte", "1", "", Nothing)
        End If
        If CheckBox29.Checked = False Then
            m.WriteMemory("halo2.dll+13B6183", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned That's Just... Wrong Skull.
    ''' </summary>
    Private Sub CheckBox30_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox30.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox30.Checked = True Then
            m.WriteMemory("halo2.dll+13B6176", "byte", "1", "", Nothing)
        End If
        If CheckBox30.Checked = False Then
            m.WriteMemory("halo2.dll+13B6176", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned They Come Back Skull.
    ''' </summary>
    Private Sub CheckBox31_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox31.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox31.Checked = True Then
            m.WriteMemory("halo2.dll+13B6189", "byte", "1", "", Nothing)
        End If
        If CheckBox31.Checked = False Then
            m.WriteMemory("halo2.dll+13B6189", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Thunderstorm Skull.
    ''' </summary>
    Private Sub CheckBox32_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox32.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox32.Checked = True Then
            m.WriteMemory("halo2.dll+13B616B", "byte", "1", "", Nothing)
        End If
        If CheckBox32.Checked = False Then
            m.WriteMemory("halo2.dll+13B616B", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Handler for the box captioned Acrophobia Skull, which writes the highest offset of the
    ''' block.
    ''' </summary>
    Private Sub CheckBox34_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox34.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox34.Checked = True Then
            m.WriteMemory("halo2.dll+13B618A", "byte", "1", "", Nothing)
        End If
        If CheckBox34.Checked = False Then
            m.WriteMemory("halo2.dll+13B618A", "byte", "0", "", Nothing)
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Load does nothing, so every box starts cleared whatever the game's bytes hold. Nothing in
    ''' this class reads memory back, so a box shows only what was toggled from this window.
    ''' </summary>
    Private Sub Halo_2_Skulls_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
