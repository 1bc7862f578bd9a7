''' <summary>
''' Trains a user to read a three-metre staff in thousandths. Levelling-staff readings run from
''' 0.000 to 3.000, held as an integer from 0 to 3000 in ReadingValue. In learning mode the user
''' drags the small or zoomed staff picture, turns the mouse wheel, or uses step buttons
''' (GoUp/GoDown) to change the reading. In practice mode TryAValue moves the staff by a random
''' amount and CheckInput grades the typed answer. Every path that changes ReadingValue ends by
''' calling CheckButtonsAbility and usually AdjustShapes, so buttons and background stay in step
''' with the reading. Timer1_Tick redraws the zoomed picture from ReadingValue with a small sine
''' sway.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Vertical gap between the cursor (measured from the form's top) and the small staff's top,
    ''' recorded on mouse down so a drag keeps the grabbed point under the cursor.
    ''' </summary>
    Private MousePosAdd As Double
    ''' <summary>
    ''' Reading in thousandths, kept within 0..3000 by the step checks and drag clamps; when the
    ''' staff is upside down it holds 3000 minus the position-derived value.
    ''' </summary>
    Private ReadingValue As Integer
    ''' <summary>
    ''' Degree counter for the sway, stepped once per tick and wrapped after 360.
    ''' </summary>
    Private TimerSerial As Integer

    ''' <summary>
    ''' Current sine outputs (-1..1) for horizontal and vertical sway, set each tick and zeroed when
    ''' movement is stopped.
    ''' </summary>
    Private SinValueH As Double
    Private SinValueV As Double
    ''' <summary>
    ''' Sway amplitudes in pixels, reassigned to 7 and 3 on every tick.
    ''' </summary>
    Private HorMovementFac As Double
    Private VerMovementFac As Double

    Private Sub Form1_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Hides Form2 (opened from the About menu) whenever this form is activated again.
        Form2.Hide()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ReadingValue = 3000
        '3000 is zero to keep all values positive for easier calculation, change if needed
        LearnRadio.Checked = True
        AdjustShapes()
        ' Starting from 3000, this leaves the reading at 1752 (1.752) and shifts the zoomed
        ' picture up by 1248*3 = 3744 px before TryAValue adds a random step.
        GoDown(1248)
        TryAValue()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    'LearnGroup controls start here ------------------------------------------------------------------------------------------------------------------------------
    Private Sub EStafSmallPic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles EStafSmallPic.MouseDown
        ' Offset is taken from the small staff's top, so later moves subtract it to place the top
        ' exactly where the grab point now is.
        MousePosAdd = MousePosition.Y - Me.Top - EStafSmallPic.Top 'Adjust mouse reading to the mouse being on the center of the staff
    End Sub

    Private Sub EStafSmall_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles EStafSmallPic.MouseMove
        If LearnRadio.Checked = True Then 'if in learning mode
            If MouseButtons = Windows.Forms.MouseButtons.Left Then
                ' Accepts the new top only if the staff still spans form row 300, the reference
                ' line; otherwise the else branch pins it at the nearer end.
                If MousePosition.Y - Me.Top - MousePosAdd <= 300 And MousePosition.Y - Me.Top - MousePosAdd + EStafSmallPic.Height >= 300 Then
                    EStafSmallPic.Top = MousePosition.Y - Me.Top - MousePosAdd
                    ' Maps position to reading: top = 300 gives 3000, top = 300 - Height gives 0;
                    ' with Height 900 and top -150, 3 + (-450/900)*3 = 1.5, so 1500.
                    ReadingValue = Math.Round(3 + (EStafSmallPic.Top - 300) / EStafSmallPic.Height * 3, 3) * 1000
                    ' The zoomed view uses 3 px per thousandth; 1500 gives (1500-3000)*3+226 =
                    ' -4274. It uses the value before the upside-down flip, matching Timer1_Tick.
                    ZoomedStafPic.Top = (ReadingValue - 3000) * 3 + 226
                    If UpsideDownCheckBox.Checked = True Then
                        ReadingValue = 3000 - ReadingValue
                    End If
                    ReadingValueLabel.Text = FormatNumber(ReadingValue / 1000, 3)
                    AdjustShapes()
                Else
                    ' Cursor dragged past the bottom clamps the reading to 3000; above the top
                    ' clamps it to 0.
                    If MousePosition.Y - Me.Top - MousePosAdd > 300 Then
                        EStafSmallPic.Top = 300
                        ReadingValue = 3000
                        ZoomedStafPic.Top = ReadingValue - 3000 + 226
                        If UpsideDownCheckBox.Checked = True Then
                            ReadingValue = 3000 - ReadingValue
                        End If
                        ReadingValueLabel.Text = FormatNumber(ReadingValue / 1000, 3)
                    Else
                        EStafSmallPic.Top = 300 - EStafSmallPic.Height
                        ReadingValue = 0
                        ZoomedStafPic.Top = (ReadingValue - 3000) * 3 + 226
                        If UpsideDownCheckBox.Checked = True Then
                            ReadingValue = 3000 - ReadingValue
                        End If
                        ReadingValueLabel.Text = FormatNumber(ReadingValue / 1000, 3)
                    End If
                End If
                CheckButtonsAbility()
            End If
        End If
    End Sub

    Private Sub GoUp(ByVal Stp As Integer)
        ' Bound uses the current (possibly flipped) ReadingValue, so a step never takes it above
        ' 3000.
        If ReadingValue + Stp <= 3000 Then

            If UpsideDownCheckBox.Checked = False Then
                ' Upright, a higher reading moves the zoomed picture down 3 px per thousandth and
                ' sets the small staff top by the same 900-px scale used for dragging; 1500 gives
                ' top -150.
                ZoomedStafPic.Top = ZoomedStafPic.Top + Stp * 3
                ReadingValue = ReadingValue + Stp
                ReadingValueLabel.Text = FormatNumber(ReadingValue / 1000, 3)
                EStafSmallPic.Top = (ReadingValue - 3000) / 3000 * 900 + 300
            Else
                ' Upside down, the zoomed picture moves the opposite way and the small staff top
                ' becomes 300 - R*900/3000; 1000 gives top 0.
                ZoomedStafPic.Top = ZoomedStafPic.Top - Stp * 3
                ReadingValue = ReadingValue + Stp
                ReadingValueLabel.Text = FormatNumber(ReadingValue / 1000, 3)
                EStafSmallPic.Top = (0 - ReadingValue) / 3000 * 900 + 300
            End If

        Else
            ' In practice mode a step that would leave the range draws a new random value instead;
            ' TryAValue itself calls GoUp or GoDown again.
            If PracticeRadio.Checked = True Then
                TryAValue()
            End If
        End If
        AdjustShapes()
        CheckButtonsAbility()
    End Sub

    Private Sub GoDown(ByVal Stp As Integer)
        ' Mirror of GoUp with the lower bound 0 instead of 3000.
        If ReadingValue - Stp >= 0 Then

            If UpsideDownCheckBox.Checked = False Then
                ZoomedStafPic.Top = ZoomedStafPic.Top - Stp * 3
                ReadingValue = ReadingValue - Stp
                ReadingValueLabel.Text = FormatNumber(ReadingValue / 1000, 3)
                EStafSmallPic.Top = (ReadingValue - 3000) / 3000 * 900 + 300
            Else
                ZoomedStafPic.Top = ZoomedStafPic.Top + Stp * 3
                ReadingValue = ReadingValue - Stp
                ReadingValueLabel.Text = FormatNumber(ReadingValue / 1000, 3)
                EStafSmallPic.Top = (0 - ReadingValue) / 3000 * 900 + 300
            End If

        Else
            If PracticeRadio.Checked = True Then
                TryAValue()
            End If
        End If
        AdjustShapes()
        CheckButtonsAbility()
    End Sub

    Private Sub Imm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Imm.Click
        GoUp(1)
    End Sub
    Private Sub Icm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Icm.Click
        GoUp(10)
    End Sub
    Private Sub Idm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Idm.Click
        GoUp(100)
    End Sub
    Private Sub Im_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Im.Click
        GoUp(1000)
    End Sub

    'COMING DOWN BUTTONS
    Private Sub Dm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dm.Click
        GoDown(1000)
    End Sub
    Private Sub Dmm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dmm.Click
        GoDown(1)
    End Sub
    Private Sub Dcm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dcm.Click
        GoDown(10)
    End Sub
    Private Sub Ddm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Ddm.Click
        GoDown(100)
    End Sub

    Private Sub CheckButtonsAbility() 'Turnes the Buttons Up and Down off when you reach maximum value
        ' Each step button is enabled only while its step keeps the reading within 0..3000; at
        ' 2950, +1 and +10 stay on while +100 and +1000 are disabled.
        If ReadingValue + 1 <= 3000 Then
            Imm.Enabled = True
        Else
            Imm.Enabled = False
        End If

        If ReadingValue + 10 <= 3000 Then
            Icm.Enabled = True
        Else
            Icm.Enabled = False
        End If

        If ReadingValue + 100 <= 3000 Then
            Idm.Enabled = True
        Else
            Idm.Enabled = False
        End If

        If ReadingValue + 1000 <= 3000 Then
            Im.Enabled = True
        Else
            Im.Enabled = False
        End If

        If ReadingValue - 1 >= 0 Then
            Dmm.Enabled = True
        Else
            Dmm.Enabled = False
        End If

        If ReadingValue - 10 >= 0 Then
            Dcm.Enabled = True
        Else
            Dcm.Enabled = False
        End If

        If ReadingValue - 100 >= 0 Then
            Ddm.Enabled = True
        Else
            Ddm.Enabled = False
        End If
        If ReadingValue - 1000 >= 0 Then
            Dm.Enabled = True
        Else
            Dm.Enabled = False
        End If
    End Sub

    'CHANGE MODE
    Private Sub LearnRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LearnRadio.CheckedChanged
        ' Both radios raise CheckedChanged when one is cleared, so only the newly checked one
        ' acts.
        If LearnRadio.Checked = True Then
            LearningMode()
        End If
    End Sub

    'LearningMode
    Private Sub LearningMode()
        LearningGroup.Visible = True
        PracticeGroup.Visible = False
        ' The drag cursor and StopMovementCheckBox are only offered in learning mode; the drag
        ' handlers also check LearnRadio.
        EStafSmallPic.Cursor = Cursors.SizeNS
        StopMovementCheckBox.Enabled = True
    End Sub

    'PracticeMode
    Private Sub PracticeRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PracticeRadio.CheckedChanged
        If PracticeRadio.Checked = True Then
            PracticeMode()
            ' Entering practice mode immediately sets a fresh random reading to read.
            TryAValue()
        End If
    End Sub

    Private Sub PracticeMode()
        PracticeGroup.Visible = True
        LearningGroup.Visible = False
        EStafSmallPic.Cursor = Cursors.Arrow
        StopMovementCheckBox.Enabled = False
    End Sub

    'Try a value
    Private Sub TryAValue()
        ResultLabel.ForeColor = Color.Blue
        ResultLabel.Text = "Waiting for you ..."
        Randomize()
        ' Selecting the whole input lets the next typed digit replace the previous answer.
        InputTextBox.SelectAll()
        InputTextBox.Select()
        ' Up or down with equal odds; Fix(Rnd()*1000) gives a step of 0 to 999 thousandths.
        If Rnd() >= 0.5 Then
            ' determine if its up or down going
            GoUp(Fix(Rnd() * 1000))
        Else
            GoDown(Fix(Rnd() * 1000))
        End If
    End Sub

    'check
    Private Sub CheckInput()
        ' Tolerance in thousandths: for a reading of 1752 any answer from 1.750 to 1.754 is
        ' accepted.
        Dim AllowedError As Double = 2
        ' An empty box is treated as 0.000 so the multiplication below has a number to convert.
        If InputTextBox.Text = "" Then
            InputTextBox.Text = "0.000"
        End If
        ' VB converts the text to a number implicitly; multiplying by 1000 puts it on the same
        ' scale as ReadingValue.
        If InputTextBox.Text * 1000 >= ReadingValue - AllowedError And InputTextBox.Text * 1000 <= ReadingValue + AllowedError Then
            ResultLabel.ForeColor = Color.Green
            ResultLabel.Text = "Right!, Exact=" & FormatNumber(ReadingValue / 1000, 3)
            ' Moving focus to the new-value button is only done on a right answer; a wrong one
            ' keeps focus in the box with the text selected for retyping.
            TryaValueButton.Select()
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Exclamation)
        Else
            ResultLabel.ForeColor = Color.Red
            ResultLabel.Text = "Wrong!"
            My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Hand)
            InputTextBox.SelectAll()
        End If
    End Sub
    Private Sub TryaValueButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TryaValueButton.Click
        TryAValue()
    End Sub
    Private Sub InputTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles InputTextBox.KeyDown
        If e.KeyCode = Keys.Enter Then
            CheckInput()
            e.SuppressKeyPress = True
            'stop the 'ding' sound generated when the enter key is pressed
        End If
    End Sub

    'Input Texbox control
    Private Sub InputTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles InputTextBox.KeyPress
        ' Only digits, Enter and Backspace pass; the decimal point is never typed but inserted by
        ' InputTextBox_KeyUp.
        If e.KeyChar <> "1" And e.KeyChar <> "2" And e.KeyChar <> "3" And e.KeyChar <> "4" And e.KeyChar <> "5" And e.KeyChar <> "6" And e.KeyChar <> "7" And e.KeyChar <> "8" And e.KeyChar <> "9" And e.KeyChar <> "0" And e.KeyChar <> Convert.ToChar(Keys.Return) And e.KeyChar <> Convert.ToChar(Keys.Back) Then
            e.KeyChar = ""
        End If
        ' Any keystroke clears the previous verdict.
        ResultLabel.Text = ""
    End Sub

    Private Sub InputTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles InputTextBox.KeyUp
        ' Backspace is skipped so digits can be erased without the text being rebuilt at once,
        ' and an empty box is skipped as it holds no number to rebuild.
        If e.KeyCode <> Keys.Back And InputTextBox.Text <> "" Then
            ' Handles a leading zero such as "05", which becomes 0.500.
            If InputTextBox.Text >= 1 And InputTextBox.Text < 10 And Mid(InputTextBox.Text, 1, 1) = "0" Then
                InputTextBox.Text = FormatNumber(InputTextBox.Text / 10, 3)
                InputTextBox.Select(3, 4)
            End If

            ' Two digits such as "25" are read as 2.5 and shown as 2.500, selecting the last
            ' decimals for overtyping.
            If InputTextBox.Text >= 10 And InputTextBox.Text < 100 Then
                InputTextBox.Text = FormatNumber(InputTextBox.Text / 10, 3)
                InputTextBox.Select(3, 4)
            End If

            ' Three digits such as "250" become 2.500 with the last decimal selected.
            If InputTextBox.Text >= 100 And InputTextBox.Text < 1000 Then
                InputTextBox.Text = FormatNumber(InputTextBox.Text / 100, 3)
                InputTextBox.Select(4, 5)
            End If

            ' Four or more digits such as "1752" become 1.752.
            If InputTextBox.Text >= 1000 Then
                InputTextBox.Text = FormatNumber(InputTextBox.Text / 1000, 3)
            End If

            ' Normal typing path: "1" becomes "1.000" with "000" selected; typing 7 gives "1.7",
            ' reformatted below to "1.700" with "00" selected; 5 gives "1.750" with "0" selected;
            ' 2 gives "1.752".
            If Len(InputTextBox.Text) = 1 Then
                InputTextBox.Text = InputTextBox.Text & "."
                InputTextBox.Text = FormatNumber(InputTextBox.Text, 3)
                InputTextBox.Select(2, 3)
            End If

            If Len(InputTextBox.Text) = 3 Then
                InputTextBox.Text = FormatNumber(InputTextBox.Text, 3)
                InputTextBox.Select(3, 4)
            End If

            If Len(InputTextBox.Text) = 4 Then
                InputTextBox.Text = FormatNumber(InputTextBox.Text, 3)
                InputTextBox.Select(4, 5)
            End If
        End If
    End Sub

    Private Sub InputTextBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles InputTextBox.TextChanged
    End Sub

    Private Sub CheckButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckButton.Click
        CheckInput()
    End Sub

    Private Sub ShowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowButton.Click
        ' Reveals the exact reading in black without grading.
        ResultLabel.ForeColor = Color.Black
        ResultLabel.Text = "Exact =" & FormatNumber(ReadingValue / 1000, 3)
    End Sub

    '-----CHECK STAFF -------------
    Private Sub AdjustShapes() 'Take Care of backgrounds for both upsidedown and correct staff
        ' if upside staff is not checked
        If UpsideDownCheckBox.Checked = False Then
            ' The ground picture tracks the small staff's bottom when upright; upside down a
            ' ceiling picture is placed relative to the top instead.
            StafBackGroundPictureBox.Top = EStafSmallPic.Top + EStafSmallPic.Height - 70
            StafBackGroundPictureBox.Left = -100
            EStafSmallPanel.BackColor = Color.LightSkyBlue
        Else
            ' if upside down control is adjusted
            StafBackGroundPictureBox.Top = EStafSmallPic.Top - 290
            StafBackGroundPictureBox.Left = -263
            EStafSmallPanel.BackColor = Color.Silver
        End If

        ' Puts the learning group exactly over the practice group so switching modes swaps them in
        ' place.
        LearningGroup.Left = PracticeGroup.Left
        LearningGroup.Top = PracticeGroup.Top
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Form2.Show()
    End Sub

    Private Sub EStafSmallPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EStafSmallPic.Click

    End Sub


    Private Sub UpsideDownCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UpsideDownCheckBox.CheckedChanged

        If UpsideDownCheckBox.Checked = False Then
            EStafSmallPic.Image = My.Resources._3_Meter_Staff__Small_10__to_1_1
            ZoomedStafPic.Image = My.Resources._3_Meter_Staff1
            ' Both branches complement the reading, so 1.752 shows as 1.248 after turning the
            ' staff over; the same state is kept, only the value's meaning changes.
            ReadingValue = 3000 - ReadingValue
            ReadingValueLabel.Text = FormatNumber(ReadingValue / 1000, 3)
            PictureBox2.Top = 225
            StafBackGroundPictureBox.Image = My.Resources.Ground1
        Else
            EStafSmallPic.Image = My.Resources._3_Meter_Staff__Small_10__to_1_1_UD
            ZoomedStafPic.Image = My.Resources._3_Meter_Staff1_UD
            ReadingValue = 3000 - ReadingValue
            ReadingValueLabel.Text = FormatNumber(ReadingValue / 1000, 3)
            PictureBox2.Top = 226
            StafBackGroundPictureBox.Image = My.Resources.ceiling2
        End If
        ' Buttons and background are refreshed for the complemented value, and practice mode
        ' starts a new question.
        CheckButtonsAbility()
        AdjustShapes()
        If PracticeRadio.Checked = True Then
            TryAValue()
        End If
    End Sub

    'This is a test button for sounds
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Plays the Asterisk system sound.
        My.Computer.Audio.PlaySystemSound(System.Media.SystemSounds.Asterisk)
    End Sub

    Private Sub ZoomedStafPic_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ZoomedStafPic.MouseDown
        ' Offset is taken from the small staff, not the zoomed one, so dragging the zoomed view
        ' moves the small staff with the same arithmetic.
        MousePosAdd = MousePosition.Y - Me.Top - EStafSmallPic.Top 'Adjust mouse reading to the mouse being on the center of the staff
    End Sub

    Private Sub ZoomedStafPic_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZoomedStafPic.MouseLeave
        If LearnRadio.Checked = True Then
            Me.Cursor = Cursors.Default
            ' Moves focus off the zoomed picture so it stops taking wheel input after the cursor
            ' leaves.
            PictureBox1.Focus()
        End If
    End Sub

    Private Sub ZoomedStafPic_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ZoomedStafPic.MouseMove
        If LearnRadio.Checked = True Then
            ' Focus is given on hover so the zoomed picture receives MouseWheel events in learning
            ' mode.
            ZoomedStafPic.Focus()
        End If
        If LearnRadio.Checked = True Then 'if in learning mode
            If MouseButtons = Windows.Forms.MouseButtons.Left Then
                ' Same drag rules and clamps as EStafSmall_MouseMove.
                If MousePosition.Y - Me.Top - MousePosAdd <= 300 And MousePosition.Y - Me.Top - MousePosAdd + EStafSmallPic.Height >= 300 Then
                    EStafSmallPic.Top = MousePosition.Y - Me.Top - MousePosAdd
                    ReadingValue = Math.Round(3 + (EStafSmallPic.Top - 300) / EStafSmallPic.Height * 3, 3) * 1000
                    ZoomedStafPic.Top = (ReadingValue - 3000) * 3 + 226
                    If UpsideDownCheckBox.Checked = True Then
                        ReadingValue = 3000 - ReadingValue
                    End If
                    ReadingValueLabel.Text = FormatNumber(ReadingValue / 1000, 3)
                    AdjustShapes()
                Else
                    If MousePosition.Y - Me.Top - MousePosAdd > 300 Then
                        EStafSmallPic.Top = 300
                        ReadingValue = 3000
                        ZoomedStafPic.Top = ReadingValue - 3000 + 226
                        If UpsideDownCheckBox.Checked = True Then
                            ReadingValue = 3000 - ReadingValue
                        End If
                        ReadingValueLabel.Text = FormatNumber(ReadingValue / 1000, 3)
                    Else
                        EStafSmallPic.Top = 300 - EStafSmallPic.Height
                        ReadingValue = 0
                        ZoomedStafPic.Top = (ReadingValue - 3000) * 3 + 226
                        If UpsideDownCheckBox.Checked = True Then
                            ReadingValue = 3000 - ReadingValue
                        End If
                        ReadingValueLabel.Text = FormatNumber(ReadingValue / 1000, 3)

                    End If
                End If
                CheckButtonsAbility()
            End If
            Me.Cursor = Cursors.SizeNS
        End If
    End Sub

    Private Sub ZoomedStafPic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZoomedStafPic.Click

    End Sub

    Private Sub ZoomedStafPic_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ZoomedStafPic.MouseHover
    End Sub

    ''' <summary>
    ''' Each wheel event moves one thousandth whatever its Delta; upright, scrolling down raises the
    ''' reading, upside down, scrolling up does. A Delta of 0 falls to the GoDown branch.
    ''' </summary>
    Private Sub ZoomedStafPic_MouseWheel(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ZoomedStafPic.MouseWheel
        If LearnRadio.Checked = True Then 'if in learning mode
            If UpsideDownCheckBox.Checked = True Then
                If e.Delta > 0 Then
                    GoUp(1)
                Else
                    GoDown(1)
                End If
            Else
                If e.Delta < 0 Then
                    GoUp(1)
                Else
                    GoDown(1)
                End If
            End If
        End If
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        TimerSerial = TimerSerial + 1
        ' Counter runs 0..360 and then restarts at 0, giving one sway cycle per 361 ticks.
        If TimerSerial > 360 Then
            TimerSerial = 0
        End If
        ' Converts degrees to radians using 3.14 as pi.
        SinValueH = Math.Sin(TimerSerial / 180 * 3.14) 'Vital Sign Horizental

        ' Vertical sway runs at a different rate and phase from the horizontal one, so the two
        ' motions do not repeat together.
        SinValueV = Math.Sin((TimerSerial * 1.7657864 + 25) / 180 * 3.14) 'Vital Sign Vertical

        If StopMovementCheckBox.Checked = True Then
            SinValueH = 0
            SinValueV = 0
        End If


        HorMovementFac = 7
        VerMovementFac = 3

        ' With amplitude 7 the picture drifts up to 7 px either side of left 0.
        ZoomedStafPic.Left = SinValueH * HorMovementFac
        If UpsideDownCheckBox.Checked = True Then
            ' Undoes the upside-down flip so the pixel position matches the drag formula; an
            ' upright reading of 1752 gives (1752-3000)*3+226 = -3518, plus up to 3 px of sway.
            ZoomedStafPic.Top = ((3000 - ReadingValue) - 3000) * 3 + 226 + SinValueV * VerMovementFac
        Else
            ZoomedStafPic.Top = (ReadingValue - 3000) * 3 + 226 + SinValueV * VerMovementFac
        End If
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Sets Timer1 to tick every 10 ms, driving the sway in Timer1_Tick.
        Timer1.Enabled = True
        Timer1.Interval = 10
    End Sub


End Class
