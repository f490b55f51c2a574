' Each test opens the real form on the display and drives it through its buttons and timers.
Public Class GameTests
    Implements IDisposable

    Private ReadOnly game As New suisuihashi()

    Public Sub New()
        ' Showing the form makes its controls report Visible as True, which the title-screen and
        ' round assertions depend on; a child control reads as not visible while its form is
        ' hidden.
        game.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit calls Dispose after each test, so the form and its timers go away before the next
        ' test builds its own form.
        game.Dispose()
    End Sub

    ' Raises an event through the control's or timer's own On... method, as Windows Forms would.
    Private Shared Sub Raise(target As Object, onEvent As String, e As EventArgs)
        ' The On... methods are protected, so they can only be reached through reflection with
        ' NonPublic. Invoke wraps e in a one-element array as the single argument. If the name is
        ' misspelled, GetMethod returns Nothing and the call fails with a NullReferenceException.
        target.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {e})
    End Sub

    Private Shared Sub Fire(timer As Timer)
        ' This runs the Tick handlers synchronously, whether or not the timer is Enabled, so tests
        ' never wait on a real interval.
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub

    ' Fires a timer until it turns itself off.
    Private Shared Sub RunOut(timer As Timer)
        ' The 1000-tick cap stops a timer that never disables itself from hanging the test. It
        ' then returns silently and leaves the failure to the assertions that follow.
        For tick = 1 To 1000
            If Not timer.Enabled Then Exit Sub
            Fire(timer)
        Next
    End Sub

    ' Puts the moving piece at top and stops it with Enter's click; on a hit the jump chain runs to the next piece.
    Private Sub StopAt(top As Integer)
        ' ban.Text holds the current piece's number, so with "1" this moves hashi1, and after a
        ' hit it moves the next piece.
        game.Controls("hashi" & game.ban.Text).Top = top
        game.tome.PerformClick()
        Fire(game.awa)
        ' jp1 is enabled only on a hit, so a miss skips the jump ticks and leaves the round over.
        If game.jp1.Enabled Then
            Fire(game.jp1)
            Fire(game.jp2)
            Fire(game.jp3)
        End If
    End Sub

    <Fact>
    Public Sub OpensAtTitleScreen()
        Assert.Same(game.st, game.AcceptButton)
        Assert.True(game.st.Visible)
        Assert.True(game.se.Visible)
        Assert.True(game.waku1.Visible)
        Assert.True(game.dai1.Visible)
        Assert.True(game.s1.Visible)
        Assert.True(game.sc1.Visible)
        Assert.False(game.hashi1.Visible)
        Assert.NotNull(game.s1.Image)
        Assert.NotNull(game.sc1.Image)
        Assert.NotNull(game.kabe1.Image)
        Assert.NotNull(game.ha1.Image)
    End Sub

    <Fact>
    Public Sub StartBeginsRound()
        game.st.PerformClick()
        Assert.False(game.se.Visible)
        Assert.False(game.st.Visible)
        Assert.True(game.tome.Visible)
        Assert.Same(game.tome, game.AcceptButton)
        Assert.True(game.hashi1.Visible)
        Assert.True(game.Timer1.Enabled)
        Dim top = game.hashi1.Top
        Fire(game.Timer1)
        ' One tick of Timer1 moves hashi1 down by 10 pixels, for example from 100 to 110.
        Assert.Equal(top + 10, game.hashi1.Top)
        Assert.True(game.ten.Enabled)
        Fire(game.ten)
        Assert.Equal(Color.Lime, game.hashi1.BackColor)
    End Sub

    <Fact>
    Public Sub HitLandsBoyAndStartsNextPiece()
        game.st.PerformClick()
        ' A top of 200 sits inside the frame, so the first piece counts as a hit. Piece 1 has
        ' nothing before it to overlap.
        game.hashi1.Top = 200
        game.tome.PerformClick()
        Assert.False(game.Timer1.Enabled)
        Assert.False(game.tome.Enabled)
        Assert.True(game.kieT.Enabled)
        Fire(game.awa)
        Assert.True(game.ha1.Visible)
        Fire(game.jp1)
        Assert.False(game.s1.Visible)
        Assert.True(game.j1.Visible)
        Fire(game.jp2)
        Assert.False(game.j1.Visible)
        Assert.True(game.s2.Visible)
        Fire(game.jp3)
        Assert.Equal("2", game.ban.Text)
        Assert.True(game.hashi2.Visible)
        Assert.True(game.Timer2.Enabled)
        Assert.True(game.tome.Enabled)
        ' The stopped piece keeps the top it was stopped at, which the overlap test relies on for
        ' piece 1.
        Assert.Equal(200, game.hashi1.Top)
    End Sub

    <Fact>
    Public Sub MissByMouseEndsRound()
        game.st.PerformClick()
        game.hashi1.Top = game.waku3.Top + 1
        ' MouseEventArgs takes the button, click count, x, y and wheel delta. This stops the piece
        ' through the mouse-down handler rather than Click.
        Raise(game.tome, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0))
        Assert.False(game.Timer1.Enabled)
        Fire(game.awa)
        Assert.False(game.ha1.Visible)
        Assert.False(game.jp1.Enabled)
        Assert.False(game.tome.Visible)
        Assert.True(game.re.Visible)
        Assert.Same(game.re, game.AcceptButton)
        Assert.False(game.sc1.Visible)
        Assert.True(game.sc2.Visible)
    End Sub

    <Fact>
    Public Sub SixHitsReachEnding()
        game.st.PerformClick()
        ' Each StopAt(200) lands a hit and advances ban, so the sixth hit moves the game into its
        ' ending instead of a seventh piece.
        For piece = 1 To 6
            StopAt(200)
        Next
        Assert.True(game.ha6.Visible)
        Assert.True(game.s8.Visible)
        Assert.False(game.s7.Visible)
        Assert.True(game.re.Visible)
        Dim color = game.hashi1.BackColor
        Fire(game.ten2)
        Assert.NotEqual(color, game.hashi1.BackColor)
        ' edT scrolls the scene leftward until it disables itself, which carries sc1 fully off the
        ' left edge.
        RunOut(game.edT)
        Assert.True(game.sc1.Left < -game.sc1.Width)
        Assert.True(game.s8.Left < 0)
        Assert.True(game.f1.Visible)
        RunOut(game.dai)
        Assert.True(game.f1.Height > 120)
        Assert.True(game.f2.Height > 120)
        Assert.True(game.aso.Visible)
        Assert.True(game.ari.Visible)
    End Sub

    ' Piece 2, 250 high, against piece 1 stopped at 200 to 550 (their heights in the Designer, which
    ' Mono's font scaling changes) keeps only their overlap; edges that just touch still hit.
    <Theory>
    <InlineData(150, 200, 200)>
    <InlineData(400, 400, 150)>
    <InlineData(-50, 200, 0)>
    <InlineData(550, 550, 0)>
    Public Sub HitIsTrimmedToOverlap(top As Integer, trimmedTop As Integer, trimmedHeight As Integer)
        ' Fixing both heights gives the worked spans. Piece 1 at 200 covers 200–550. Piece 2 at
        ' 150 covers 150–400, which overlaps on 200–400 (top 200, height 200). At 400 it covers
        ' 400–650 and keeps 400–550 (height 150). At -50 or 550 it only touches an edge, so the
        ' height is 0.
        game.hashi1.Height = 350
        game.hashi2.Height = 250
        game.st.PerformClick()
        StopAt(200)
        StopAt(top)
        Assert.True(game.ha2.Visible)
        Assert.Equal(trimmedTop, game.hashi2.Top)
        Assert.Equal(trimmedHeight, game.hashi2.Height)
    End Sub

    <Theory>
    <InlineData("below the frame")>
    <InlineData("above the frame")>
    <InlineData("below piece 1")>
    Public Sub PieceBesideNothingIsMiss(where As String)
        game.st.PerformClick()
        Select Case where
            Case "below the frame"
                StopAt(game.waku3.Top + 1)
            Case "above the frame"
                ' This makes the piece's Bottom one pixel above waku1.Bottom, so it lies outside
                ' the frame's span.
                StopAt(game.waku1.Bottom - game.hashi1.Height - 1)
            Case Else
                StopAt(200)
                ' Starting one pixel past piece 1's bottom leaves no shared row. Touching edges,
                ' by contrast, still count as a hit.
                StopAt(game.hashi1.Bottom + 1)
        End Select
        Assert.False(game.jp1.Enabled)
        Assert.True(game.re.Visible)
    End Sub

    <Fact>
    Public Sub PiecesWrapAndBounce()
        game.hashi1.Top = game.waku3.Top
        ' At waku3.Top a single tick wraps Timer1's piece above the frame rather than moving it
        ' further down.
        Fire(game.Timer1)
        Assert.True(game.hashi1.Bottom < game.waku1.Top)
        game.hashi3.Top = -game.hashi3.Height
        Fire(game.Timer3)
        Assert.Equal(game.waku3.Bottom, game.hashi3.Top)
        game.hashi5.Top = game.waku3.Bottom
        ' Timer51 and Timer52 hand off to each other at opposite bounds, which makes hashi5 bounce
        ' instead of wrap.
        Fire(game.Timer51)
        Assert.True(game.Timer52.Enabled)
        Assert.False(game.Timer51.Enabled)
        game.hashi5.Top = 0
        Fire(game.Timer52)
        Assert.True(game.Timer51.Enabled)
        Assert.False(game.Timer52.Enabled)
    End Sub

    <Fact>
    Public Sub PlayAgainStartsFreshCopy()
        game.st.PerformClick()
        StopAt(game.waku3.Top + 1)
        ' As in the README's start command, so that the fresh copy finds its assemblies and stays up.
        Environment.SetEnvironmentVariable("MONO_PATH", Application.StartupPath)
        Environment.SetEnvironmentVariable("LD_LIBRARY_PATH", Application.StartupPath)
        ' Recording existing process IDs first means only a process that appears after the click
        ' can count as the fresh copy.
        Dim before = Process.GetProcesses().Select(Function(p) p.Id).ToList()
        game.re.PerformClick()
        Assert.False(game.Visible)
        Dim copy As Process = Nothing
        ' This polls for up to about ten seconds, 100 tries at 100 ms each.
        For wait = 1 To 100
            copy = Process.GetProcesses().FirstOrDefault(Function(p) Not before.Contains(p.Id) AndAlso RunsGame(p))
            If copy IsNot Nothing Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.NotNull(copy)
        ' Killing the copy keeps a second game window from outliving the test run.
        copy.Kill()
    End Sub

    ' Under Mono the game runs in a mono process that has suisuihashi.exe among its modules.
    Private Shared Function RunsGame(process As Process) As Boolean
        ' Reading another process's modules can throw, for instance when the process has exited or
        ' belongs to another user; such processes count as not running the game.
        Try
            Return process.Modules.Cast(Of ProcessModule)().Any(Function(m) m.ModuleName = "suisuihashi.exe")
        Catch ex As Exception
            Return False
        End Try
    End Function
End Class
