Public Class SpyderTests
    Inherits FormTest

    <Fact>
    Public Sub MoveStepsOnePixelAndStopsAtWallsAndEdge()
        Type("6")
        Assert.Equal("901", g.X.Text)
        Assert.Equal(New Point(901, 600), g.pnlSpyder.Location)

        PutSpyder(951, 285)
        Type("6")
        Assert.Equal("951", g.X.Text)
        Type("4")
        Assert.Equal("950", g.X.Text)

        PutSpyder(972, 600)
        Type("6")
        Assert.Equal("972", g.X.Text)
    End Sub

    <Fact>
    Public Sub StartCommandRestoresLivesHealthAndWakesZombies()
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
End Class
