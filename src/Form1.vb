''' <summary>
''' Animates a colour mix: Timer2 moves the Red, Green and Blue trackbars up and down at random
''' per-channel speeds, and shows the result on Panel1 or on the form's background. Timer1 grows the
''' window from 1x1, shifts it one pixel per tick and raises its opacity until the width reaches
''' 708. The fields x and y hold the window's resting location. The grow animation and the drag
''' handlers update them, and BtnFullScreen reads them when it restores the window. updatedata
''' copies speeds, directions and values into labels and is called after each change so the readouts
''' match the trackbars. GenerateRandomColour sets all three channels and their directions at once,
''' from a button or from inside the Timer2 cycle.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Current window height and width during the grow animation; Timer1 starts them at 1.
    ''' </summary>
    Dim h As Integer = 1
    Dim w As Integer = 1
    Dim x As Integer
    Dim y As Integer
    ''' <summary>
    ''' Each direction holds only the strings "up" or "down", and Timer2_Tick compares them as text.
    ''' </summary>
    Dim Rdir As String = "up"
    Dim Gdir As String = "up"
    Dim Bdir As String = "up"
    ''' <summary>
    ''' Speeds are 0 until Form1_Load draws them, so a tick before Load would step nothing.
    ''' </summary>
    Dim RedSpeed As Integer
    Dim GreenSpeed As Integer
    Dim BlueSpeed As Integer
    ''' <summary>
    ''' A single Random serves the speeds, the random colours and the random directions.
    ''' </summary>
    Dim generator As New Random()

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The stop test runs before growing, so the tick that sees w >= 708 still grows once more.
        If w >= 708 Then
            Timer1.Enabled = False
        End If
        'Size up
        Dim newsize As New Size
        ' CInt rounds halves to even, so height always gains 1 while width gains 2 once it is
        ' even: w goes 1 to 2 (2.5 rounds to 2), then 2 to 4 (3.5 rounds to 4), reaching 708 after
        ' 354 ticks and 710 on the final tick.
        newsize.Height = CInt(h + 1.4)
        newsize.Width = CInt(w + 1.5)

        'Moving to center
        Dim nextPoint As New Point
        ' The window drifts one pixel right and down each tick, starting from x and y, so a drag
        ' during the animation moves where it continues from.
        nextPoint.X = x + 1
        nextPoint.Y = y + 1

        w = newsize.Width
        h = newsize.Height

        x = nextPoint.X
        y = nextPoint.Y
        Me.Location = nextPoint
        Size = newsize
        'Fade in by incrementing opacity
        Opacity = Opacity + 0.002
    End Sub

    ''' <summary>
    ''' Clicking the form brings back Panel2 after BtnHideControls and records the drag offsets, as
    ''' MouseDown does.
    ''' </summary>
    Private Sub Form1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click
        Panel2.Show()
        'Finds mouse location
        offsetX = MousePosition.X - Location.X
        offsetY = MousePosition.Y - Location.Y

    End Sub
    ''' <summary>
    ''' Scratch point shared by all the drag MouseMove handlers.
    ''' </summary>
    Dim newPoint As Point = New Point()
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Assigns starting value for random generator
        BlueSpeed = generator.Next(1, 6)
        ' Next(1, 6) gives 1 to 5, while later redraws use Next(1, 5) and give only 1 to 4, so a
        ' speed of 5 can occur only before the first redraw.
        RedSpeed = generator.Next(1, 6)
        GreenSpeed = generator.Next(1, 6)
        'Sets starting position
        x = Location.X
        y = Location.Y
        'Calculates how many screens are present
        Dim allScreens() As Screen = Screen.AllScreens
        ' The screen choice is offered only with exactly two screens; BtnFullScreen reads
        ' RadioButton1 to decide whether to span both.
        If allScreens.Length = 2 Then
            RadioButton1.Visible = True
            RadioButton2.Visible = True
        End If

    End Sub
    'Changes colour every timer tick
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        'Updates data on main screen
        updatedata()
        'Changes the colour of the panel
        Panel1.BackColor = Color.FromArgb(Red.Value, Green.Value, Blue.Value)
        'Checks if form colour will be changed
        If ChkApplyToForm.Checked Then Me.BackColor = Color.FromArgb(Red.Value, Green.Value, Blue.Value) Else Me.BackColor = Color.Black
        ' updatedata and the panel colour run before the step, so labels and panel show the values
        ' from before this tick's change. An unchecked channel stays frozen, keeping its value,
        ' direction and speed.
        If ChkRed.Checked Then
            ' In "up" the channel moves only while the sum stays below 255; otherwise it turns
            ' without moving, spending one tick on the turn.
            If Rdir = "up" Then
                'Red does direction logic
                If Red.Value + RedSpeed < 255 Then
                    Red.Value = Red.Value + RedSpeed
                Else
                    Rdir = "down"
                End If
                ' Checked on every tick near the top, so the speed can be redrawn more than once.
                ' Example: Red 250 with speed 4 steps to 254 and redraws; next tick 254 plus any
                ' speed fails, so it turns down.
                If Red.Value >= 253 Then
                    RedSpeed = generator.Next(1, 5)
                    ' GenerateRandomColour replaces all three channels and directions mid-tick, so
                    ' Green and Blue then step from their new values in this same tick.
                    If ChkRandomColours.Checked Then GenerateRandomColour()
                End If
            Else
                ' Going down, the channel moves only while the result stays above 8. From 0, as
                ' after Stop, the test fails at once and it turns up.
                If Red.Value - RedSpeed > 8 Then
                    Red.Value = Red.Value - RedSpeed
                Else
                    Rdir = "up"
                End If

                If Red.Value <= 8 Then
                    RedSpeed = generator.Next(1, 5)
                    If ChkRandomColours.Checked Then GenerateRandomColour()
                End If
            End If
        End If

        If ChkGreen.Checked Then
            If Gdir = "up" Then
                ' Green and Blue use 254 as the limit, so they top out at 253. A channel can turn
                ' without a redraw: Green at 250 with speed 4 turns there, since 254 fails and 250
                ' is below 253.
                If Green.Value + GreenSpeed < 254 Then
                    Green.Value = Green.Value + GreenSpeed
                Else
                    Gdir = "down"
                End If
                If Green.Value >= 253 Then
                    GreenSpeed = generator.Next(1, 5)
                    If ChkRandomColours.Checked Then GenerateRandomColour()
                End If
            Else
                If Green.Value - GreenSpeed > 8 Then
                    Green.Value = Green.Value - GreenSpeed
                Else
                    Gdir = "up"
                End If

                If Green.Value <= 8 Then
                    GreenSpeed = generator.Next(1, 5)
                    If ChkRandomColours.Checked Then GenerateRandomColour()
                End If
            End If
        End If
        If ChkBlue.Checked Then
            If Bdir = "up" Then
                If Blue.Value + BlueSpeed < 254 Then
                    Blue.Value = Blue.Value + BlueSpeed
                Else
                    Bdir = "down"
                End If
                If Blue.Value >= 253 Then
                    BlueSpeed = generator.Next(1, 5)
                    If ChkRandomColours.Checked Then GenerateRandomColour()
                End If
            Else
                If Blue.Value - BlueSpeed > 8 Then
                    Blue.Value = Blue.Value - BlueSpeed
                Else
                    Bdir = "up"
                End If
                If Blue.Value <= 8 Then
                    BlueSpeed = generator.Next(1, 5)
                    If ChkRandomColours.Checked Then GenerateRandomColour()
                End If
            End If
        End If
    End Sub
    'Makes colour change faster
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        ' The trackbar value becomes Timer2's interval in milliseconds, so smaller values step the
        ' colours faster.
        Timer2.Interval = TrackBar1.Value
    End Sub
    'Hides main controls
    Private Sub BtnHideControls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnHideControls.Click
        Panel2.Visible = False
    End Sub

    Private Sub BtnFullScreen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFullScreen.Click
        ' The button caption doubles as the full-screen flag; the drag handlers test the same text
        ' to block moving.
        If BtnFullScreen.Text = "Full Screen" Then

            Dim allScreens() As Screen = Screen.AllScreens
            ' The window spans both screens only with two screens and RadioButton1 checked;
            ' otherwise it maximizes normally.
            If allScreens.Length = 2 And RadioButton1.Checked Then

                Dim Startup As New Point
                Startup.X = -1
                Startup.Y = -1
                Location = Startup

                Dim NewSize As New Size
                Dim ScreenHeight As Integer
                ' These three tests leave the taller working-area height. Example: heights 1040
                ' and 1080 give 1080; equal heights give that shared value.
                If allScreens(1).WorkingArea.Height >= allScreens(0).WorkingArea.Height Then ScreenHeight = allScreens(1).WorkingArea.Height
                If allScreens(1).WorkingArea.Height <= allScreens(0).WorkingArea.Height Then ScreenHeight = allScreens(0).WorkingArea.Height
                If allScreens(1).WorkingArea.Height = allScreens(0).WorkingArea.Height Then ScreenHeight = allScreens(1).WorkingArea.Height
                ' Width is the sum of both working areas, e.g. 1920 + 1920 = 3840, and the window
                ' is then set one pixel larger in each direction from (-1, -1).
                Dim ScreenWidth As Integer = allScreens(1).WorkingArea.Width + allScreens(0).WorkingArea.Width

                NewSize.Width = ScreenWidth + 1
                NewSize.Height = ScreenHeight + 1
                Size = NewSize

            Else : WindowState = FormWindowState.Maximized : End If
            BtnFullScreen.Text = "Window"
        Else
            ' Restores a fixed 809x467 size at x and y. Dragging is blocked while full screen, so
            ' these still hold the location from before.
            WindowState = FormWindowState.Normal
            Dim WindowSize As New Size
            WindowSize.Height = 467
            WindowSize.Width = 809
            Size = WindowSize
            BtnFullScreen.Text = "Full Screen"
            Dim point As New Point
            point.X = x
            point.Y = y
            Location = point

        End If
    End Sub

    ''' <summary>
    ''' End stops the application at once, without raising form closing events.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub
    'Sets opacity
    Private Sub TrackBar2_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar2.Scroll
        ' Opacity takes 0 to 1, so the trackbar value is treated as a percentage: 50 gives 0.5.
        Opacity = TrackBar2.Value / 100
    End Sub

    Private Sub BtnPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPlay.Click
        ' Play and Pause only switch Timer2, so values, speeds and directions carry over and Play
        ' resumes where Pause left off.
        Timer2.Enabled = True
    End Sub
    'This is the pause button
    Private Sub BtnPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPause.Click
        Timer2.Enabled = False
    End Sub
    Private Sub BtnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStop.Click
        ' Stop zeroes the values but keeps speeds and directions; a channel left "down" turns up
        ' on its first tick after Play.
        Timer2.Enabled = False
        Red.Value = 0
        Green.Value = 0
        Blue.Value = 0
        BackColor = Color.Black
        Panel1.BackColor = Color.Black
        updatedata()
    End Sub
    'Updates data on main screen
    Sub updatedata()

        ' Writes only label texts, so any handler can call it after changing channel state.
        Rspeed.Text = RedSpeed.ToString
        Gspeed.Text = GreenSpeed.ToString
        BSpeed.Text = BlueSpeed.ToString
        RDirection.Text = Rdir
        gDirection.Text = Gdir
        bDirection.Text = Bdir
        Rvalue.Text = CStr(Red.Value)

        Gvalue.Text = CStr(Green.Value)
        Bvalue.Text = CStr(Blue.Value)
        ' ToHtml gives "#RRGGBB" for mixed colours, but after Stop the panel is the named
        ' Color.Black, so this shows "Black".
        LinkLabel1.Text = ColorTranslator.ToHtml(Panel1.BackColor)
        ' Plain "r, g, b" text, e.g. "255, 128, 0", which LinkLabel2 copies to the clipboard.
        LinkLabel2.Text = Red.Value.ToString + ", " + Green.Value.ToString + ", " + Blue.Value.ToString

    End Sub
    ''' <summary>
    ''' Manual drags repaint at once instead of waiting for Timer2, and work while it is paused.
    ''' </summary>
    Private Sub Red_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Red.Scroll
        Panel1.BackColor = Color.FromArgb(Red.Value, Green.Value, Blue.Value)
        If ChkApplyToForm.Checked Then Me.BackColor = Color.FromArgb(Red.Value, Green.Value, Blue.Value) Else Me.BackColor = Color.Black
        updatedata()
    End Sub

    Private Sub Green_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Green.Scroll
        Panel1.BackColor = Color.FromArgb(Red.Value, Green.Value, Blue.Value)
        If ChkApplyToForm.Checked Then Me.BackColor = Color.FromArgb(Red.Value, Green.Value, Blue.Value) Else Me.BackColor = Color.Black

        updatedata()
    End Sub

    Private Sub Blue_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Blue.Scroll
        Panel1.BackColor = Color.FromArgb(Red.Value, Green.Value, Blue.Value)
        If ChkApplyToForm.Checked Then Me.BackColor = Color.FromArgb(Red.Value, Green.Value, Blue.Value) Else Me.BackColor = Color.Black
        updatedata()
    End Sub

    Private Sub ChkApplyToForm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkApplyToForm.CheckedChanged
        ' When the colour goes to the form, Panel1 is hidden since the background already shows
        ' it; unchecking brings it back over a black form.
        If ChkApplyToForm.Checked Then
            BackColor = Color.FromArgb(Red.Value, Green.Value, Blue.Value)
            Panel1.Visible = False
        Else
            BackColor = Color.Black
            Panel1.Visible = True
        End If

    End Sub

    Private Sub BtnGenColour_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGenColour.Click
        GenerateRandomColour()
    End Sub
    Sub GenerateRandomColour()
        ' Next(1, 256) gives 1 to 255, so a random colour never has a zero channel.
        Red.Value = generator.Next(1, 256)
        Green.Value = generator.Next(1, 256)
        Blue.Value = generator.Next(1, 256)

        Panel1.BackColor = Color.FromArgb(Red.Value, Green.Value, Blue.Value)
        If ChkApplyToForm.Checked Then
            Me.BackColor = Color.FromArgb(Red.Value, Green.Value, Blue.Value)
        Else
            Me.BackColor = Color.Black
        End If
        'Randomly generates up or down
        Dim Rnumber, gnumber, bnumber As Integer
        ' The form's generator draws these too, after the colour. Next(1, 3) gives only 1 or
        ' 2, so each direction is an even pick between up and down.
        Rnumber = generator.Next(1, 3)
        gnumber = generator.Next(1, 3)
        bnumber = generator.Next(1, 3)
        If Rnumber = 1 Then Rdir = "up" Else Rdir = "down"
        If gnumber = 1 Then Gdir = "up" Else Gdir = "down"
        If bnumber = 1 Then Bdir = "up" Else Bdir = "down"
        updatedata()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Copies the label's current text as shown, whether hex or a colour name.
        My.Computer.Clipboard.SetText(LinkLabel1.Text)
        MsgBox("HTML Color " + LinkLabel1.Text + " has been copied to the clipboard")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        My.Computer.Clipboard.SetText(LinkLabel2.Text)
        MsgBox("RGB Color " + LinkLabel2.Text + " has been copied to the clipboard")
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        ' Timer2 is stopped before End ends the process.
        Timer2.Enabled = False
        End
    End Sub
    'Code for moving form
    Dim offsetX As Integer
    ''' <summary>
    ''' Offsets are the cursor's distance from the window's top-left corner, kept fixed while
    ''' dragging.
    ''' </summary>
    Dim offsetY As Integer
    ''' <summary>
    ''' Example: cursor (500, 300) over a window at (400, 250) gives offsets (100, 50); moving the
    ''' cursor to (520, 310) puts the window at (420, 260).
    ''' </summary>
    Private Sub Label3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseDown
        offsetX = MousePosition.X - Location.X
        offsetY = MousePosition.Y - Location.Y
    End Sub

    Private Sub Label3_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Label3.MouseMove
        ' Dragging works only while the caption reads "Full Screen", meaning the window is not
        ' enlarged.
        If BtnFullScreen.Text = "Full Screen" Then
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                newPoint = MousePosition
                newPoint.X -= offsetX
                newPoint.Y -= offsetY
                Me.Location = newPoint
                ' Each drag updates the restore point used when leaving full screen.
                x = Location.X
                y = Location.Y
            End If
        End If
    End Sub

    ''' <summary>
    ''' The form, Panel2 and Panel1 repeat the Label3 drag pair, so the window can be dragged from
    ''' any of them.
    ''' </summary>
    Private Sub Form1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        offsetX = MousePosition.X - Location.X
        offsetY = MousePosition.Y - Location.Y
    End Sub

    Private Sub Form1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        If BtnFullScreen.Text = "Full Screen" Then
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                newPoint = MousePosition
                newPoint.X -= offsetX
                newPoint.Y -= offsetY
                Me.Location = newPoint
                x = Location.X
                y = Location.Y
            End If
        End If
    End Sub

    Private Sub Panel2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseDown
        offsetX = MousePosition.X - Location.X
        offsetY = MousePosition.Y - Location.Y
    End Sub

    Private Sub Panel2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel2.MouseMove
        If BtnFullScreen.Text = "Full Screen" Then
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                newPoint = MousePosition
                newPoint.X -= offsetX
                newPoint.Y -= offsetY
                Me.Location = newPoint
                x = Location.X
                y = Location.Y
            End If
        End If
    End Sub

    Private Sub Panel1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseDown
        offsetX = MousePosition.X - Location.X
        offsetY = MousePosition.Y - Location.Y
    End Sub

    Private Sub Panel1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Panel1.MouseMove
        If BtnFullScreen.Text = "Full Screen" Then
            If e.Button = System.Windows.Forms.MouseButtons.Left Then
                newPoint = MousePosition
                newPoint.X -= offsetX
                newPoint.Y -= offsetY
                Me.Location = newPoint
                x = Location.X
                y = Location.Y
            End If
        End If
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Shell hands the web address to explorer.exe, which opens it with the system's default
        ' handler.
        Shell("explorer.exe http://author.example")
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Setting Checked raises ChkApplyToForm_CheckedChanged, which paints the form and hides
        ' Panel1.
        Panel2.Visible = False
        ChkApplyToForm.Checked = True
    End Sub
End Class
