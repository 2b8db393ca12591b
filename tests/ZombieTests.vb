''' <summary>
''' Each test starts by typing "3", which wakes both zombies. It then fires the espyders timer
''' directly and checks each zombie's steps, its damage from a punch, its death and its level-two
''' frames. Both zombies run through the same checks, using the field names listed by Zombies.
''' </summary>
Public Class ZombieTests
    Inherits FormTest

    Public Sub New()
        Type("3")
    End Sub

    ''' <summary>Each zombie's x, y, direction and health field names, and its panel.</summary>
    Private Function Zombies() As Object()()
        ' Index 0 is x, 1 is y, 2 is direction, 3 is health and 4 is the panel. The fields are
        ' passed by name to the reflection helpers.
        Return {New Object() {"zex1", "zey1", "ze1p1", "zehealth1", g.ze1pnl},
                New Object() {"ze2x1", "ze2y1", "ze2p1", "zehealth2", g.ze2pnl}}
    End Function

    <Fact>
    Public Sub EachTickStepsFiveOnOneAxisUnlessTheEdgeBlocks()
        Dim blocked As Integer
        ' The direction is picked inside espyders, so twenty tries are made. The fixed seed in the
        ' base class makes them repeat the same way, and blocked proves that direction 1 came up.
        For i As Integer = 1 To 20
            ' 975 + 5 reaches the right edge (980), so a step right is undone.
            For Each z In Zombies()
                SetField(z(0), 975) : SetField(z(1), 500)
            Next
            Fire(g.espyders)
            For Each z In Zombies()
                Dim moved As Integer() = {GetField(z(0)) - 975, GetField(z(1)) - 500}
                Select Case GetField(z(2))
                    Case 1 : Assert.Equal({0, 0}, moved) : blocked += 1
                    Case 2 : Assert.Equal({-5, 0}, moved)
                    Case 3 : Assert.Equal({0, 5}, moved)
                    Case 4 : Assert.Equal({0, -5}, moved)
                End Select
                Assert.Equal(New Point(GetField(z(0)), GetField(z(1))), z(4).Location)
            Next
        Next
        Assert.True(blocked > 0)
    End Sub

    <Fact>
    Public Sub PunchOnAZombieTakesItsHealthDown()
        For Each z In Zombies()
            ' Starting at 30, a punch at the zombie's x+5, y+5 leaves 10, so one tick costs 20
            ' health.
            SetField(z(3), 30)
            g.ax.Text = GetField(z(0)) + 5
            g.ay.Text = GetField(z(1)) + 5
            Fire(g.espyders)
            ' The punch lies in both hit boxes, before and after the step.
            Assert.Equal(10, GetField(z(3)))
            Assert.True(z(4).Visible)
        Next
    End Sub

    <Fact>
    Public Sub ZombieAtZeroHealthIsHiddenParkedAndCountedOnce()
        ' At its starting health of 10, one punch takes the zombie to zero or below. It is then
        ' hidden and parked at (1001, 1001).
        For Each z In Zombies()
            g.ax.Text = GetField(z(0)) + 5
            g.ay.Text = GetField(z(1)) + 5
            Fire(g.espyders)
            Assert.False(z(4).Visible)
            Assert.Equal({1001, 1001}, {GetField(z(0)), GetField(z(1))})
        Next
        ' The extra ticks leave the count at 2, so a parked zombie is not counted again.
        Fire(g.espyders)
        Fire(g.espyders)
        Assert.Equal("2", g.intEnemeysDestroyed.Text)
    End Sub

    <Fact>
    Public Sub LevelTwoCyclesFramesThreeAndFour()
        ' Level "2" is set, and four ticks pass before checking. After that, every tick swaps
        ' frames 3 and 4 while frames 1 and 2 stay hidden.
        g.txtlvl1t3.Text = "2"
        For i As Integer = 1 To 4
            Fire(g.espyders)
        Next
        Dim last2 As Boolean = g.ze2pic4.Visible, last1 As Boolean = g.ze1pic4.Visible
        For i As Integer = 1 To 4
            Fire(g.espyders)
            Assert.Equal(Not last2, g.ze2pic4.Visible)
            Assert.Equal(last2, g.ze2pic3.Visible)
            Assert.Equal(Not last1, g.ze1pic4.Visible)
            Assert.Equal(last1, g.ze1pic3.Visible)
            Assert.False(g.ze2pic1.Visible Or g.ze2pic2.Visible Or g.ze1pic1.Visible Or g.ze1pic2.Visible)
            last2 = g.ze2pic4.Visible : last1 = g.ze1pic4.Visible
        Next
    End Sub
End Class
