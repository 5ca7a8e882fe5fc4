''' <summary>
''' Runs a side-scrolling dodge game on a 20 ms timer. Each tick shows the stopwatch time, tests the
''' player block against twenty obstacle picture boxes, moves every obstacle 5 pixels left, respawns
''' any group of obstacles that has crossed the left edge, and then moves the player up or down. The
''' obstacles form seven column groups of three boxes each, except the sixth, which has two. When
''' any box in a group passes X &lt; 0, the whole group is put back at Left 968 with freshly
''' randomised, vertically stacked Tops. Arrow keys set myDirection, which the tick reads, and a hit
''' stops the stopwatch and timer and shows Form2.
''' </summary>
Public Class Form1
    Public stopWatch As Stopwatch
    Private randomGenerator As Random
    ''' <summary>
    ''' Movement state read on every tick: 1 moves the player up, 2 down, and 3 keeps it still. It
    ''' starts at 3 so the player does not drift before a key is pressed.
    ''' </summary>
    Dim myDirection As Integer = 3

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'set up timer
        Timer1.Interval = 20
        ' At 20 ms per tick and 5 pixels per tick, obstacles travel about 250 pixels per second,
        ' as far as the message loop delivers ticks on time.
        Timer1.Enabled = True

        'set up the stopwatch
        stopWatch = New Stopwatch()
        ' Started once here, so the label shows the time since load until a collision stops it.
        stopWatch.Start()

        'Initialize our random number generator.
        randomGenerator = New Random()

    End Sub

    Private Sub Form1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed

    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        'show time elapsed in timer
        Label1.Text = stopWatch.Elapsed.ToString

        'check for collision
        CheckCollisions()

        'move shapes along screen at a constant speed
        PictureBox1.Left -= 5
        PictureBox2.Left -= 5
        PictureBox3.Left -= 5
        PictureBox4.Left -= 5
        PictureBox5.Left -= 5
        PictureBox6.Left -= 5
        PictureBox7.Left -= 5
        PictureBox8.Left -= 5
        PictureBox9.Left -= 5
        PictureBox10.Left -= 5
        PictureBox11.Left -= 5
        PictureBox12.Left -= 5
        PictureBox13.Left -= 5
        PictureBox14.Left -= 5
        PictureBox15.Left -= 5
        PictureBox16.Left -= 5
        PictureBox17.Left -= 5
        PictureBox18.Left -= 5
        PictureBox19.Left -= 5
        PictureBox20.Left -= 5
        ' Each group is judged only by its own members. A box placed at Left 968 goes below zero
        ' after 194 ticks (968 - 194*5 = -2), and then the whole group is moved back to the right
        ' edge, not just that box.
        If (PictureBox1.Location.X < 0) Or (PictureBox2.Location.X < 0) Or (PictureBox3.Location.X < 0) Then
            MakeFirstRow()
        End If
        If (PictureBox4.Location.X < 0) Or (PictureBox5.Location.X < 0) Or (PictureBox6.Location.X < 0) Then
            MakeSecondRow()
        End If
        If (PictureBox7.Location.X < 0) Or (PictureBox8.Location.X < 0) Or (PictureBox9.Location.X < 0) Then
            MakeThirdRow()
        End If
        If (PictureBox10.Location.X < 0) Or (PictureBox11.Location.X < 0) Or (PictureBox12.Location.X < 0) Then
            MakeFourthRow()
        End If
        If (PictureBox13.Location.X < 0) Or (PictureBox14.Location.X < 0) Or (PictureBox15.Location.X < 0) Then
            MakeFifthRow()
        End If
        ' The sixth group has only two boxes, so only these two are tested.
        If (PictureBox16.Location.X < 0) Or (PictureBox17.Location.X < 0) Then
            MakeSixthRow()
        End If
        If (PictureBox18.Location.X < 0) Or (PictureBox19.Location.X < 0) Or (PictureBox20.Location.X < 0) Then
            MakeSeventhRow()
        End If
        Select Case myDirection
            Case 1 'up
                PlayerBlock.Top -= 5
                If PlayerBlock.Location.Y < 0 Then
                    PlayerBlock.Top = 0
                End If
            Case 2 'down
                PlayerBlock.Top += 5
                ' Clamps the player's Top to at most 598, so repeated down moves stop there. The
                ' up case clamps at 0 the same way.
                If PlayerBlock.Location.Y > (620 - 22) Then
                    PlayerBlock.Top = (620 - 22)
                End If
            Case 3 'nothing
                PlayerBlock.Location = PlayerBlock.Location
        End Select


    End Sub
    'end timer
    Public Sub CheckCollisions()
        ' Only the player block is passed in, so the Visible test in CheckCollision is made on the
        ' player itself.
        CheckCollision(PlayerBlock)

    End Sub
    Public Sub CheckCollision(ByRef src As PictureBox, Optional Hide As Boolean = False)


        ' When src is hidden, no hit is tested. Otherwise any overlap between the player's bounds
        ' and any of the twenty boxes counts as a hit, whatever those boxes' own Visible state.
        If src.Visible = True Then
            'simple collision detect
            If (PlayerBlock.Bounds.IntersectsWith(PictureBox1.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox2.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox3.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox4.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox5.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox6.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox7.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox8.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox9.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox10.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox11.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox12.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox13.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox14.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox15.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox16.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox17.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox18.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox19.Bounds)) Or _
            (PlayerBlock.Bounds.IntersectsWith(PictureBox20.Bounds)) Then
                'stop timer
                stopWatch.Stop()
                ' Disabling Timer1 stops further ticks, but the tick that called this check still
                ' moves the obstacles and the player once more after it returns.
                Timer1.Enabled = False
                Form2.Show()
                ' Resetting direction means a key held before the hit does not move the player
                ' when the timer is enabled again.
                myDirection = 3
            End If
        End If
    End Sub

    Private Sub Form1_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Up
                myDirection = 1
            Case Keys.Down
                myDirection = 2
        End Select
    End Sub
    ''' <summary>
    ''' Releasing either arrow stops the player, even if the other arrow is still held.
    ''' </summary>
    Private Sub Form1_KeyUp(sender As Object, e As KeyEventArgs) Handles MyBase.KeyUp
        Select Case e.KeyCode
            Case Keys.Up
                myDirection = 3
            Case Keys.Down
                myDirection = 3
        End Select
    End Sub
    ''' <summary>
    ''' Puts every box back at its fixed starting layout and the player at (100, 251), then resumes
    ''' ticking.
    ''' </summary>
    Public Sub RestartGame()
        PictureBox1.Left = 87
        PictureBox1.Top = 63
        PictureBox2.Left = 87
        PictureBox2.Top = 291
        PictureBox3.Left = 87
        PictureBox3.Top = 495
        PictureBox4.Left = 200
        PictureBox4.Top = 63
        PictureBox5.Left = 200
        PictureBox5.Top = 291
        PictureBox6.Left = 200
        PictureBox6.Top = 509
        PictureBox7.Left = 335
        PictureBox7.Top = 43
        PictureBox8.Left = 335
        PictureBox8.Top = 265
        PictureBox9.Left = 335
        PictureBox9.Top = 470
        PictureBox10.Left = 472
        PictureBox10.Top = 43
        PictureBox11.Left = 472
        PictureBox11.Top = 251
        PictureBox12.Left = 472
        PictureBox12.Top = 451
        PictureBox13.Left = 605
        PictureBox13.Top = 110
        PictureBox14.Left = 605
        PictureBox14.Top = 315
        PictureBox15.Left = 605
        PictureBox15.Top = 551
        PictureBox16.Left = 744
        PictureBox16.Top = 63
        PictureBox17.Left = 744
        PictureBox17.Top = 315
        PictureBox18.Left = 884
        PictureBox18.Top = 103
        PictureBox19.Left = 884
        PictureBox19.Top = 345
        PictureBox20.Left = 884
        PictureBox20.Top = 551
        PlayerBlock.Left = 100
        PlayerBlock.Top = 251
        Timer1.Enabled = True
    End Sub
    Public Sub MakeFirstRow()
        'Initialize our random number generator.
        randomGenerator = New Random()
        ' Each Make...Row replaces the shared generator, then places boxes from top to bottom. The
        ' first box gets a random Top, and each next box starts below the previous box's bottom
        ' edge plus a random gap, so boxes in a group cannot overlap. Here Top1 is 30 to 59 and
        ' each gap is 24 to 53 pixels.
        PictureBox1.Left = 968
        PictureBox1.Top = Random(30, 60)
        PictureBox2.Left = 968
        PictureBox2.Top = PictureBox1.Top + PictureBox1.Height + (Random(24, 54))
        PictureBox3.Left = 968
        PictureBox3.Top = PictureBox2.Top + PictureBox2.Height + (Random(24, 54))
    End Sub
    Public Sub MakeSecondRow()
        'Initialize our random number generator.
        randomGenerator = New Random()
        PictureBox4.Left = 968
        ' Random(79) gives 0 to 78, since the upper bound is exclusive.
        PictureBox4.Top = Random(79)
        PictureBox5.Left = 968
        PictureBox5.Top = PictureBox4.Top + PictureBox4.Height + (Random(22, 60))
        PictureBox6.Left = 968
        PictureBox6.Top = PictureBox5.Top + PictureBox5.Height + (Random(30, 70))
    End Sub
    Public Sub MakeThirdRow()
        'Initialize our random number generator.
        randomGenerator = New Random()
        PictureBox7.Left = 968
        PictureBox7.Top = Random(50)
        PictureBox8.Left = 968
        ' This gap ranges from 30 to 199 pixels, while the next gap is only 30 to 34, so the
        ' opening between the last two boxes stays nearly fixed.
        PictureBox8.Top = PictureBox7.Top + PictureBox7.Height + (Random(30, 200))
        PictureBox9.Left = 968
        PictureBox9.Top = PictureBox8.Top + PictureBox8.Height + (Random(30, 35))
    End Sub
    Public Sub MakeFourthRow()
        'Initialize our random number generator.
        randomGenerator = New Random()
        PictureBox10.Left = 968
        ' Random(23, 24) can only return 23, so this box always respawns at Top 23 and only the
        ' gaps below it vary.
        PictureBox10.Top = Random(23, 24)
        PictureBox11.Left = 968
        PictureBox11.Top = PictureBox10.Top + PictureBox10.Height + (Random(30, 60))
        PictureBox12.Left = 968
        PictureBox12.Top = PictureBox11.Top + PictureBox11.Height + (Random(100, 200))
    End Sub
    Public Sub MakeFifthRow()
        'Initialize our random number generator.
        randomGenerator = New Random()
        PictureBox13.Left = 968
        ' Returns 100 or 101.
        PictureBox13.Top = Random(100, 102)
        PictureBox14.Left = 968
        PictureBox14.Top = PictureBox13.Top + PictureBox13.Height + (Random(30, 60))
        PictureBox15.Left = 968
        PictureBox15.Top = PictureBox14.Top + PictureBox14.Height + (Random(24, 70))
    End Sub
    Public Sub MakeSixthRow()
        'Initialize our random number generator.
        randomGenerator = New Random()
        PictureBox16.Left = 968
        PictureBox16.Top = Random(54)
        PictureBox17.Left = 968
        ' Only two boxes in this group, matching the two tested in the tick.
        PictureBox17.Top = PictureBox16.Top + PictureBox16.Height + (Random(30, 60))
    End Sub
    Public Sub MakeSeventhRow()
        'Initialize our random number generator.
        randomGenerator = New Random()
        PictureBox18.Left = 968
        PictureBox18.Top = Random(100)
        PictureBox19.Left = 968
        PictureBox19.Top = PictureBox18.Top + PictureBox18.Height + (Random(30, 60))
        PictureBox20.Left = 968
        PictureBox20.Top = PictureBox19.Top + PictureBox19.Height + (Random(30, 60))
    End Sub


    ''' <summary>
    ''' Returns a "random" number.
    ''' </summary>
    ''' <param name="max">The maximum value.</param>
    ''' <returns>An integer containing the random number.</returns>
    Public Function Random(ByVal max As Integer)
        ' Delegates with a lower bound of 0, so the result lies from 0 up to max - 1.
        Return Random(0, max)
    End Function

    ''' <summary>
    ''' Returns a "random" number between a minimum and maximum value.
    ''' </summary>
    ''' <param name="min">The minimum value.</param>
    ''' <param name="max">The maximum value.</param>
    ''' <returns>An integer containing the random number.</returns>
    Public Function Random(ByVal min As Integer, ByVal max As Integer)
        ' Uses whichever generator the load handler or the last Make...Row call stored.
        ' Random.Next throws ArgumentOutOfRangeException when min is greater than max, and returns
        ' min when they are equal.
        Return randomGenerator.Next(min, max)
    End Function
End Class
