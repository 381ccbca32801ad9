Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' The rules every game shares, on MinouBipartite, then each other game's distances and find.
''' </summary>
Public Class GameTests

    ''' <summary>
    ''' Clicks the spots in turn and returns what each one shows.
    ''' </summary>
    Private Shared Function Click(ByVal form As Form, ParamArray spots() As Integer) As String()
        ' Select is lazy, so ToArray forces every click to happen here, in order, with each text
        ' read right after its own click; a caller that ignores the result still gets its clicks.
        Return spots.Select(Function(n)
                                Dim spot = form.Controls("Button" & n)
                                ' PerformClick raises Click only on a button that can be selected,
                                ' which is why every test shows its form before clicking.
                                CType(spot, Button).PerformClick()
                                Return spot.Text
                            End Function).ToArray()
    End Function

    <Fact>
    Public Sub BipartiteCountsEachSpotOnceAndFindsHerOverHerSpot()
        Dim game As New MinouBipartite
        game.Show()
        ' Show raises Load, which picks a random spot, so the spot is set after Show to fix the
        ' distances.
        game.minou = 4
        ' The second click on 7 keeps its text and adds no guess, so the find below is guess 3.
        Assert.Equal({"1", "2", "1"}, Click(game, 7, 6, 7))
        Click(game, 4)
        Assert.Equal("You found Minou in 3 guesses.  Well done!", game.xGuessesLabel.Text)
        Assert.True(game.xMinouPictureBox.Visible)
        Assert.Equal(game.Button4.Location, game.xMinouPictureBox.Location)
        ' After the find, clicks are ignored: spot 0 stays empty and the count stays at 3.
        Assert.Equal({""}, Click(game, 0))
        Assert.Equal(3, game.guesses)
    End Sub

    <Fact>
    Public Sub BipartiteMessageFollowsTheGuessCountAndPlayAgainClears()
        Dim game As New MinouBipartite
        game.Show()
        game.minou = 14
        ' Range(6, 9) gives spots 6 to 14; the last is her spot, so the find is guess 9, one past
        ' the 8 that still earns praise.
        Click(game, Enumerable.Range(6, 9).ToArray())
        Assert.Equal("You found Minou in 9 guesses.  Can you find her in less?", game.xGuessesLabel.Text)
        game.xStartButton.PerformClick()
        Assert.False(game.xGuessesLabel.Visible Or game.xMinouPictureBox.Visible)
        Assert.All(Enumerable.Range(0, 15), Sub(n) Assert.Equal("", game.Controls("Button" & n).Text))
        Assert.InRange(game.minou, 0, 14)
        ' Her new spot is random, so clicking it first makes the find guess 1, which shows the
        ' count restarted at zero.
        Click(game, game.minou)
        Assert.Equal("You found Minou in 1 guess. Congratulations!", game.xGuessesLabel.Text)
    End Sub

    <Fact>
    Public Sub TheoryShowsAndHidesItsPictureAndReturnCloses()
        For Each game As Form In {New MinouBipartite, New MinouWheel, New MinouBinaryTree}
            game.Show()
            Dim theory = game.Controls("xTheoryButton")
            CType(theory, Button).PerformClick()
            Assert.True(game.Controls("xTheoryPictureBox").Visible)
            CType(theory, Button).PerformClick()
            Assert.False(game.Controls("xTheoryPictureBox").Visible)
            ' Close on a form opened with Show disposes it.
            CType(game.Controls("xExitButton"), Button).PerformClick()
            Assert.True(game.IsDisposed)
        Next
    End Sub

    ''' <summary>
    ''' Each game with Minou on a known spot: what the given spots show, the find, then Play Again.
    ''' </summary>
    Private Shared Sub Play(ByVal game As Form, ByVal minou As Integer, ByVal spots() As Integer, ByVal shown() As String)
        game.Show()
        ' Form has no minou field, so CObj makes the assignment late bound and it reaches
        ' whichever game was passed.
        CObj(game).minou = minou
        Assert.Equal(shown, Click(game, spots))
        Click(game, minou)
        ' The given spots are distinct and not hers, so the count is their number plus the find;
        ' each test keeps it from 2 to 8.
        Assert.Equal("You found " & If(TypeOf game Is ZiZiGrid, "ZiZi", "Minou") & " in " & (spots.Length + 1) & " guesses.  Well done!",
                     game.Controls("xGuessesLabel").Text)
        CType(game.Controls("xStartButton"), Button).PerformClick()
        Assert.All(spots, Sub(n) Assert.Equal("", game.Controls("Button" & n).Text))
    End Sub

    <Fact>
    Public Sub GridDistanceIsRowsPlusColumns()
        ' Spot 14 is one column from 15; spot 6 is 2 rows and 1 column away, so 3.
        Play(New MinouGrid, 15, {0, 14, 6}, {"6", "1", "3"})
    End Sub

    <Fact>
    Public Sub CycleDistanceIsTheShorterWayRound()
        ' From 1 the difference 7 gives 10 - 7 = 3; from 5 the difference is 3 either way.
        Play(New MinouCycle, 8, {1, 5}, {"3", "3"})
    End Sub

    <Fact>
    Public Sub WheelDistanceIsOneThroughHubOrRimAndTwoElse()
        ' Hub 0 gives 1, rim 1 is apart by 7 and rim 7 by 1, both neighbours; 4 is apart by 4, so
        ' 2.
        Play(New MinouWheel, 8, {0, 1, 7, 4}, {"1", "1", "1", "2"})
    End Sub

    <Fact>
    Public Sub TreeDistanceGoesThroughTheNearestCommonAncestor()
        ' From 7 the climb is 3, 1, 0 and from 14 it is 6, 2, 0, six moves; 13 and 14 meet at 6,
        ' so 2.
        Play(New MinouBinaryTree, 14, {7, 13, 6}, {"6", "2", "1"})
    End Sub

    <Fact>
    Public Sub ZiZiHidesOnTheGrid()
        Dim game As New ZiZiGrid
        Assert.Equal("Finding ZiZi on a Grid", game.Text)
        ' Spot 5 is row 1, column 1 and 15 is row 3, column 3, so 2 + 2 = 4.
        Play(game, 5, {15}, {"4"})
    End Sub

End Class
