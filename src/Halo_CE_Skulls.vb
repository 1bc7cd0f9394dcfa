Imports Memory

''' <summary>
''' Lets the user drag the borderless window by its top panel, hide it with the X button, and switch
''' game modifiers on or off by writing a single byte into a running game process. Every checkbox
''' has its own CheckedChanged handler with the same sequence: open the process named in
''' Form1.ComboBox1, write 1 when ticked or 0 when unticked to that box's fixed address inside
''' halo1.dll, then close the process. The shared Mem instance is never left attached between
''' handlers, so each write stands alone. The two drag handlers share the x and y fields, which
''' MouseDown must set before MouseMove can use them.
''' </summary>
Public Class Halo_CE_Skulls
    ''' <summary>
    ''' Scratch value for the drag; it is overwritten with the cursor position before being
    ''' adjusted, so its earlier contents never matter.
    ''' </summary>
    Dim newpoint As New Point
    ''' <summary>
    ''' Offset from the form's top-left corner to the cursor at the moment the top bar was pressed,
    ''' in screen pixels.
    ''' </summary>
    Dim x, y As Integer
    Private m As New Mem()  'mem

    ''' <summary>
    ''' Captures where inside the window the user grabbed it, so later moves keep that same point
    ''' under the pointer.
    ''' </summary>
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        ' Draging the control
        x = Control.MousePosition.X - Me.Location.X
        ' Both MousePosition and Location are screen coordinates for a top-level form, so the
        ' difference is the grab point within the window: form at (100, 200), pressed at screen
        ' (150, 210), stores x = 50 and y = 10.
        y = Control.MousePosition.Y - Me.Location.Y
    End Sub

    ''' <summary>
    ''' Moves the window only while the left button is held; moves with no button or another button
    ''' leave it in place.
    ''' </summary>
    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        ' Draging the control
        If e.Button = MouseButtons.Left Then
            ' MousePosition is read fresh rather than taken from e, because e.Location is relative
            ' to Panel1 and would shift as the form itself moves.
            newpoint = Control.MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            ' Continuing the example, a cursor at (300, 400) places the form at (250, 390),
            ' keeping the grab offset of (50, 10).
            Me.Location = newpoint
        End If
    End Sub
    'windows menu .... close button
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Hides rather than closes, so the form instance and the tick state of every box remain
        ' for the next time it is shown.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on any change to Checked, including changes made from code, so setting
    ''' a box programmatically also writes to the game.
    ''' </summary>
    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        ' The process is looked up again on every toggle by the name currently in Form1.ComboBox1,
        ' so changing that text redirects later writes to another process.
        m.OpenProcess(Form1.ComboBox1.Text)
        ' Checked is Boolean, so exactly one of the two If blocks runs; the value is passed as the
        ' text "1" or "0" and written as one byte.
        If CheckBox15.Checked = True Then
            ' The address is the module name plus a hex offset, resolved against wherever
            ' halo1.dll is loaded in the target process.
            m.WriteMemory("halo1.dll+1ABDCCE", "byte", "1", "", Nothing)    'anger skull
        End If
        If CheckBox15.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCCE", "byte", "0", "", Nothing)    'anger skull
        End If
        ' Releases the process before returning; the next handler to run opens it again from
        ' scratch.
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Same open, write, close sequence as the Anger box; only the target address differs.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox2.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCC6", "byte", "1", "", Nothing)    'bandanna skull
        End If
        If CheckBox2.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCC6", "byte", "0", "", Nothing)    'bandanna skull
        End If
        m.CloseProcess()
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox3.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCC2", "byte", "1", "", Nothing)    'black eye skull
        End If
        If CheckBox3.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCC2", "byte", "0", "", Nothing)    'black eye skull
        End If
        m.CloseProcess()
    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox4.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCC9", "byte", "1", "", Nothing)    'blind skull
        End If
        If CheckBox4.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCC9", "byte", "0", "", Nothing)    'blind skull
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Each box owns exactly one byte in a run of neighbouring offsets, and no two handlers share
    ''' an address, so toggling one box never alters another's byte.
    ''' </summary>
    Private Sub CheckBox33_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox33.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox33.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCC7", "byte", "1", "", Nothing)    'boom skull
        End If
        If CheckBox33.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCC7", "byte", "0", "", Nothing)    'boom skull
        End If
        m.CloseProcess()
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox6.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCCC", "byte", "1", "", Nothing)    'catch skull
        End If
        If CheckBox6.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCCC", "byte", "0", "", Nothing)    'catch skull
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Nothing in these handlers reads the byte back, so a box shows the last value this window
    ''' wrote, not necessarily what the game currently holds.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox8.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCBF", "byte", "1", "", Nothing)    'eye Patch skull
        End If
        If CheckBox8.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCBF", "byte", "0", "", Nothing)    'eye Patch skull
        End If
        m.CloseProcess()
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox9.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCBC", "byte", "1", "", Nothing)    'famine skull
        End If
        If CheckBox9.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCBC", "byte", "0", "", Nothing)    'famine skull
        End If
        m.CloseProcess()
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox11.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCBA", "byte", "1", "", Nothing)    'fog skull
        End If
        If CheckBox11.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCBA", "byte", "0", "", Nothing)    'fog skull
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Written value is always 1 or 0; no handler writes any other number to these addresses.
    ''' </summary>
    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox17.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCBE", "byte", "1", "", Nothing)    'foreign skull
        End If
        If CheckBox17.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCBE", "byte", "0", "", Nothing)    'foreign skull
        End If
        m.CloseProcess()
    End Sub

    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox12.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCCA", "byte", "1", "", Nothing)    'ghost skull
        End If
        If CheckBox12.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCCA", "byte", "0", "", Nothing)    'ghost skull
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' The Grunt Birthday Party box pairs with its address only through this handler; moving or
    ''' renaming the control in the designer must keep the Handles clause pointing at the same box.
    ''' </summary>
    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox13.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCC3", "byte", "1", "", Nothing)    'grunt birth party skull
        End If
        If CheckBox13.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCC3", "byte", "0", "", Nothing)    'grunt birth party skull
        End If
        m.CloseProcess()
    End Sub

    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox14.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCBD", "byte", "1", "", Nothing)    'grunt funeral skull
        End If
        If CheckBox14.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCBD", "byte", "0", "", Nothing)    'grunt funeral skull
        End If
        m.CloseProcess()
    End Sub

    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox18.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCB9", "byte", "1", "", Nothing)    'iron skull
        End If
        If CheckBox18.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCB9", "byte", "0", "", Nothing)    'iron skull
        End If
        m.CloseProcess()
    End Sub

    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox19.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCC1", "byte", "1", "", Nothing)    'malfunction skull
        End If
        If CheckBox19.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCC1", "byte", "0", "", Nothing)    'malfunction skull
        End If
        m.CloseProcess()
    End Sub

    ''' <summary>
    ''' Untick writes 0 rather than restoring whatever the byte held before the tick, so a modifier
    ''' switched on elsewhere is cleared by unticking here.
    ''' </summary>
    Private Sub CheckBox21_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox21.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox21.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCBB", "byte", "1", "", Nothing)    'mythic skull
        End If
        If CheckBox21.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCBB", "byte", "0", "", Nothing)    'mythic skull
        End If
        m.CloseProcess()
    End Sub


    ''' <summary>
    ''' Each toggle triggers a separate open, write and close, so rapid ticking and unticking simply
    ''' leaves the last value written.
    ''' </summary>
    Private Sub CheckBox22_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox22.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox22.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCC4", "byte", "1", "", Nothing)    'Pinata Skull
        End If
        If CheckBox22.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCC4", "byte", "0", "", Nothing)    'Pinata Skull
        End If
        m.CloseProcess()
    End Sub

    Private Sub CheckBox24_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox24.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox24.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCC0", "byte", "1", "", Nothing)    'Recession Skull
        End If
        If CheckBox24.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCC0", "byte", "0", "", Nothing)    'Recession Skull
        End If
        m.CloseProcess()
    End Sub

    Private Sub CheckBox27_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox27.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox27.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCCD", "byte", "1", "", Nothing)    'Sputnik Skull
        End If
        If CheckBox27.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCCD", "byte", "0", "", Nothing)    'Sputnik Skull
        End If
        m.CloseProcess()
    End Sub


    ''' <summary>
    ''' The That's Just... Wrong flag sits past the Thunderstorm one in the address run though its
    ''' box is listed above it; screen order and address order are unrelated.
    ''' </summary>
    Private Sub CheckBox30_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox30.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox30.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCD0", "byte", "1", "", Nothing)    'That's Just... Wrong
        End If
        If CheckBox30.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCD0", "byte", "0", "", Nothing)    'That's Just... Wrong
        End If
        m.CloseProcess()
    End Sub


    Private Sub CheckBox32_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox32.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox32.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCCF", "byte", "1", "", Nothing)    'Thunderstorm Skull
        End If
        If CheckBox32.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCCF", "byte", "0", "", Nothing)    'Thunderstorm Skull
        End If
        m.CloseProcess()
    End Sub


    Private Sub CheckBox31_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox31.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox31.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCD6", "byte", "1", "", Nothing)    'Tough Luck Skull
        End If
        If CheckBox31.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCD6", "byte", "0", "", Nothing)    'Tough Luck Skull
        End If
        m.CloseProcess()
    End Sub
    ''' <summary>
    ''' Placement of this handler after Tough Luck has no effect; Handles binds it to CheckBox1
    ''' regardless of where it appears in the class.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox1.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCD7", "byte", "1", "", Nothing)    'Acrophobia Skull
        End If
        If CheckBox1.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCD7", "byte", "0", "", Nothing)    'Acrophobia Skull
        End If
        m.CloseProcess()
    End Sub
    ''' <summary>
    ''' Cowbell follows the same pattern; a new modifier box needs its own handler copied from this
    ''' shape with its own unique address.
    ''' </summary>
    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        m.OpenProcess(Form1.ComboBox1.Text)
        If CheckBox5.Checked = True Then
            m.WriteMemory("halo1.dll+1ABDCD3", "byte", "1", "", Nothing)    'Cowbell Skull
        End If
        If CheckBox5.Checked = False Then
            m.WriteMemory("halo1.dll+1ABDCD3", "byte", "0", "", Nothing)    'Cowbell Skull
        End If
        m.CloseProcess()
    End Sub
    Private Sub Halo_CE_Skulls_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub
End Class
