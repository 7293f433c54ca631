''' <summary>
''' Plays the map half of the game as a user would: each test runs on the game's thread through
''' InGame, and Play makes the queued arrow, answer and picture clicks one at a time while the game
''' waits, noting the text of each message box it closes. The tests then check those messages, the
''' globals of GameState and HorseGameEngine and where the map's controls stand. Watch samples a
''' value at each timer tick into Seen, which catches blinks and flights that are undone by the time
''' a call returns.
''' </summary>
<Collection("game")>
Public Class MapTests

    <Fact>
    Public Sub TheStartMenuLeadsToTheRideTheSchoolOrNothing()
        InGame(Sub()
                   Play(Sub() faiTU())
                   ' faiTU put livCUORE to 0, so the 10 checked next comes from this first menu
                   ' choice alone; Arrow(1003) is Down, which cavallo answers with GetCaption(14).
                   Dim p = Play(Sub() ShowStartMenu(), Answer(0), Arrow(1003))
                   Assert.Equal({GetCaption(14)}, p.Messages)
                   Assert.Equal(10, livCUORE)
                   Play(Sub() ShowStartMenu(), Answer(1), Answer(1), Answer(1))
                   Assert.Equal({"first school, slab walls", "first school, from a stable", ""}, ultimo6.Skip(1).Take(3))
                   Play(Sub() ShowStartMenu(), Answer(3))
                   Assert.Equal("Do any you like...", Quiz.fn(0).Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheRideArrivesWhereNoWayGoesOn()
        InGame(Sub()
                   ' Four Up presses ride to place 33, which has no way on, so cavallo shows
                   ' GetCaption(11) and records GetCaption(12) through risultato with an empty
                   ' message, leaving one message in all.
                   Dim p = Play(Sub() cavallo(0), Arrow(1002), Arrow(1002), Arrow(1002), Arrow(1002))
                   Assert.Equal({GetCaption(11)}, p.Messages)
                   Assert.Equal(GetCaption(12), ultimo6(1))
                   Assert.Equal(Map.alberi(33).Location, Map.hunter.Location)
                   Assert.Equal(GetCaption(13), Map.hunter.Text)
                   Assert.False(Quiz.bn(0).Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheRideMeetsBlockedWaysCliffsAndWallsAndStopsOnDown()
        InGame(Sub()
                   ' From 8 the first Up rides to 9, whose way on is blocked, so the second Up
                   ' shows GetCaption(9) and the rider stays; Right at 9, with no wall beside it,
                   ' meets the cliff, GetCaption(8).
                   Dim p = Play(Sub() cavallo(8), Arrow(1002), Arrow(1002), Arrow(1001), Arrow(1003))
                   Assert.Equal({GetCaption(9), GetCaption(8), GetCaption(14)}, p.Messages)
                   Assert.Equal(Map.alberi(9).Location, Map.hunter.Location)
                   p = Play(Sub() cavallo(18), Arrow(1002), Arrow(1000), Arrow(1003))
                   Assert.Equal({GetCaption(9), GetCaption(14)}, p.Messages)
                   Assert.Equal(Map.alberi(19).Location, Map.hunter.Location)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheLastWayLaidFromAPlaceIsTheOneRidden()
        InGame(Sub()
                   ' segnaVIA writes vie(b) = a, so a later way laid from the same place replaces
                   ' the earlier one; one Up from 23 must land on 3.
                   Play(Sub() cavallo(23), Arrow(1002), Arrow(1003))
                   Assert.Equal(Map.alberi(3).Location, Map.hunter.Location)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheHorseTiresAfterTwentyMoves()
        InGame(Sub()
                   ' Place 9's way on is blocked, so each Up counts a move and shows
                   ' GetCaption(9); mosse >= 20 is checked before the next wait, so the horse
                   ' tires with no twenty-first press.
                   Dim p = Play(Sub() cavallo(9), Enumerable.Repeat(Arrow(1002), 20).ToArray())
                   Assert.Equal(Enumerable.Repeat(GetCaption(9), 20).Concat({GetCaption(15), GetCaption(10)}), p.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub APictureClickMovesItAndThePicturesChoiceReactsToIt()
        InGame(Sub()
                   Dim x = Map.alberi(40).Left
                   Click(Map.alberi(40))
                   ' Left holds whole pixels, so the Single sum is rounded as CInt rounds it: with
                   ' gX at 1.25, x + 6.25 becomes x + 6.
                   Assert.Equal(CInt(x + 5 * gX), Map.alberi(40).Left)
                   Play(Sub() faiTU())
                   ' The heart meters blink while the game waits for the click.
                   Watch = Function() Quiz.cuore(0).Visible
                   Dim p = Play(Sub() ShowStartMenu(), Answer(2), Picture(5))
                   Assert.Contains(True, p.Seen)
                   ' After the click anmCUORE calls cuore(0, 0), which sets the blinking meters
                   ' from livCUORE again, so a heart below 20 leaves the first meter hidden.
                   Assert.False(Quiz.cuore(0).Visible)
                   Assert.Equal({"Niente scielto..."}, p.Messages)
                   p = Play(Sub() ShowStartMenu(), Answer(2), Picture(16), Arrow(1003))
                   Assert.Equal({GetCaption(14)}, p.Messages)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheMetersShowTheHeartAndHungerLevels()
        InGame(Sub()
                   Play(Sub() faiTU())
                   cuore(20, 40)
                   ' A heart of 20 reaches only the first meter, while hunger 40 reaches both;
                   ' after cuore(-1, -20) the heart is 19, under both, and hunger 20 shows only
                   ' the first.
                   Assert.Equal({True, False, True, True}, {Quiz.cuore(0).Visible, Quiz.cuore(1).Visible, Quiz.fame(0).Visible, Quiz.fame(1).Visible})
                   cuore(-1, -20)
                   Assert.Equal({False, False, True, False}, {Quiz.cuore(0).Visible, Quiz.cuore(1).Visible, Quiz.fame(0).Visible, Quiz.fame(1).Visible})
               End Sub)
    End Sub

    <Fact>
    Public Sub TheBoomerangFliesToThePictureAndBack()
        InGame(Sub()
                   Dim target = Map.alberi(3).Location
                   Dim start = Map.hunter.Location
                   Watch = Function() If(Map.piedi(0).Visible, Map.piedi(0).Location, start)
                   Dim p = Play(Sub() boom2(3))
                   ' farthest is the sample nearest the target; samples come every 20 ms while
                   ' each of vola's ten steps waits 30 ms, so any sample within a quarter of the
                   ' distance, as step 8 at a fifth is, shows the flight got there.
                   Dim farthest = p.Seen.Cast(Of Point)().OrderBy(Function(q) Math.Abs(q.X - target.X) + Math.Abs(q.Y - target.Y)).First()
                   Assert.True(Math.Abs(farthest.X - target.X) + Math.Abs(farthest.Y - target.Y) <
                               (Math.Abs(start.X - target.X) + Math.Abs(start.Y - target.Y)) / 4)
                   Assert.False(Map.piedi(0).Visible)
                   ' vola's last step, k = 10, lands exactly on the point aimed at, here the
                   ' rider's place.
                   Assert.Equal(Map.hunter.Location, Map.piedi(0).Location)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheVoyageFromScotlandSailsToThePort()
        InGame(Sub()
                   Dim p = Play(Sub() vaBORA(), Answer(1), Answer(0))
                   Assert.Equal({" MAC  is  Scottish.", GetCaption(2) & "The port"}, p.Messages)
                   Assert.Equal(Map.monti(9).Location, Map.hunter.Location)
                   Assert.Equal("", Map.piedi(103).Text)
                   Assert.Equal(Map.piedi(103).ForeColor, Map.piedi(103).BackColor)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheRiderAndTheBoomerangFitTheirTextAfterTheVoyageShip()
        InGame(Sub()
                   Dim fits = Function(c As Control) c.Width >= c.PreferredSize.Width AndAlso c.Height >= c.PreferredSize.Height
                   Play(Sub() boraring())
                   ' boraring turns AutoSize off before schermXbora, so the ship keeps 27 by 18
                   ' map units scaled by gX and gY; cavallo must turn it on again for the rider to
                   ' fit its text.
                   Assert.Equal(New Size(CInt(27 * gX), CInt(18 * gY)), Map.hunter.Size)
                   Play(Sub() cavallo(23), Arrow(1003))
                   Assert.True(fits(Map.hunter))
                   Watch = Function() Map.piedi(0).Visible AndAlso fits(Map.piedi(0))
                   Assert.Contains(True, Play(Sub() boom2(3)).Seen)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheRiderShakesAndJumpsBackToItsPlace()
        InGame(Sub()
                   Dim place = Map.hunter.Location
                   Dim p = Play(Sub()
                                    anmDO()
                                    salta("Stopped...")
                                End Sub)
                   Assert.Equal({"Stopped..."}, p.Messages)
                   Assert.Equal(place, Map.hunter.Location)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheHiddenTestButtonOpensTheStartMenu()
        InGame(Sub()
                   ' Click fails on a hidden control, so the button is shown for the click and
                   ' hidden again for the other tests.
                   Map.prova.Visible = True
                   Play(Sub() Click(Map.prova), Answer(3))
                   Map.prova.Visible = False
                   Assert.Equal("Do any you like...", Quiz.fn(0).Text)
               End Sub)
    End Sub
End Class
