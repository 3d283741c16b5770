' Each test shows Form1 as the program does and drives its own handlers: buttons through PerformClick,
' the handlers that nothing public raises through reflection.
Public Class Form1Tests

    ''' <summary>
    ''' Creates and shows a Form1 so its Load handler has run before a test touches it; each test
    ''' disposes the form through its Using block.
    ''' </summary>
    Private Shared Function Shown() As Form1
        Dim f As New Form1()
        f.Show()
        Return f
    End Function

    ''' <summary>
    ''' Invokes a non-public instance handler by name, with the form as sender and EventArgs.Empty
    ''' when no arguments are given; a misspelt name makes GetMethod return Nothing, so Invoke then
    ''' throws.
    ''' </summary>
    Private Shared Sub Raise(ByVal f As Form1, ByVal handler As String, Optional ByVal e As EventArgs = Nothing)
        GetType(Form1).GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {f, If(e, EventArgs.Empty)})
    End Sub

    ''' <summary>
    ''' Reads a non-public field by name; with SetField it lets tests see and force the form's
    ''' speeds, directions and saved position.
    ''' </summary>
    Private Shared Function Field(ByVal f As Form1, ByVal name As String) As Object
        Return GetType(Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
    End Function

    Private Shared Sub SetField(ByVal f As Form1, ByVal name As String, ByVal value As Object)
        GetType(Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(f, value)
    End Sub

    ''' <summary>
    ''' Returns the three colour sliders in red, green, blue order, so a whole colour compares in
    ''' one assertion.
    ''' </summary>
    Private Shared Function Rgb(ByVal f As Form1) As Integer()
        Return New Integer() {f.Red.Value, f.Green.Value, f.Blue.Value}
    End Function

    ' Lets the window manager answer a move, resize or maximize.
    Private Shared Sub Settle()
        ' Pumps the message queue 25 times with 20 ms pauses, about half a second in all, so
        ' queued size and position changes arrive before the asserts.
        For i As Integer = 1 To 25
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Next
    End Sub

    <Fact>
    Public Sub LoadDrawsSpeedsAndOffersDualScreenOnlyOnTwoScreens()
        Using f = Shown()
            For Each speed In New String() {"RedSpeed", "GreenSpeed", "BlueSpeed"}
                ' Load picks the speeds itself, so only their range of 1 to 5 is checked.
                Assert.InRange(CInt(Field(f, speed)), 1, 5)
            Next
            Assert.True(f.Timer2.Enabled)
            ' The two choices are expected to be visible with exactly two screens and hidden
            ' otherwise.
            Assert.Equal(Screen.AllScreens.Length = 2, f.RadioButton1.Visible)
            Assert.Equal(Screen.AllScreens.Length = 2, f.RadioButton2.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TickStepsACheckedChannelAndTheLabelsFollow()
        Using f = Shown()
            ' With speed 3 and direction up, one tick moves red from 100 to 103.
            f.Red.Value = 100
            SetField(f, "RedSpeed", 3)
            Raise(f, "Timer2_Tick")
            Assert.Equal(103, f.Red.Value)
            ' Green and blue are captured after the first tick because the second tick's labels
            ' show the values that tick left.
            Dim green = f.Green.Value, blue = f.Blue.Value
            ' The labels are written at the start of a tick, from the values the last tick left.
            Raise(f, "Timer2_Tick")
            Assert.Equal(New String() {"3", "up", "103"}, New String() {f.Rspeed.Text, f.RDirection.Text, f.Rvalue.Text})
            Assert.Equal("103, " & green & ", " & blue, f.LinkLabel2.Text)
            Assert.Equal(Color.FromArgb(103, green, blue), f.Panel1.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub ChannelsPeakFlipAndHoldAtTheTopAndBottom()
        Using f = Shown()
            ' From 250, red at speed 4 reaches 254, and green and blue at speed 3 reach 253.
            f.Red.Value = 250 : f.Green.Value = 250 : f.Blue.Value = 250
            SetField(f, "RedSpeed", 4) : SetField(f, "GreenSpeed", 3) : SetField(f, "BlueSpeed", 3)
            Raise(f, "Timer2_Tick")
            Assert.Equal(New Integer() {254, 253, 253}, Rgb(f))
            ' At speed 1 another step would still fit under 255, yet the values must hold and all
            ' three directions turn to down.
            SetField(f, "RedSpeed", 1) : SetField(f, "GreenSpeed", 1) : SetField(f, "BlueSpeed", 1)
            Raise(f, "Timer2_Tick")
            Assert.Equal(New Integer() {254, 253, 253}, Rgb(f))
            Assert.Equal(New Object() {"down", "down", "down"}, {Field(f, "Rdir"), Field(f, "Gdir"), Field(f, "Bdir")})

            ' Going down, 13 minus 3 gives 10; the next tick holds at 10 and turns red's direction
            ' up.
            f.Red.Value = 13
            SetField(f, "RedSpeed", 3)
            Raise(f, "Timer2_Tick")
            Assert.Equal(10, f.Red.Value)
            Raise(f, "Timer2_Tick")
            Assert.Equal(10, f.Red.Value)
            Assert.Equal("up", Field(f, "Rdir"))
        End Using
    End Sub

    <Fact>
    Public Sub UncheckedChannelsHoldTheirValues()
        Using f = Shown()
            f.Red.Value = 100 : f.Green.Value = 100 : f.Blue.Value = 100
            ' With every channel box unchecked, a tick must leave all three values unchanged.
            f.ChkRed.Checked = False : f.ChkGreen.Checked = False : f.ChkBlue.Checked = False
            Raise(f, "Timer2_Tick")
            Assert.Equal(New Integer() {100, 100, 100}, Rgb(f))
        End Using
    End Sub

    <Fact>
    Public Sub SpeedSliderSetsTheTimerInterval()
        Using f = Shown()
            ' The slider value becomes the timer interval unchanged: 40 gives 40.
            f.TrackBar1.Value = 40
            Raise(f, "TrackBar1_Scroll")
            Assert.Equal(40, f.Timer2.Interval)
        End Using
    End Sub

    <Fact>
    Public Sub OpacitySliderSetsOpacity()
        Using f = Shown()
            ' An opacity slider value of 50 gives opacity 0.5, compared to two decimal places.
            f.TrackBar2.Value = 50
            Raise(f, "TrackBar2_Scroll")
            Assert.Equal(0.5, f.Opacity, 2)
        End Using
    End Sub

    <Fact>
    Public Sub PlayPauseAndStop()
        Using f = Shown()
            ' Pause and Play only switch the timer; Stop also zeroes all three sliders, paints the
            ' swatch and form black and resets both link texts.
            f.BtnPause.PerformClick()
            Assert.False(f.Timer2.Enabled)
            f.BtnPlay.PerformClick()
            Assert.True(f.Timer2.Enabled)
            f.Red.Value = 100 : f.Green.Value = 100 : f.Blue.Value = 100
            f.BtnStop.PerformClick()
            Assert.False(f.Timer2.Enabled)
            Assert.Equal(New Integer() {0, 0, 0}, Rgb(f))
            Assert.Equal(Color.Black, f.Panel1.BackColor)
            Assert.Equal(Color.Black, f.BackColor)
            Assert.Equal("0, 0, 0", f.LinkLabel2.Text)
            Assert.Equal("Black", f.LinkLabel1.Text)
        End Using
    End Sub

    <Fact>
    Public Sub MovingAColourSliderRepaintsTheSwatch()
        Using f = Shown()
            ' The handler name is built from the control's Name, so each bar needs a matching
            ' Scroll handler.
            For Each bar In New TrackBar() {f.Red, f.Green, f.Blue}
                bar.Value = 77
                Raise(f, bar.Name & "_Scroll")
                Assert.Equal(Color.FromArgb(f.Red.Value, f.Green.Value, f.Blue.Value), f.Panel1.BackColor)
                Assert.Equal(f.Red.Value & ", " & f.Green.Value & ", " & f.Blue.Value, f.LinkLabel2.Text)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ApplyToFormColoursTheFormInsteadOfTheSwatch()
        Using f = Shown()
            f.Red.Value = 10 : f.Green.Value = 20 : f.Blue.Value = 30
            ' Checking the box paints the form with the slider colour and hides the swatch;
            ' unchecking it returns the form to black and shows the swatch.
            f.ChkApplyToForm.Checked = True
            Assert.Equal(Color.FromArgb(10, 20, 30), f.BackColor)
            Assert.False(f.Panel1.Visible)
            f.ChkApplyToForm.Checked = False
            Assert.Equal(Color.Black, f.BackColor)
            Assert.True(f.Panel1.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub GenerateColourPicksAColourAndDirections()
        Using f = Shown()
            ' Each generated value must lie from 1 to 255, so zero never passes, and each
            ' direction must be up or down.
            f.BtnGenColour.PerformClick()
            For Each value In Rgb(f)
                Assert.InRange(value, 1, 255)
            Next
            Assert.Equal(Color.FromArgb(f.Red.Value, f.Green.Value, f.Blue.Value), f.Panel1.BackColor)
            For Each direction In New String() {"Rdir", "Gdir", "Bdir"}
                Assert.Contains(CStr(Field(f, direction)), New String() {"up", "down"})
            Next
        End Using
    End Sub

    <Fact>
    Public Sub RandomColoursStartANewColourAtAPeak()
        Using f = Shown()
            ' With only red checked and random colours on, red steps from 250 to 254 at speed 4,
            ' which reaches the top.
            f.ChkRandomColours.Checked = True
            f.ChkGreen.Checked = False : f.ChkBlue.Checked = False
            f.Red.Value = 250
            SetField(f, "RedSpeed", 4)
            Raise(f, "Timer2_Tick")
            ' Without a new colour the swatch would still show the colour from before the step.
            Assert.Equal(Color.FromArgb(f.Red.Value, f.Green.Value, f.Blue.Value), f.Panel1.BackColor)
        End Using
    End Sub

    <Fact>
    Public Sub CopyLinksPutTheirTextOnTheClipboard()
        Using f = Shown()
            ' The timer is stopped so no tick changes the link texts between the click and the
            ' clipboard check.
            f.Timer2.Enabled = False
            ' Closes the message box that tells of the copy.
            Using closer As New Timer With {.Interval = 300}
                AddHandler closer.Tick, Sub()
                                            For Each other In Application.OpenForms.OfType(Of Form)().Where(Function(o) o IsNot f).ToList()
                                                other.Close()
                                            Next
                                        End Sub
                closer.Start()
                For Each link In New LinkLabel() {f.LinkLabel1, f.LinkLabel2}
                    ' The arguments are built from the link's first Link entry; the clipboard must
                    ' then hold that link's own text.
                    Raise(f, link.Name & "_LinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
                    Assert.Equal(link.Text, Clipboard.GetText())
                Next
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub HiddenControlsComeBackOnAClick()
        Using f = Shown()
            ' Hiding the controls hides Panel2, and a click on the form shows it again.
            f.BtnHideControls.PerformClick()
            Assert.False(f.Panel2.Visible)
            Raise(f, "Form1_Click")
            Assert.True(f.Panel2.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub FullScreenCoversTheScreensAndWindowRestores()
        Dim screens = Screen.AllScreens
        Using f = Shown()
            ' The spanning checks run only with exactly two screens; otherwise only the maximized
            ' case is tested.
            If screens.Length = 2 Then
                ' The x and y fields hold the windowed position that the second Full Screen click
                ' must restore.
                Dim home As New Point(CInt(Field(f, "x")), CInt(Field(f, "y")))
                f.BtnFullScreen.PerformClick()
                Settle()
                Assert.Equal(New Point(-1, -1), f.Location)
                Dim height = Math.Max(screens(0).WorkingArea.Height, screens(1).WorkingArea.Height)
                ' Spanning puts the window at -1,-1, with a width of both working widths plus 1
                ' and a height of the taller working height plus 1.
                Assert.Equal(New Size(screens(0).WorkingArea.Width + screens(1).WorkingArea.Width + 1, height + 1), f.Size)
                f.BtnFullScreen.PerformClick()
                Settle()
                ' The second click must bring back this fixed windowed size and the saved
                ' position.
                Assert.Equal(New Size(809, 467), f.Size)
                Assert.Equal(home, f.Location)
                ' RadioButton2 is checked before the next click, which the test then expects to
                ' maximize the window.
                f.RadioButton2.Checked = True
            End If
            ' Maximized: as wide as the screen, and as high but for the window manager's own bar.
            f.BtnFullScreen.PerformClick()
            Settle()
            Dim area = Screen.FromControl(f).WorkingArea
            Assert.Equal(area.Width, f.Width)
            ' The height may fall up to a tenth short of the working area.
            Assert.InRange(f.Height, area.Height * 9 \ 10, area.Height)
        End Using
    End Sub

    <Fact>
    Public Sub DraggingMovesTheWindowOnlyWhenWindowed()
        ' The coordinates in these arguments are zero, so only the cursor position can give the
        ' drag its offset.
        Dim left As New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)
        Using f = Shown()
            For Each part In New String() {"Form1", "Label3", "Panel1", "Panel2"}
                ' Each part starts at 400,250 with the cursor at 500,300; moving the cursor by
                ' 100,20 must move the window to 500,270.
                f.Location = New Point(400, 250)
                Cursor.Position = New Point(500, 300)
                Raise(f, part & "_MouseDown", left)
                Cursor.Position = New Point(600, 320)
                Raise(f, part & "_MouseMove", left)
                Assert.Equal(New Point(500, 270), f.Location)
            Next
            ' In full screen a drag must leave the window where it is, and leaving full screen
            ' restores the last dragged position of 500,270.
            f.BtnFullScreen.PerformClick()
            Settle()
            Dim full = f.Location
            Raise(f, "Form1_MouseMove", left)
            Assert.Equal(full, f.Location)
            f.BtnFullScreen.PerformClick()
            Settle()
            Assert.Equal(New Point(500, 270), f.Location)
        End Using
    End Sub

    <Fact>
    Public Sub AuthorLinkRunsExplorerWithTheAddress()
        ' A temporary folder holding a shell script named explorer.exe goes first on PATH, so the
        ' link handler starts the script.
        Dim dir = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(dir)
        Dim script = Path.Combine(dir, "explorer.exe"), called = Path.Combine(dir, "called")
        ' The script writes its arguments to a .part file and then renames it, so the wait loop
        ' sees the file only once it is complete.
        File.WriteAllText(script, "#!/bin/sh" & vbLf & "echo ""$@"" > " & called & ".part && mv " & called & ".part " & called & vbLf)
        ' chmod and the colon PATH separator need a Unix-like host.
        Process.Start("chmod", "+x " & script).WaitForExit()
        Dim path0 = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", dir & ":" & path0)
        Try
            Using f = Shown()
                Raise(f, "LinkLabel3_LinkClicked", New LinkLabelLinkClickedEventArgs(f.LinkLabel3.Links(0)))
            End Using
            ' Polls 100 times at 50 ms, about five seconds, for the started process to write its
            ' file.
            For i As Integer = 1 To 100
                If File.Exists(called) Then Exit For
                Threading.Thread.Sleep(50)
            Next
            Assert.Equal("http://author.example", File.ReadAllText(called).Trim())
        Finally
            ' PATH is restored even when an assert fails, so later processes do not find the
            ' script.
            Environment.SetEnvironmentVariable("PATH", path0)
        End Try
    End Sub
End Class
