''' <summary>
''' One test for each job in shared/jobs.md, then the rules they rest on. Each drives a real
''' Form1 on the test display.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' Starts the built program as its own mono process and waits for its window to become visible,
    ''' then checks a Driver's own Form1 for the starting state. The program is polled up to 60
    ''' times at 500 ms, about 30 seconds, and polling stops early if the process exits.
    ''' </summary>
    <Fact>
    Public Sub Start_OpensLearningModeWithAReadingNear1752()
        ' The build that the README starts: src/bin/<configuration>/net48, beside tests/bin.
        Dim here = IO.Path.GetDirectoryName(New Uri(GetType(JobTests).Assembly.CodeBase).LocalPath)
        ' The test assembly sits in tests/bin/<configuration>/net48, so the name of its parent
        ' folder is the configuration, for example Debug.
        Dim configuration = IO.Path.GetFileName(IO.Path.GetDirectoryName(here))
        ' Four levels up from the net48 folder is the folder holding both tests and src, so the
        ' program is looked for under the same configuration as the tests.
        Dim exe = IO.Path.GetFullPath(IO.Path.Combine(here, "..", "..", "..", "..", "src", "bin", configuration, "net48", "LevelEStaffMeterV40.exe"))
        ' The path is wrapped in quotes so that a folder name with spaces reaches mono as one
        ' argument.
        Using program = Process.Start(New ProcessStartInfo("mono", """" & exe & """") With {.UseShellExecute = False})
            Try
                Dim shown = False
                For i = 1 To 60
                    ' The search prints one window id per line for each visible window with that
                    ' title, so any non-blank output means the window is shown.
                    Using search = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --name ""Level E Staff Simulator""") With {.UseShellExecute = False, .RedirectStandardOutput = True})
                        shown = search.StandardOutput.ReadToEnd().Trim() <> ""
                        search.WaitForExit()
                    End Using
                    ' A process that has already exited will never show a window, so waiting
                    ' further would only use up the 30 seconds.
                    If shown OrElse program.HasExited Then Exit For
                    Threading.Thread.Sleep(500)
                Next
                Assert.True(shown, "the main window did not appear")
                Assert.False(program.HasExited)
            Finally
                ' The program is killed in every outcome, so a failed assertion does not leave it
                ' running on the test display.
                If Not program.HasExited Then program.Kill()
            End Try
        End Using

        Using d As New Driver()
            Assert.True(d.Find(Of GroupBox)("LearningGroup").Visible)
            Assert.False(d.Find(Of GroupBox)("PracticeGroup").Visible)
            Assert.Matches("^\d\.\d{3}$", d.Find(Of Label)("ReadingValueLabel").Text)
            ' The reading must lie within 999 mm of 1752, from 753 to 2751, and be shown as one
            ' digit, a point and three digits.
            Assert.InRange(d.Reading(), 1752 - 999, 1752 + 999)
        End Using
    End Sub

    <Fact>
    Public Sub StepButtons_MoveTheReadingByTheirStep()
        Using d As New Driver()
            ' Each step button is pressed once: 1500 + 1000 + 100 + 10 + 1 = 2611. Each down
            ' button then takes the reading back to 1500.
            d.SetReading(1500)
            Assert.Equal("1.500", d.Find(Of Label)("ReadingValueLabel").Text)
            d.Click("Im")
            d.Click("Idm")
            d.Click("Icm")
            d.Click("Imm")
            Assert.Equal(2611, d.Reading())
            d.Click("Dm")
            d.Click("Ddm")
            d.Click("Dcm")
            d.Click("Dmm")
            Assert.Equal(1500, d.Reading())
        End Using
    End Sub

    <Fact>
    Public Sub StepButtons_AStepThatWouldLeave0To3000IsDisabled()
        Using d As New Driver()
            ' From 2995, the steps +1000, +100 and +10 would reach 3995, 3095 and 3005, so those
            ' buttons must be disabled. The +1 step reaches 2996 and −1000 reaches 1995, so both
            ' stay enabled.
            d.SetReading(2995)
            Assert.False(d.Find(Of Button)("Im").Enabled)
            Assert.False(d.Find(Of Button)("Idm").Enabled)
            Assert.False(d.Find(Of Button)("Icm").Enabled)
            Assert.True(d.Find(Of Button)("Imm").Enabled)
            Assert.True(d.Find(Of Button)("Dm").Enabled)
            ' From 5, the steps −1000 and −10 would go below zero, while −1 reaches 4 and +1000
            ' reaches 1005.
            d.SetReading(5)
            Assert.False(d.Find(Of Button)("Dm").Enabled)
            Assert.False(d.Find(Of Button)("Dcm").Enabled)
            Assert.True(d.Find(Of Button)("Dmm").Enabled)
            Assert.True(d.Find(Of Button)("Im").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub DragSmallStaff_NinePixelsMoveTheReading30Millimetres()
        Using d As New Driver()
            d.SetReading(1500)
            ' Staff top at -150: panel y 300 is 450 px down the staff.
            d.Drag(d.ScreenPoint("EStafSmallPic", 15, 450), -9)
            ' Dragging 9 px up takes 30 mm off the reading. The two 9 px moves down then add 60
            ' mm, giving 1470 + 60 = 1530.
            Assert.Equal(1470, d.Reading())
            d.Drag(d.ScreenPoint("EStafSmallPic", 15, 450), 9, 9)
            Assert.Equal(1530, d.Reading())
        End Using
    End Sub

    <Fact>
    Public Sub DragSmallStaff_BeyondTheEndsIsPinnedAt0And3000()
        Using d As New Driver()
            d.SetReading(2900)
            ' At 30 mm per 9 px, a 60 px drag is 200 mm. Going down from 2900 would give 3100 and
            ' going up from 100 would give −100, so the assertions show the reading is held at the
            ' ends.
            d.Drag(d.ScreenPoint("EStafSmallPic", 15, 100), 60)
            Assert.Equal("3.000", d.Find(Of Label)("ReadingValueLabel").Text)
            d.SetReading(100)
            d.Drag(d.ScreenPoint("EStafSmallPic", 15, 800), -60)
            Assert.Equal("0.000", d.Find(Of Label)("ReadingValueLabel").Text)
        End Using
    End Sub

    <Fact>
    Public Sub EyeView_DragMovesTheReadingAndTheWheelSteps1Millimetre()
        Using d As New Driver()
            d.SetReading(1500)
            ' The eye view is held still so that the point picked inside Panel1 stays over the
            ' same part of the picture while dragging and scrolling.
            d.Find(Of CheckBox)("StopMovementCheckBox").Checked = True
            Driver.Pump(50)
            Dim eye = d.ScreenPoint("Panel1", 100, 100)
            d.Drag(eye, -9)
            Assert.Equal(1470, d.Reading())
            d.MoveTo(New Drawing.Point(eye.X + 5, eye.Y))
            ' In the X11 numbering that xdotool uses, button 4 is one wheel step up and button 5
            ' is one step down. Here one step up lowers the reading by 1 mm and two steps down
            ' raise it by 2 mm.
            d.Xdo("click 4")
            Assert.Equal(1469, d.Reading())
            d.Xdo("click 5")
            d.Xdo("click 5")
            Assert.Equal(1471, d.Reading())
            d.Find(Of CheckBox)("UpsideDownCheckBox").Checked = True
            d.MoveTo(eye)
            d.Xdo("click 4")
            ' Flipping shows 3000 − 1471 = 1529. The expected value is written as that plus one,
            ' so on a flipped staff one wheel step up raises the shown reading to 1530.
            Assert.Equal(3000 - 1471 + 1, d.Reading())
        End Using
    End Sub

    <Fact>
    Public Sub UpsideDown_FlipsTheReadingAndSwapsGroundForCeiling()
        Using d As New Driver()
            d.SetReading(1752)
            Dim upsideDown = d.Find(Of CheckBox)("UpsideDownCheckBox")
            Dim background = d.Find(Of PictureBox)("StafBackGroundPictureBox")
            upsideDown.Checked = True
            Driver.Pump(50)
            ' Upside down, the shown reading is 3000 minus the reading: 3000 − 1752 = 1248.
            ' Unchecking restores 1.752.
            Assert.Equal("1.248", d.Find(Of Label)("ReadingValueLabel").Text)
            ' The image widths only tell the two backgrounds apart. A width of 330 is expected
            ' while upside down and 196 while upright.
            Assert.Equal(330, background.Image.Width)
            upsideDown.Checked = False
            Driver.Pump(50)
            Assert.Equal("1.752", d.Find(Of Label)("ReadingValueLabel").Text)
            Assert.Equal(196, background.Image.Width)

            d.Find(Of RadioButton)("PracticeRadio").Checked = True
            d.Click("ShowButton")
            upsideDown.Checked = True
            ' An answer already revealed with Show is cleared when the staff is flipped, so the
            ' result goes back to the waiting text.
            Assert.Equal("Waiting for you ...", d.Find(Of Label)("ResultLabel").Text)
        End Using
    End Sub

    <Fact>
    Public Sub PracticeMode_ReplacesTheLearningGroupAndDrawsAValue()
        Using d As New Driver()
            d.Find(Of RadioButton)("PracticeRadio").Checked = True
            Driver.Pump(50)
            Assert.True(d.Find(Of GroupBox)("PracticeGroup").Visible)
            Assert.False(d.Find(Of GroupBox)("LearningGroup").Visible)
            ' In practice mode the stop-movement box cannot be changed, and it is enabled again on
            ' returning to learning mode.
            Assert.False(d.Find(Of CheckBox)("StopMovementCheckBox").Enabled)
            Assert.Equal("Waiting for you ...", d.Find(Of Label)("ResultLabel").Text)
            d.Find(Of RadioButton)("LearnRadio").Checked = True
            Driver.Pump(50)
            Assert.True(d.Find(Of GroupBox)("LearningGroup").Visible)
            Assert.True(d.Find(Of CheckBox)("StopMovementCheckBox").Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TypeAnswer_DigitsAreFormattedAsMetresAndOtherKeysAreDropped()
        Using d As New Driver()
            d.Find(Of RadioButton)("PracticeRadio").Checked = True
            Dim box = d.Find(Of TextBox)("InputTextBox")
            d.MoveTo(d.ScreenPoint("InputTextBox", 20, 20))
            Dim keys = {"1", "a", "7", "5", "2"}
            Dim shown = {"1.000", "1.000", "1.700", "1.750", "1.752"}
            For i = 0 To 4
                ' Each digit fills the next place of a metres value, 1 then 1.7, 1.75 and 1.752,
                ' and a letter leaves the text as it was.
                d.Xdo("type " & keys(i))
                Assert.Equal(shown(i), box.Text)
            Next
            ' Keys other than Backspace, released on a box that Backspace has emptied.
            d.Xdo("key BackSpace BackSpace BackSpace BackSpace BackSpace Right shift")
            Assert.Equal("", box.Text)
            Assert.False(d.Form.IsDisposed)
        End Using
    End Sub

    <Fact>
    Public Sub CheckAnswer_EnterMarksAnExactAnswerRight()
        Using d As New Driver()
            d.Find(Of RadioButton)("PracticeRadio").Checked = True
            Dim box = d.Find(Of TextBox)("InputTextBox")
            box.Text = d.Find(Of Label)("ReadingValueLabel").Text
            d.MoveTo(d.ScreenPoint("InputTextBox", 20, 20))
            ' The pointer is moved onto the box before the key so that Return is sent to the form
            ' through xdotool. A right answer is shown as the exact reading, in green.
            d.Xdo("key Return")
            Dim result = d.Find(Of Label)("ResultLabel")
            Assert.Equal("Right!, Exact=" & box.Text, result.Text)
            Assert.Equal(Drawing.Color.Green, result.ForeColor)
        End Using
    End Sub

    <Fact>
    Public Sub CheckAnswer_Within2MillimetresIsRightAndAnEmptyBoxCountsAsZero()
        Using d As New Driver()
            d.Find(Of RadioButton)("PracticeRadio").Checked = True
            ' Drawing again until the reading is at least 3 mm keeps exact − 3 from going below
            ' zero. It also puts an empty box, counted as 0, at least 3 mm away, so that answer is
            ' wrong.
            While d.Reading() <= 2
                d.Click("TryaValueButton")
            End While
            Dim exact = d.Reading()
            Dim box = d.Find(Of TextBox)("InputTextBox")
            Dim result = d.Find(Of Label)("ResultLabel")
            ' Answers 2 mm off either way count as right and still report the exact reading.
            ' Answers 3 mm off, like the empty box, count as wrong and are shown in red.
            For Each offBy In {-2, 2}
                box.Text = FormatNumber((exact + offBy) / 1000, 3)
                d.Click("CheckButton")
                Assert.Equal("Right!, Exact=" & FormatNumber(exact / 1000, 3), result.Text)
            Next
            For Each answer In {FormatNumber((exact - 3) / 1000, 3), FormatNumber((exact + 3) / 1000, 3), ""}
                box.Text = answer
                d.Click("CheckButton")
                Assert.Equal("Wrong!", result.Text)
                Assert.Equal(Drawing.Color.Red, result.ForeColor)
            Next
            ' After the last answer, the box that was left empty holds the zero it was checked as.
            Assert.Equal("0.000", box.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ShowAndTryAValue_ShowTheExactReadingThenDrawAnother()
        Using d As New Driver()
            d.Find(Of RadioButton)("PracticeRadio").Checked = True
            Dim result = d.Find(Of Label)("ResultLabel")
            d.Click("ShowButton")
            ' Show writes "Exact =" with a space, unlike the "Exact=" of a right answer.
            Assert.Equal("Exact =" & d.Find(Of Label)("ReadingValueLabel").Text, result.Text)
            Dim before = d.Reading()
            ' A new draw may repeat the same value, so up to five draws are tried before the
            ' reading is required to have changed.
            For i = 1 To 5
                d.Click("TryaValueButton")
                If d.Reading() <> before Then Exit For
            Next
            Assert.NotEqual(before, d.Reading())
            Assert.Equal("Waiting for you ...", result.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Sway_MovesTheEyeViewUntilStopMovementIsChecked()
        Using d As New Driver()
            d.SetReading(1500)
            Dim zoomed = d.Find(Of PictureBox)("ZoomedStafPic")
            Dim lefts As New HashSet(Of Integer)
            For i = 1 To 40
                Driver.Pump(25)
                lefts.Add(zoomed.Left)
                ' Height is not part of the sway. At 1500 mm the top must stay within 3 px of
                ' (1500 − 3000) × 3 + 226 = −4274 while the left side moves.
                Assert.InRange(zoomed.Top, (1500 - 3000) * 3 + 226 - 3, (1500 - 3000) * 3 + 226 + 3)
            Next
            Assert.True(lefts.Count > 1, "the eye view did not sway")
            d.Find(Of CheckBox)("StopMovementCheckBox").Checked = True
            Driver.Pump(100)
            ' Once movement is stopped, the view settles at left 0 and exactly the unswayed top of
            ' −4274.
            Assert.Equal(0, zoomed.Left)
            Assert.Equal((1500 - 3000) * 3 + 226, zoomed.Top)
        End Using
    End Sub

    <Fact>
    Public Sub About_OpensForm2AndActivatingTheMainWindowHidesIt()
        Using d As New Driver()
            Dim about = CType(d.Find(Of MenuStrip)("MenuStrip1").Items("HelpToolStripMenuItem"), ToolStripMenuItem).DropDownItems("AboutToolStripMenuItem")
            about.PerformClick()
            Driver.Pump(200)
            ' Single fails if the About window opened more than once, so this also checks that
            ' only one Form2 is open.
            Dim form2 = Application.OpenForms.OfType(Of Form2)().Single()
            Assert.True(form2.Visible)
            Assert.Equal("About", form2.Text)
            d.Form.Activate()
            Driver.Pump(200)
            Assert.False(form2.Visible)
            about.PerformClick()
            Driver.Pump(200)
            ' The same Form2 that activation hid is shown again by the menu. It is closed at the
            ' end so it does not stay open for later tests.
            Assert.True(form2.Visible)
            form2.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Exit_ClosesTheMainWindow()
        Using d As New Driver()
            CType(d.Find(Of MenuStrip)("MenuStrip1").Items("FileToolStripMenuItem"), ToolStripMenuItem).DropDownItems("ExitToolStripMenuItem").PerformClick()
            Driver.Pump(50)
            ' The Exit item disposes the main window, so Driver.Dispose skips its own Close.
            Assert.True(d.Form.IsDisposed)
        End Using
    End Sub
End Class
