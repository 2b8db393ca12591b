Public Class WandererTests
    Inherits FormTest

    <Fact>
    Public Sub AiStepsBothWanderersInsideTheBoardAndEDrawDrawsThem()
        ' Ex, Ey start at the top left corner and E2x, E2y at the bottom right one, so one of the two
        ' is held at the board's edge in every direction.
        Dim steps As New Dictionary(Of Integer, Integer()) From {
            {1, {0, 0, 945, 625}}, {2, {0, 5, 950, 625}}, {3, {5, 0, 950, 625}}, {4, {0, 0, 950, 620}}}
        Dim seen As New HashSet(Of Integer)
        For i As Integer = 1 To 12
            SetField("Ex", 0) : SetField("Ey", 0) : SetField("E2x", 950) : SetField("E2y", 625)
            Fire(g.AI)
            seen.Add(GetField("Ep"))
            Assert.Equal(steps(GetField("Ep")), {GetField("Ex"), GetField("Ey"), GetField("E2x"), GetField("E2y")})
            Assert.Equal(i Mod 2 = 1, g.xpic1.Visible)
            Assert.Equal(i Mod 2 = 0, g.xpic2.Visible)
        Next
        Assert.Equal(4, seen.Count)

        Assert.True(g.eDraw1.Enabled)
        Fire(g.eDraw1)
        Assert.Equal(New Point(GetField("E2x"), GetField("E2y")), g.xpnl.Location)
        Assert.Equal(New Point(GetField("Ex"), GetField("Ey")), g.pice1.Location)
        Assert.False(g.eDraw1.Enabled)
    End Sub
End Class
