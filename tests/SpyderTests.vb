''' <summary>
''' Drives the real game form through the FormTest helpers: typed digits are read by the Spyder
''' timer, the other timers are fired one tick at a time, and private fields are set or read by
''' reflection. The tests cover moving ("4", "6", "8", "5"), starting ("3"), punching ("1"), zone
''' changes, zombie contact damage and the walking animation.
''' </summary>
Public Class SpyderTests
    Inherits FormTest

    <Fact>
    Public Sub MoveStepsOnePixelAndStopsAtWallsAndEdge()
        ' From the starting spot, one "6" moves the spyder one pixel right to X 901, and the panel
        ' follows the X and Y text.
        Type("6")
        Assert.Equal("901", g.X.Text)
        Assert.Equal(New Point(901, 600), g.pnlSpyder.Location)

        ' At (951, 285) a step right is refused but a step left is not, so only the side facing
        ' the wall blocks.
        PutSpyder(951, 285)
        Type("6")
        Assert.Equal("951", g.X.Text)
        Type("4")
        Assert.Equal("950", g.X.Text)

        ' At X 972 a step right is refused on the open row Y 600 as well.
        PutSpyder(972, 600)
        Type("6")
        Assert.Equal("972", g.X.Text)
    End Sub

    <Fact>
    Public Sub StartCommandRestoresLivesHealthAndWakesZombies()
        ' Lowering lives and health and hiding a life picture shows that "3" restores all three
        ' and also wakes both zombies and their timer.
        SetField("numlife", 1)
        SetField("Health", 5)
        g.picLife3.Visible = False
        Type("3")
        Assert.Equal(3, GetField("numlife"))
        Assert.Equal(10, GetField("Health"))
        Assert.Equal("10", g.lblintHealth.Text)
        Assert.True(g.picLife3.Visible)
        Assert.True(g.ze1pnl.Visible)
        Assert.True(g.ze2pnl.Visible)
        Assert.True(g.espyders.Enabled)
    End Sub

    <Fact>
    Public Sub PunchTravelsInTheFacingAndHurtsTheWanderer()
        Type("6")
        ' The punch starts at the spyder's spot (901, 600) and records the facing "6" in lbla.
        Type("1")
        Assert.Equal({"6", "901", "600"}, {g.lbla.Text, g.ax.Text, g.ay.Text})
        Assert.True(g.Attack1.Enabled And g.endAttack1.Enabled)
        ' The wanderer is placed exactly where the first punch step lands.
        SetField("Ex", 906) : SetField("Ey", 600)

        ' Each Attack1 tick moves the punch 5 pixels in the facing and swaps pica1 and pica2: 901
        ' becomes 906, then 911.
        Fire(g.Attack1)
        Assert.Equal("906", g.ax.Text)
        Assert.True(g.pica1.Visible And Not g.pica2.Visible)
        Assert.Equal(New Point(906, 600), g.pica1.Location)
        Assert.Equal(1, GetField("a1hit"))
        Fire(g.Attack1)
        Assert.True(g.pica2.Visible And Not g.pica1.Visible)
        Assert.Equal(New Point(911, 600), g.pica2.Location)

        ' endAttack1 hides both punch frames, stops Attack1 and parks the punch at (-10, -10).
        Fire(g.endAttack1)
        Assert.False(g.pica1.Visible Or g.pica2.Visible Or g.Attack1.Enabled)
        Assert.Equal({"-10", "-10"}, {g.ax.Text, g.ay.Text})

        ' After the hit, eDraw1 shows pice3 and then pice4 at the wanderer's spot (906, 600).
        Fire(g.eDraw1)
        Assert.True(g.pice3.Visible And Not g.pice1.Visible)
        Fire(g.eDraw1)
        Assert.True(g.pice4.Visible And Not g.pice3.Visible)
        Assert.Equal(New Point(906, 600), g.pice4.Location)
    End Sub

    <Fact>
    Public Sub ExitSquaresChangeZoneAndPlaceZombiesOnTheFirstStepOnly()
        ' One step up from Y 296 reaches Y 295 and zone 2, which places zombie 1 at (910, 175)
        ' with health 10.
        PutSpyder(925, 296)
        Type("8")
        Assert.Equal(2, GetField("map_location"))
        Assert.True(g.Area1.Visible And g.Area3a.Visible And Not g.Area2.Visible)
        Assert.Equal({910, 175, 10}, {GetField("zex1"), GetField("zey1"), GetField("zehealth1")})
        ' Health 3 acts as a marker: it is still 3 after more steps, so the zombie is not placed
        ' again.
        SetField("zehealth1", 3)
        ' A step along Y = 295, where the zone 1 and zone 2 squares meet, stays in zone 2.
        Type("6")
        Type("8")
        Assert.Equal(3, GetField("zehealth1"))

        ' Stepping left from (356, 170) enters zone 6 and moves the spyder to X 325.
        PutSpyder(356, 170)
        Type("4")
        Assert.Equal(6, GetField("map_location"))
        Assert.Equal({"325", "170"}, {g.X.Text, g.Y.Text})
        Assert.False(g.Area6a.Visible Or g.Area6b.Visible)

        ' "5" from (80, 489) enters zone 7, moves the panel to (75, 501) and parks zombie 2 at X
        ' -100.
        PutSpyder(80, 489)
        Type("5")
        Assert.Equal(7, GetField("map_location"))
        Assert.Equal(New Point(75, 501), g.pnlSpyder.Location)
        Assert.True(g.lblGate.Visible And g.Area6a.Visible And Not g.Area7.Visible)
        Assert.False(g.ze2pnl.Visible)
        Assert.Equal({-100, 100}, {GetField("ze2x1"), GetField("zehealth1")})
        Assert.True(g.espyders.Enabled)
    End Sub

    <Fact>
    Public Sub ZombieContactCostsHealthOncePerCooldownAndALifeAtZero()
        ' Zombie 1 at (915, 590) touches the spyder at (900, 600). One tick takes health from 10
        ' to 5 and starts the Damagetime cooldown, so the next tick costs nothing.
        SetField("zex1", 915) : SetField("zey1", 590)
        Fire(g.Spyder)
        Assert.Equal("5", g.lblintHealth.Text)
        Assert.True(g.Damagetime.Enabled)
        Fire(g.Spyder)
        Assert.Equal("5", g.lblintHealth.Text)

        ' Once Damagetime has fired, it stops itself and the next contact takes the last 5, which
        ' costs a life and resets health to 10.
        Fire(g.Damagetime)
        Assert.False(g.Damagetime.Enabled)
        Fire(g.Spyder)
        Assert.False(g.picLife3.Visible)
        Assert.True(g.picLife2.Visible)
        Assert.Equal(10, GetField("Health"))
        Assert.Equal("2", g.lblnumlife.Text)
    End Sub

    <Fact>
    Public Sub DrawCyclesTheFramesOfTheFacing()
        ' The twelve walking pictures are three frames for each of the four facings.
        Dim frames As PictureBox() = {g.pic1, g.pic1L, g.pic1U, g.pic1R, g.pic2, g.pic2L, g.pic2U, g.pic2R,
                                      g.pic3, g.pic3L, g.pic3U, g.pic3R}
        ' Facing up, the Draw ticks show frames 1, 2, 1, 3, 1 one at a time, and Draw turns itself
        ' off after each tick.
        Type("8")
        For Each expected In {g.pic1U, g.pic2U, g.pic1U, g.pic3U, g.pic1U}
            Fire(g.Draw)
            Assert.Equal({expected}, frames.Where(Function(f) f.Visible).ToArray())
            Assert.False(g.Draw.Enabled)
        Next
        Assert.Equal("1", g.lbl3.Text)
    End Sub
End Class
