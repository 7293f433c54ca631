''' <summary>
''' xUnit tests that start the game through InGame, drive it with PlayUntilAsked from a starting
''' action and a scripted list of answers, and then check the collected messages, the Map and Quiz
''' windows and shared globals such as capitolo, ultimo6 and livCUORE. Every test sits in the "game"
''' collection, so xUnit runs them one after another rather than in parallel over that shared state.
''' </summary>
<Collection("game")>
Public Class StartTests

    <Fact>
    Public Sub TheStartOpensBothWindowsAndBeginsChapterFour()
        InGame(Sub()
                   ' With no scripted answers, the only messages collected are the first caption
                   ' and "Family".
                   Dim p = PlayUntilAsked(Sub() GameState.Main())
                   Assert.Equal({GetCaption(0), "Family"}, p.Messages)
                   Assert.True(Map.Visible)
                   Assert.False(Map.LOADING.Visible)
                   Assert.True(Quiz.Visible)
                   ' The quiz window must be owned by the map window.
                   Assert.Same(Map, Quiz.Owner)
                   Assert.Equal(4, capitolo)
                   Assert.Equal("Mary MacKillop's parents came from...", Quiz.fn(0).Text)
                   Assert.True(Quiz.bn(1).Visible)
                   ' On the first question, button 1 is shown and button 2 is hidden.
                   Assert.False(Quiz.bn(2).Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChapterFiveGoesOnToTheNunsAfterSomeJoinedHer()
        InGame(Sub()
                   Dim p = PlayUntilAsked(Sub()
                                              ' faiTU() runs before the chapter start in both
                                              ' later-chapter tests.
                                              faiTU()
                                              StartChapterFive()
                                          End Sub,
                                          Answer(0), Answer(1), AnswerText("for the poor."), AnswerText("A shed for animals"),
                                          Answer(0), Answer(2), Answer(5), Answer(0), Answer(1))
                   Assert.Equal({GetCaption(0), "Family", "The stable cost nothing.", "He and Mary started the first free schools.",
                                 "It gave her quite a scare!"}, p.Messages)
                   ' Trim makes the check ignore any spaces around the button text.
                   Assert.Equal("They became nuns.", Quiz.bn(0).Text.Trim())
               End Sub)
    End Sub

    <Fact>
    Public Sub ChapterSixLowersFullMetersAfterTheRiverRide()
        InGame(Sub()
                   Dim river As Point
                   Dim p = PlayUntilAsked(Sub()
                                              faiTU()
                                              ' cuore(40, 40) runs before chapter six starts;
                                              ' after the ride, livCUORE is -10 and both meters
                                              ' are hidden.
                                              cuore(40, 40)
                                              StartChapterSix()
                                          End Sub,
                                          AnswerText("South Australia"), AnswerText("big"), AnswerText("hard"), Answer(1),
                                          AnswerText("thrown out of the church"), AnswerText("still kind to them"),
                                          Act(Sub() river = Map.linea(0).Location), Arrow(1003))
                   Assert.Equal(Map.alberi(0).Location, river)
                   Assert.True(Map.linea(0).Left < 0)
                   ' The stored answer is the shortened "thrown out of church", not the text that
                   ' was clicked.
                   Assert.Equal("thrown out of church", ultimo6(1))
                   Assert.Equal({GetCaption(0), GetCaption(14), "Family"}, p.Messages)
                   Assert.Equal(-10, livCUORE)
                   Assert.False(Quiz.cuore(0).Visible Or Quiz.fame(0).Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub ChapterSixsGoldRushQuestionsShowTheirHintOnAWrongAnswer()
        InGame(Sub()
                   Dim fourth As Boolean
                   ' Seed 1's first Rnd is below 0.5, so testaCROCE() takes the gold rush branch.
                   Dim p = PlayUntilAsked(Sub()
                                              ' Rnd(-1) before Randomize(1) makes the random
                                              ' sequence repeatable, so the branch is the same on
                                              ' every run.
                                              Rnd(-1)
                                              Randomize(1)
                                              ChapterSixExtra()
                                          End Sub,
                                          Answer(0), Answer(1), Answer(0), Answer(0), AnswerText("1850s  to   1870s"),
                                          Act(Sub() fourth = Quiz.bn(3).Visible), AnswerText("Lots of aborigines came."),
                                          AnswerText("Huge crowds came from overseas."))
                   ' Only three answer buttons are shown here.
                   Assert.False(fourth)
                   ' The wrong answer "Lots of aborigines came." is what shows this hint as the
                   ' last message.
                   Assert.Equal("Big crowds from other countries.", p.Messages.Last())
                   Assert.Equal("0gold rushes, from overseas", ultimo6(1))
               End Sub)
    End Sub
End Class
