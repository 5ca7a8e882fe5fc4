' The tests share the program's default Form1 and Form2, so they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Plays the game through the default instances the program shows, ticking and pressing keys
''' through Form1's own handlers.
''' </summary>
Public Class GameTests
    ''' <summary>
    ''' The same default Form1 the program shows, so Form2's reads of Form1.stopWatch and its
    ''' Form1.RestartGame call reach the form these tests drive.
    ''' </summary>
    Private ReadOnly Game As Form1 = DodgeBlocks_2._0.My.MyProject.Forms.Form1

    Public Sub New()
        'Form1_Load runs on the first Show; every test then starts from RestartGame's spots
        Game.Show()
        Game.RestartGame()
    End Sub

    Private Sub Handle(handler As String, e As EventArgs)
        ' The handlers are private, so reflection finds them by name and passes Game as sender; a
        ' misspelt name makes GetMethod return Nothing and Invoke throws.
        GetType(Form1).GetMethod(handler, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Game, {Game, e})
    End Sub

    Private Sub Tick()
        Handle("Timer1_Tick", EventArgs.Empty)
    End Sub

    Private Function GameOver() As Form2
        ' After Play again closes Form2, the My.Forms default instance hands out a fresh, unshown
        ' Form2 on the next access.
        Return DodgeBlocks_2._0.My.MyProject.Forms.Form2
    End Function

    <Fact>
    Public Sub Start_OpensTheWindowAndShowsTheTimeEachTick()
        Assert.Equal("DodgeBlocks 2.0", Game.Text)
        Assert.Equal(New Drawing.Size(990, 620), Game.ClientSize)
        Assert.Equal(20, Game.Timer1.Interval)
        Assert.True(Game.Timer1.Enabled)
        Assert.True(Game.stopWatch.IsRunning)
        Tick()
        Dim shown = TimeSpan.Parse(Game.Label1.Text)
        ' The label is written from the still-running stopwatch, so later reads of Elapsed can
        ' only be equal or larger.
        Assert.True(shown > TimeSpan.Zero AndAlso shown <= Game.stopWatch.Elapsed)
    End Sub

    <Fact>
    Public Sub Steer_ArrowsMoveTheBlockFivePixelsATickAndReleaseStopsIt()
        Dim top = Game.PlayerBlock.Top
        Handle("Form1_KeyDown", New KeyEventArgs(Keys.Down))
        Tick()
        Assert.Equal(top + 5, Game.PlayerBlock.Top)
        Handle("Form1_KeyUp", New KeyEventArgs(Keys.Down))
        Tick()
        Assert.Equal(top + 5, Game.PlayerBlock.Top)
        Handle("Form1_KeyDown", New KeyEventArgs(Keys.Up))
        Tick()
        Tick()
        ' One Down tick then two Up ticks gives top + 5 - 10 = top - 5.
        Assert.Equal(top - 5, Game.PlayerBlock.Top)
        Handle("Form1_KeyUp", New KeyEventArgs(Keys.Up))
        Tick()
        Assert.Equal(top - 5, Game.PlayerBlock.Top)
    End Sub

    <Fact>
    Public Sub Steer_BlockStopsAtTopZeroAndTop598()
        ' An Up step from 3 would reach -2, so the block is expected to be held at 0.
        Game.PlayerBlock.Top = 3
        Handle("Form1_KeyDown", New KeyEventArgs(Keys.Up))
        Tick()
        Assert.Equal(0, Game.PlayerBlock.Top)
        ' A Down step from 595 would reach 600, so the block is expected to stop at 598.
        Game.PlayerBlock.Top = 595
        Handle("Form1_KeyDown", New KeyEventArgs(Keys.Down))
        Tick()
        Assert.Equal(598, Game.PlayerBlock.Top)
        ' Releasing Down keeps the held arrow from carrying into later tests on the shared form.
        Handle("Form1_KeyUp", New KeyEventArgs(Keys.Down))
    End Sub

    <Fact>
    Public Sub Bars_ScrollEveryTickAndEachRowRespawnsAloneAtTheRight()
        Dim rows As PictureBox()() = {
            New PictureBox() {Game.PictureBox1, Game.PictureBox2, Game.PictureBox3},
            New PictureBox() {Game.PictureBox4, Game.PictureBox5, Game.PictureBox6},
            New PictureBox() {Game.PictureBox7, Game.PictureBox8, Game.PictureBox9},
            New PictureBox() {Game.PictureBox10, Game.PictureBox11, Game.PictureBox12},
            New PictureBox() {Game.PictureBox13, Game.PictureBox14, Game.PictureBox15},
            New PictureBox() {Game.PictureBox16, Game.PictureBox17},
            New PictureBox() {Game.PictureBox18, Game.PictureBox19, Game.PictureBox20}}
        For Each row In rows
            ' The Left of every bar is snapshotted fresh for each row, since the previous row's
            ' tick moved them all.
            Dim bars = rows.SelectMany(Function(r) r).ToDictionary(Function(b) b, Function(b) b.Left)
            'the row's last bar is about to pass X 0
            row.Last().Left = 3
            Tick()
            For Each bar In bars.Keys
                ' Only bars in the respawned row jump to 968; every other bar just moves 5 left.
                Assert.Equal(If(row.Contains(bar), 968, bars(bar) - 5), bar.Left)
            Next
            For i = 1 To row.Length - 1
                ' Respawned bars in a row keep a vertical gap of 22 to 199 pixels between
                ' neighbours.
                Assert.InRange(row(i).Top - row(i - 1).Bottom, 22, 199)
            Next
        Next
    End Sub

    <Fact>
    Public Sub Hit_EndsTheRunAndShowsItsTimeWhileClearRunsGoOn()
        Tick()
        Assert.True(Game.Timer1.Enabled)
        Assert.True(Game.stopWatch.IsRunning)
        Assert.False(GameOver().Visible)
        ' Putting the block exactly on PictureBox4 forces an overlap on the next tick.
        Game.PlayerBlock.Location = Game.PictureBox4.Location
        Tick()
        Assert.False(Game.Timer1.Enabled)
        Assert.False(Game.stopWatch.IsRunning)
        Assert.True(GameOver().Visible)
        Assert.Equal(Game.stopWatch.Elapsed.ToString, GameOver().Label1.Text)
        ' Play again restores a running game for the next test and closes this Form2.
        GameOver().Button1.PerformClick()
    End Sub

    <Fact>
    Public Sub PlayAgain_StartsANewRunFromZeroThatCanEndAgain()
        Handle("Form1_KeyDown", New KeyEventArgs(Keys.Down))
        Game.PlayerBlock.Location = Game.PictureBox4.Location
        Tick()
        ' The window is kept before the click because GameOver() would afterwards return a new
        ' instance.
        Dim window = GameOver()
        ' Started just before the click, so the restarted stopwatch reading no more than it shows
        ' it began from zero.
        Dim sinceClick = Stopwatch.StartNew()
        window.Button1.PerformClick()
        Assert.False(window.Visible)
        Assert.Equal(New Drawing.Point(100, 251), Game.PlayerBlock.Location)
        Assert.Equal(New Drawing.Point(87, 63), Game.PictureBox1.Location)
        Assert.True(Game.Timer1.Enabled)
        Assert.True(Game.stopWatch.IsRunning AndAlso Game.stopWatch.Elapsed <= sinceClick.Elapsed)
        'the arrow held at the hit no longer moves the block; a new press does
        Tick()
        Assert.Equal(251, Game.PlayerBlock.Top)
        ' PictureBox1 restarts at 87 and one tick moves it to 82.
        Assert.Equal(82, Game.PictureBox1.Left)
        Handle("Form1_KeyDown", New KeyEventArgs(Keys.Up))
        Tick()
        ' The new Up press moves the block from 251 to 246.
        Assert.Equal(246, Game.PlayerBlock.Top)
        Handle("Form1_KeyUp", New KeyEventArgs(Keys.Up))
        Game.PlayerBlock.Location = Game.PictureBox4.Location
        Tick()
        Assert.Equal(Game.stopWatch.Elapsed.ToString, GameOver().Label1.Text)
        Assert.True(Game.stopWatch.Elapsed <= sinceClick.Elapsed)
        GameOver().Button1.PerformClick()
    End Sub
End Class
