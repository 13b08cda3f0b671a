''' <summary>
''' Each test shows a new form strike, so that strike_Load runs, and then raises its controls' and
''' timers' own events in the order the game raises them.
''' </summary>
Public Class StrikeTests
    Implements IDisposable

    ''' <summary>
    ''' Drives the game form without a message loop: the constructor shows the form, Raise calls a
    ''' control's protected On handler through reflection, and the helpers build a swing, a missed
    ''' pitch and a count of hidden targets. Tests chain these in the game's own order: a Go click,
    ''' then Timer1 ticks for the pitch, then Timer2, Timer3 and Timer4 for a hit, or Timer5 to
    ''' rearm after a miss. Several tests set mt's text directly instead of playing every pitch, and
    ''' rely on the form reacting when that text changes.
    ''' </summary>
    Private ReadOnly f As New Global.strike.strike()

    Public Sub New()
        ' The field is built per instance and xUnit creates a new instance for each test, so no
        ' game state carries from one test to the next.
        f.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit calls this after each test because the class implements IDisposable, which
        ' releases the form and its timers.
        f.Dispose()
    End Sub

    Private Shared Sub Raise(target As Object, name As String, Optional args As EventArgs = Nothing)
        ' Looks up the non-public instance method On plus the name, for example OnClick or OnTick,
        ' and invokes it with args, or with EventArgs.Empty when none is given. If no such method
        ' exists, GetMethod returns Nothing and the Invoke call throws NullReferenceException.
        target.GetType().GetMethod("On" & name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {If(args, EventArgs.Empty)})
    End Sub

    Private Sub Swing(x As Integer, y As Integer)
        ' The cursor is moved to the same point that the MouseDown args carry relative to bo, so
        ' either source gives the same position inside the ball.
        Cursor.Position = f.bo.PointToScreen(New Point(x, y))
        Raise(f.bo, "MouseDown", New MouseEventArgs(MouseButtons.Left, 1, x, y, 0))
    End Sub

    Private Sub MissPitch()
        Raise(f.go, "Click")
        ' Timer1 disabling itself means the ball passed without a swing. If it never does, this
        ' loop does not end.
        Do While f.Timer1.Enabled
            Raise(f.Timer1, "Tick")
        Loop
        Raise(f.Timer5, "Tick")
    End Sub

    Private Function HiddenTargets() As Integer
        ' Controls are found by the names mato1 to mato9. The Controls string indexer searches
        ' only the form's direct children.
        Return Enumerable.Range(1, 9).Count(Function(n) Not f.Controls("mato" & n).Visible)
    End Function

    <Fact>
    Public Sub Start_ShowsInstructionsAndPicksTrackBackgroundAndColours()
        Assert.True(f.setu.Visible And f.setuok.Visible)
        Assert.Contains(f.Label6.Text, {"battle08", "battle11", "battle26", "boss02", "boss08"})
        Assert.Contains(f.BackgroundImage, {f.p1.BackgroundImage, f.p2.BackgroundImage, f.p3.BackgroundImage, f.p4.BackgroundImage, f.p5.BackgroundImage, f.p6.BackgroundImage})
        Assert.Contains(f.mato1.BackColor.Name & f.mato1.ForeColor.Name & f.mato2.BackColor.Name, {"LimeDeepPinkAqua", "RoyalBlueGoldViolet", "OrangeBlackLightGray"})
        For n = 3 To 9
            ' Odd targets take mato1's back colour and even ones take mato2's, so mato7 matches
            ' mato1 and mato4 matches mato2.
            Assert.Equal(If(n Mod 2 = 1, f.mato1, f.mato2).BackColor, f.Controls("mato" & n).BackColor)
        Next
    End Sub

    <Fact>
    Public Sub InstructionsOk_HidesPanelAndShowsGo()
        Raise(f.setuok, "Click")
        Assert.False(f.setu.Visible)
        Assert.True(f.go.Visible)
    End Sub

    <Fact>
    Public Sub Pitch_CountsDownAndMovesTheBall()
        Raise(f.go, "Click")
        Dim top = f.bo.Top, width = f.bo.Width
        Raise(f.Timer1, "Tick")
        Assert.True(f.bo.Visible)
        ' The first tick counts Label4 down from 12 to 11, grows the ball by 4 pixels and drops it
        ' by a stage-one speed of 5 to 17.
        Assert.Equal("11", f.Label4.Text)
        Assert.Equal(width + 4, f.bo.Width)
        Assert.InRange(f.bo.Top - top, 5, 17)
    End Sub

    <Fact>
    Public Sub SwingAndHit_CentreOfTheBallClearsTheMiddleTarget()
        Raise(f.go, "Click")
        ' Ticks until the ball's top is more than 1.5 target heights below mato8's top, which is
        ' inside the band where a swing counts. The ignored-clicks test shows that 2.5 heights is
        ' already past the band.
        Do While f.bo.Top <= f.mato8.Top + f.mato8.Height * 1.5
            Raise(f.Timer1, "Tick")
        Loop
        Swing(f.bo.Width \ 2, f.bo.Height \ 2)
        Assert.Equal("5", f.Label1.Text)
        Assert.Equal("5", f.Label2.Text)
        Assert.True(f.bat.Visible)
        ' Timer2, then Timer3 until it stops, then Timer4 carry out the hit. Only after Timer4 is
        ' mato5 hidden and m5 set to 1.
        Raise(f.Timer2, "Tick")
        Do While f.Timer3.Enabled
            Raise(f.Timer3, "Tick")
        Loop
        Raise(f.Timer4, "Tick")
        Assert.False(f.mato5.Visible)
        Assert.True(f.mato2.Visible)
        Assert.Equal("1", f.m5.Text)
        Assert.Equal(HiddenTargets().ToString(), f.mt.Text)
    End Sub

    <Fact>
    Public Sub Miss_ShowsSwingAndRearmsGo()
        Raise(f.go, "Click")
        Do While f.Timer1.Enabled
            Raise(f.Timer1, "Tick")
        Loop
        Assert.False(f.bo.Visible)
        Assert.True(f.bat2.Visible)
        Raise(f.Timer5, "Tick")
        Assert.True(f.go.Visible)
        Assert.False(f.bat2.Visible)
        ' After Timer5 rearms, the ball is centred horizontally on mato8 again.
        Assert.Equal(f.mato8.Left + f.mato8.Width \ 2, f.bo.Left + f.bo.Width \ 2)
    End Sub

    <Fact>
    Public Sub Rearm_OffersNoGoAfterTheTwelfthPitch()
        For i = 1 To 12
            ' Twelve missed pitches use up the pitch count, so re is shown in place of Go.
            MissPitch()
        Next
        Assert.False(f.go.Visible)
        Assert.True(f.re.Visible)
    End Sub

    <Fact>
    Public Sub StageOneClear_ShowsSecondStage()
        f.mt.Text = "9"
        Assert.Equal("第一ステージクリア", f.keka.Text)
        Assert.True(f.keka.Visible And f.se.Visible And f.mask.Visible)
    End Sub

    <Fact>
    Public Sub EndOfRound_ShowsTheRecordUnlessTheScoreIsNine()
        For i = 1 To 12
            MissPitch()
        Next
        ' With no hits, edt shows the record text; once mt reads 9, it shows the stage-one clear
        ' text instead.
        Raise(f.edt, "Tick")
        Assert.True(f.keka.Visible)
        Assert.Equal("記録0枚", f.keka.Text)
        f.mt.Text = "9"
        Raise(f.edt, "Tick")
        Assert.Equal("第一ステージクリア", f.keka.Text)
    End Sub

    <Fact>
    Public Sub SecondStage_BringsTheTargetsBack()
        For n = 1 To 9
            f.Controls("mato" & n).Visible = False
            f.Controls("m" & n).Text = "1"
        Next
        f.mt.Text = "9"
        ' Stage two clears every m label, resets mt to 0, refills Label4 to 12 and gives both
        ' balls p10's image.
        Raise(f.se, "Click")
        Assert.Equal(0, HiddenTargets())
        Assert.Equal("", f.m9.Text)
        Assert.Equal("0", f.mt.Text)
        Assert.Equal("12", f.Label4.Text)
        Assert.Same(f.p10.BackgroundImage, f.bo.BackgroundImage)
        Assert.Same(f.p10.BackgroundImage, f.bo2.BackgroundImage)
    End Sub

    <Fact>
    Public Sub PerfectSecondStage_BlinksPerfect()
        f.mt.Text = "9"
        Raise(f.se, "Click")
        ' A second 9 during stage two shows the perfect text and starts tenmetu, and each of its
        ' ticks flips keka's visibility.
        f.mt.Text = "9"
        Assert.Equal("パーフェクト達成", f.keka.Text)
        Assert.True(f.tenmetu.Enabled)
        Dim shown = f.keka.Visible
        Raise(f.tenmetu, "Tick")
        Assert.NotEqual(shown, f.keka.Visible)
    End Sub

    <Fact>
    Public Sub SoundCleanup_TimersStopThemselves()
        f.ge.Enabled = True
        f.ge2.Enabled = True
        Raise(f.ge, "Tick")
        Raise(f.ge2, "Tick")
        ' ge and ge2 each turn themselves off on their first tick.
        Assert.False(f.ge.Enabled Or f.ge2.Enabled)
    End Sub

    <Fact>
    Public Sub ClicksAboveOrBelowTheBandAreIgnored()
        Raise(f.go, "Click")
        ' The first swing comes before any tick, while the ball is above the band; the second
        ' comes after the ball is 2.5 heights below mato8's top. Neither swing shows the bat or
        ' writes Label1, and Timer1 keeps running.
        Swing(f.bo.Width \ 2, f.bo.Height \ 2)
        Do While f.bo.Top < f.mato8.Top + f.mato8.Height * 2.5
            Raise(f.Timer1, "Tick")
        Loop
        Swing(f.bo.Width \ 2, f.bo.Height \ 2)
        Assert.True(f.Timer1.Enabled)
        Assert.False(f.bat.Visible)
        Assert.Equal("Label1", f.Label1.Text)
    End Sub

    <Fact>
    Public Sub PitchSpeed_IsFiveToSeventeenThenTenToTwentyTwo()
        ' Records the first-tick drop of 30 pitches and rearms with Timer5 after each one. Loose
        ' bounds on the minimum and maximum allow for the random speed while still showing the
        ' range move from 5 to 17 in stage one to 10 to 22 in stage two.
        Dim speeds = Function()
                         Dim result As New List(Of Integer)
                         For i = 1 To 30
                             Raise(f.go, "Click")
                             Dim top = f.bo.Top
                             Raise(f.Timer1, "Tick")
                             result.Add(f.bo.Top - top)
                             Raise(f.Timer5, "Tick")
                         Next
                         Return result
                     End Function
        Dim one = speeds()
        Assert.InRange(one.Min(), 5, 9)
        Assert.InRange(one.Max(), 5, 17)
        f.mt.Text = "9"
        Raise(f.se, "Click")
        Dim two = speeds()
        Assert.InRange(two.Min(), 10, 22)
        Assert.InRange(two.Max(), 18, 22)
    End Sub

    <Fact>
    Public Sub Landing_CountsEachVisibleTargetUnderTheBallOnce()
        ' The 40 by 40 ball overlaps mato5's lower edge and also mato8, so one Timer4 tick hides
        ' both and sets mt to 2.
        f.bo.SetBounds(f.mato5.Left + 10, f.mato5.Bottom - 20, 40, 40)
        Raise(f.Timer4, "Tick")
        Assert.False(f.mato5.Visible Or f.mato8.Visible)
        Assert.Equal(2, HiddenTargets())
        Assert.Equal("2", f.mt.Text)
        f.ge2.Enabled = False
        ' Landing again at the same spot finds both targets already hidden, so mt stays at 2 and
        ' ge2, cleared just before, is not enabled again.
        Raise(f.Timer4, "Tick")
        Assert.False(f.ge2.Enabled)
        Assert.Equal("2", f.mt.Text)
    End Sub
End Class
