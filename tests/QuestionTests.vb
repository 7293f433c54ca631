''' <summary>
''' Plays the question scenes and the GameState helpers behind them: how mu reads its string and
''' asks again, how risultato counts points and keeps recent tags, the go-on gate, and the left
''' arrow and Quit labels while a question waits. Steps click only once lettera is -1, which andare
''' sets as each question shows, and results are read back from the shared globals ultimo6, punti
''' and vaN.
''' </summary>
<Collection("game")>
Public Class QuestionTests

    <Fact>
    Public Sub ASceneAsksAgainOnAWrongAnswerAndRecordsTheRightOne()
        InGame(Sub()
                   ' Read newest first, the tags put the wood-tiles question first: Answer(0) is
                   ' wrong there and brings its message, Answer(2) is right, and each Answer(1)
                   ' then answers one more question at the first try.
                   Dim p = Play(Sub() capanna(), Answer(0), Answer(2), Answer(1), Answer(1))
                   Assert.Equal({"Blocks of wood were split to make tiles."}, p.Messages)
                   Assert.Equal({"first school, slab walls", "first school, from a stable", "first school, wood tiles"}, ultimo6.Skip(1).Take(3))
                   Assert.Equal(New Point(Map.Left + 500 * gX, Map.Top), Quiz.Location)
                   Assert.False(Quiz.bn(3).Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub MuAsksAgainOnAWrongAnswerAndRecordsItsTagOnTheRightOne()
        InGame(Sub()
                   Dim p = Play(Sub() mu("Gold rushes were...@1850s  to   1870s           @1980s  to   2002             @1770 and Captain Cook@ @0gold rushes, 1850s-1870s"),
                                AnswerText("1770 and Captain Cook"), AnswerText("1850s  to   1870s"))
                   ' The part beginning with 0 is taken as the tag even after the blank part, so
                   ' no message part is left and a wrong answer shows -1 and the right answer,
                   ' trailing spaces and all; answers are shuffled, hence AnswerText, which trims.
                   Assert.Equal({"-1 1850s  to   1870s           "}, p.Messages)
                   Assert.Equal("0gold rushes, 1850s-1870s", ultimo6(1))
                   Assert.Equal("Gold rushes were...", Quiz.fn(0).Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub MuReadsTheAnswersTheWrongAnswerMessageAndTheTagFromTheParts()
        InGame(Sub()
                   Dim shown As Boolean() = Nothing
                   ' A blank part ends the answers; the part after it is the wrong-answer message.
                   Dim p = Play(Sub() mu("The walls were...@split logs  @rusty iron@ @Iron on houses invented later."),
                                Act(Sub() shown = {Quiz.bn(1).Visible, Quiz.bn(2).Visible}), AnswerText("rusty iron"), AnswerText("split logs"))
                   ' That Act step clicks nothing and lettera stays -1, so the next step still
                   ' finds the question waiting; two answers make andare show bn(0) and bn(1)
                   ' only.
                   Assert.Equal({True, False}, shown)
                   Assert.Equal({"Iron on houses invented later."}, p.Messages)
                   ' With no blank part every part but the tag is an answer; a map arrow asks again.
                   ultimo6(1) = ""
                   p = Play(Sub() mu("Gold rushes were...@Huge crowds came from overseas.@Lots of aborigines came.               @6000 came by ship.                         @Big crowds from other countries.@0gold rushes, from overseas"),
                            Act(Sub() shown = {Quiz.bn(3).Visible, Quiz.bn(4).Visible}), Arrow(1002),
                            AnswerText("Big crowds from other countries."), AnswerText("Huge crowds came from overseas."))
                   ' Four answers show bn(0) to bn(3); Arrow(1002) is neither 1000 nor an answer
                   ' index, so mu shuffles and asks again with no message.
                   Assert.Equal({True, False}, shown)
                   Assert.Equal({"-1 Huge crowds came from overseas."}, p.Messages)
                   Assert.Equal("0gold rushes, from overseas", ultimo6(1))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheLeftArrowDuringAQuestionShowsThePointsAndAsksAgain()
        InGame(Sub()
                   Dim p = Play(Sub()
                                    faiTU()
                                    tuo()
                                    risultato("", "friends jokes")
                                    cuore(10, 30)
                                    capanna2()
                                End Sub, Arrow(1000), Answer(1))
                   Assert.Equal(3, p.Messages.Count)
                   ' The messages are faiTU's and tuo's captions, then the points: Family has 1
                   ' from the tag recorded after tuo, and the levels are cuore's 10 and 30.
                   Assert.Equal("Family: 1" & vbCrLf & "Poor'sNun: 0" & vbCrLf & "Suffering: 0" & vbCrLf & "Leader: 0" & vbCrLf & "Heart: 10   Hunger: 30", p.Messages(2))
                   Assert.Equal("first school, slab walls", ultimo6(1))
                   ' mu shows them too.
                   p = Play(Sub() mu("What is a stable?@A shed for animals@A shed for tools    "), Arrow(1000), AnswerText("A shed for animals"))
                   ' capanna2's tag was new in this round, so Family now has 2.
                   Assert.StartsWith("Family: 2", p.Messages.Single())
               End Sub)
    End Sub

    <Fact>
    Public Sub AGoOnItemLeavesOnlyAfterTwoResults()
        InGame(Sub()
                   vaN = 0
                   ' Answer 5 is the go-on item: with vaN at 0, then 1, VAd refuses, and only
                   ' after the second result does it reset vaN to 0 and let lavori end.
                   Dim p = Play(Sub() lavori(), Answer(5), Answer(0), Answer(5), Answer(1), Answer(5))
                   Assert.Equal({"Look at some more first.", "This was a good wage for her family.", "Look at some more first.",
                                 "A governess taught children at home."}, p.Messages)
                   Assert.Equal(0, vaN)
               End Sub)
    End Sub

    <Fact>
    Public Sub JokesAreSkippedWhileAJokeStandsInTheLastResultsButTheNewest()
        InGame(Sub()
                   Play(Sub() faiTU())
                   risultato("", "friends sisters jokes")
                   PlayUntilAsked(Sub() scherzi())
                   ' PlayUntilAsked ends scherzi with GameWaits at its first wait, leaving the
                   ' question unanswered so its text can be read.
                   Assert.Equal("Her sisters played jokes on the new Sister Mary...", Quiz.fn(0).Text.Trim())
                   risultato("", "work home")
                   ' "work home" moved the joke tag to ultimo6(2), so scherzi must end without
                   ' asking.
                   Play(Sub() scherzi())
                   For k = 1 To 5
                       risultato("", "tag " & k)
                   Next
                   ' Five more tags push the joke tag past ultimo6(6), so scherzi asks again.
                   PlayUntilAsked(Sub() scherzi())
               End Sub)
    End Sub

    <Fact>
    Public Sub APointIsCountedOncePerTagInARound()
        InGame(Sub()
                   Play(Sub() faiTU())
                   capitolo = 5
                   risultato("", "0lived poor")
                   risultato("", "0lived poor")
                   risultato("", "")
                   risultato("", "lived poor")
                   ' The repeated "0lived poor" scores once, the empty tag is dropped before vaN
                   ' counts, and "lived poor" is a different string, so 2 points and vaN 3.
                   Assert.Equal(2, punti(5))
                   Assert.Equal(3, vaN)
                   Play(Sub() faiTU())
                   capitolo = 5
                   risultato("", "0lived poor")
                   ' faiTU clears trovati, so the same tag scores again in the new round.
                   Assert.Equal(1, punti(5))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheLastSixTagsStandNewestFirst()
        InGame(Sub()
                   For k = 1 To 7
                       risultato("", "tag " & k)
                   Next
                   Assert.Equal({"tag 7", "tag 6", "tag 5", "tag 4", "tag 3", "tag 2"}, ultimo6.Skip(1))
               End Sub)
    End Sub

    <Fact>
    Public Sub WhereAmIAndHelpAnswerOnBothWindowsWhileAQuestionWaits()
        InGame(Sub()
                   Dim p = Play(Sub()
                                    faiTU()
                                    tuo()
                                    tuo()
                                    capanna2()
                                End Sub,
                                Act(Sub() Click(Map.Quit(2))), Act(Sub() Click(Map.Quit(1))), Act(Sub() Click(Quiz.Quit(1))), Answer(1))
                   ' Two tuo calls set capitolo to 5, so Where am I? gives GetCaption(5); the Quit
                   ' labels leave lettera at -1, so the question waits through them.
                   Assert.Equal("Poor'sNun", p.Messages(3))
                   Assert.StartsWith("Click the answers.", p.Messages(4))
                   Assert.Equal(p.Messages(4), p.Messages(5))
                   Assert.Equal(6, p.Messages.Count)
               End Sub)
    End Sub

    <Fact>
    Public Sub CaptionsAndValuesComeFromTheirTables()
        Assert.Equal("Family", GetCaption(4))
        Assert.Equal("Giddi up!", GetCaption(13))
        Assert.Null(GetCaption(3))
        Assert.Throws(Of IndexOutOfRangeException)(Function() GetCaption(100))
        Assert.Equal(1005, GetValue(38))
        Assert.Equal(0, GetValue(6))
        Assert.Throws(Of IndexOutOfRangeException)(Function() GetValue(-1))
    End Sub
End Class
