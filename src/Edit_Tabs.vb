''' <summary>
''' Closes itself, lets the user drag the borderless window by its top strip, and adds or removes
''' pages on Form1's TabControl1 (welcome, console) or TabControl2 (game tabs) when a checkbox is
''' clicked. The designer binds each checkbox's Checked value to a user setting with
''' OnPropertyChanged, so these handlers only change the tab collections. A CheckBox toggles its
''' state before raising Click, so Checked False means hide and True means show. Each game tab goes
''' back at a fixed index, which assumes the tabs before it are present.
''' </summary>
Public Class Edit_Tabs
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged

    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged

    End Sub

    ''' <summary>
    ''' Fields shared by the drag handlers: x and y hold the cursor's offset from the form's
    ''' top-left corner, captured on mouse down.
    ''' </summary>
    Dim newpoint As New Point
    Dim x As Integer
    Dim y As Integer
    Private Sub Panel1_MouseDown(sender As Object, e As MouseEventArgs) Handles Panel1.MouseDown
        ' MousePosition is in screen coordinates, the same space as Location. With the form at
        ' (100,50) and the cursor at (130,60), the offset is x=30, y=10.
        x = (MousePosition.X - Me.Location.X)
        y = (MousePosition.Y - Me.Location.Y)
    End Sub
    Private Sub Panel1_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel1.MouseMove
        ' Only a left-button drag moves the form. Subtracting the offset keeps the grabbed point
        ' under the cursor: with the cursor at (200,90), the form moves to (170,80).
        If e.Button = Windows.Forms.MouseButtons.Left Then
            newpoint = MousePosition
            newpoint.X -= x
            newpoint.Y -= y
            Me.Location = newpoint
        End If
    End Sub

    Private Sub CheckBox2_CheckStateChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckStateChanged

    End Sub

    Private Sub CheckBox1_CheckStateChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckStateChanged

    End Sub


    Private Sub CheckBox2_Click(sender As Object, e As EventArgs) Handles CheckBox2.Click
        If CheckBox2.Checked = False Then
            ' The welcome page is always restored at index 0, the front of TabControl1.
            Form1.TabControl1.TabPages.Remove(Form1.TabPage1)
        End If
        If CheckBox2.Checked = True Then
            Form1.TabControl1.TabPages.Insert(0, Form1.TabPage1)
        End If
    End Sub

    Private Sub CheckBox1_Click(sender As Object, e As EventArgs) Handles CheckBox1.Click
        If CheckBox1.Checked = False Then
            Form1.TabControl1.TabPages.Remove(Form1.TabPage9)
        End If
        If CheckBox1.Checked = True Then
            ' Index 2 is valid only while TabControl1 already holds at least two pages, and this
            ' handler has no Try around it.
            Form1.TabControl1.TabPages.Insert(2, Form1.TabPage9)
        End If
    End Sub


    Private Sub CheckBox3_Click(sender As Object, e As EventArgs) Handles CheckBox3.Click
        Try
            If CheckBox3.Checked = False Then
                Form1.TabControl2.TabPages.Remove(Form1.TabPage6)
            End If
            If CheckBox3.Checked = True Then
                ' Reach sits first in TabControl2, so index 0 is always in range for the insert.
                Form1.TabControl2.TabPages.Insert(0, Form1.TabPage6)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CheckBox4_Click(sender As Object, e As EventArgs) Handles CheckBox4.Click
        Try
            If CheckBox4.Checked = False Then
                Form1.TabControl2.TabPages.Remove(Form1.TabPage7)
            End If
            If CheckBox4.Checked = True Then
                ' Game tabs return at fixed slots: Reach 0, CE 1, H2 2, H3 4, ODST 5, H4 6. Insert
                ' throws when its index exceeds the current page count, for example Insert(1) on
                ' an empty TabControl2.
                Form1.TabControl2.TabPages.Insert(1, Form1.TabPage7)
            End If
        Catch ex As Exception
            ' The fallback only inserts. If the page was being hidden, the exception leaves it
            ' unchanged, and if it was being shown, the page lands at the front instead.
            If CheckBox4.Checked = True Then
                Form1.TabControl2.TabPages.Insert(0, Form1.TabPage7)
            End If
        End Try
    End Sub


    Private Sub CheckBox5_Click(sender As Object, e As EventArgs) Handles CheckBox5.Click
        Try
            If CheckBox5.Checked = False Then
                Form1.TabControl2.TabPages.Remove(Form1.TabPage8)
            End If
            If CheckBox5.Checked = True Then
                Form1.TabControl2.TabPages.Insert(2, Form1.TabPage8)
            End If
        Catch ex As Exception
            If CheckBox5.Checked = True Then
                Form1.TabControl2.TabPages.Insert(0, Form1.TabPage8)
            End If
        End Try
    End Sub

    Private Sub CheckBox7_Click(sender As Object, e As EventArgs) Handles CheckBox7.Click
        Try
            If CheckBox7.Checked = False Then
                Form1.TabControl2.TabPages.Remove(Form1.TabPage10)
            End If
            If CheckBox7.Checked = True Then
                ' Index 4 needs four pages before it. With only two present, the insert fails and
                ' the catch puts Halo 3 first.
                Form1.TabControl2.TabPages.Insert(4, Form1.TabPage10)
            End If
        Catch ex As Exception
            If CheckBox7.Checked = True Then
                Form1.TabControl2.TabPages.Insert(0, Form1.TabPage10)
            End If
        End Try
    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged

    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged

    End Sub

    Private Sub CheckBox6_Click(sender As Object, e As EventArgs) Handles CheckBox6.Click
        Try
            If CheckBox6.Checked = False Then
                Form1.TabControl2.TabPages.Remove(Form1.TabPage3)
            End If
            If CheckBox6.Checked = True Then
                Form1.TabControl2.TabPages.Insert(5, Form1.TabPage3)
            End If
        Catch ex As Exception
            If CheckBox6.Checked = True Then
                Form1.TabControl2.TabPages.Insert(0, Form1.TabPage3)
            End If
        End Try
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged

    End Sub

    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged

    End Sub

    Private Sub CheckBox8_Click(sender As Object, e As EventArgs) Handles CheckBox8.Click
        Try
            If CheckBox8.Checked = False Then
                Form1.TabControl2.TabPages.Remove(Form1.TabPage12)
            End If
            If CheckBox8.Checked = True Then
                ' Halo 4 is the last slot. Any missing earlier tab makes index 6 too large, so the
                ' page falls back to index 0.
                Form1.TabControl2.TabPages.Insert(6, Form1.TabPage12)
            End If
        Catch ex As Exception
            If CheckBox8.Checked = True Then
                Form1.TabControl2.TabPages.Insert(0, Form1.TabPage12)
            End If
        End Try
    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Edit_Tabs_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub
End Class
