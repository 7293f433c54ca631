''' <summary>
''' Runs a multiple-choice story game as a set of scene routines that share the GameForm prompt and
''' buttons. Each scene writes GameForm.fn(0) and bn(0) to bn(n), calls andare with n, waits in menu
''' and then branches on the shared lettera. A wrong pick shows a message and calls the same scene
''' again. A right pick calls risultato with a text and a tag and then ends or moves to the next
''' scene, which nests that scene's call inside the current one. The chapter routines near the end
''' run scenes in a set order, and testaCROCE() and Rnd() choose among branches. GetCaption,
''' GetValue and the three layout routines near the top are separate helpers that read or write
''' shared form and array state.
''' </summary>
Module MaryStoryScenes

    ''' <summary>
    ''' Builds a fresh 100-entry table on every call. Indexes 3 and 16 to 99 are never assigned and
    ''' come back as Nothing. A k below 0 or above 99 throws IndexOutOfRangeException.
    ''' </summary>
    Public Function GetCaption(ByVal k As Integer) As String
        ' Dim c(99) gives an upper bound of 99, so indexes run from 0 to 99. The array is local,
        ' so nothing carries over between calls.
        Dim c(99) As String
        c(0) = "Mary MacKillop Game"
        ' In VB, Nothing = "" compares as True, so a caller testing with = "" cannot tell index 1
        ' from the unassigned ones. Only an Is Nothing test separates them.
        c(1) = ""
        ' This text ends in "at " with a trailing space, so anything a caller appends follows
        ' after one space.
        c(2) = "They came from Scotland and get there at "
        c(4) = "Family"
        c(5) = "Poor'sNun"
        c(6) = "Suffering"
        c(7) = "Leader"
        c(8) = "You almost went over a cliff!"
        c(9) = "Hey!!  You hit a big wall."
        c(10) = "The horse runs home without you."
        c(11) = "You arrive and get off the horse."
        c(12) = "horse riding skilful"
        c(13) = "Giddi up!"
        c(14) = "Whoa!"
        c(15) = "Horse tired!"

        ' Assigning to the function name sets the return value. The function reads one slot and
        ' discards the rest of the table.
        GetCaption = c(k)
    End Function

    ''' <summary>
    ''' Indexes 6, 7, 19 to 37 and 39 to 99 are never assigned and return 0, the same as the
    ''' explicit 0 at index 13, so a caller cannot tell them apart. A k outside 0 to 99 throws.
    ''' </summary>
    Public Function GetValue(ByVal k As Integer) As Integer
        ' Integer arrays start with every element at 0, which is where the zeros for unassigned
        ' slots come from.
        Dim c(99) As Integer
        c(0) = 2
        c(1) = 21
        c(2) = 28
        c(3) = 2
        c(4) = 7
        c(5) = 5

        c(8) = 45
        c(9) = 67
        c(10) = 26
        c(11) = 60

        c(12) = 33

        c(13) = 0
        c(14) = 240
        c(15) = 134
        c(16) = 313
        c(17) = 40
        c(18) = 8
        ' This entry is far from the others. GetValue(38) returns 1005, while GetValue(37) and
        ' GetValue(39) both return 0.
        c(38) = 1005
        GetValue = c(k)
    End Function

    ''' <summary>
    ''' Every first argument from 0 to 33 except 2 is passed to segnaVIA exactly once. The second
    ''' arguments cover 0 to 26, with 3, 4, 6, 7, 23 and 24 each passed twice.
    ''' </summary>
    Public Sub schermX2()
        ' Setting Tag changes no visible text. It only stores these strings on the two controls.
        GameForm.Quit(0).Tag = "GO"
        GameForm.Quit(1).Tag = "ON"


        ' Value 24 is passed again as a second argument in the final loop, paired with first
        ' argument 4.
        segnaVIA(0, 24)
        ' Pairs 33 with 26 and 32 with 25.
        For i = 0 To 1
            segnaVIA(33 - i, 26 - i)
        Next
        ' Pairs 31 with 7 and 30 with 6.
        For i = 0 To 1
            segnaVIA(31 - i, 7 - i)
        Next
        ' Pairs 29 with 23, down to 25 with 19.
        For i = 0 To 4
            segnaVIA(29 - i, 23 - i)
        Next
        ' Pairs 24 with 5, down to 20 with 1.
        For i = 0 To 4
            segnaVIA(24 - i, 5 - i)
        Next
        ' Pairs 19 with 18, down to 7 with 6. Index 6 is left for the loop below.
        For i = 0 To 12
            segnaVIA(19 - i, 18 - i)
        Next

        ' Pairs 5 with 3 and 6 with 4. Both second arguments were already passed above, so moving
        ' these calls changes which call comes last for those values.
        For i = 5 To 6
            segnaVIA(i, i - 2)
        Next


        ' Pairs 3 with 23 and 4 with 24, both repeating second arguments used earlier.
        For i = 3 To 4
            segnaVIA(i, i + 20)
        Next

        ' After this call, 2 is the only first argument from 0 to 33 that was never passed.
        segnaVIA(1, 0)
    End Sub

    ''' <summary>
    ''' Sets three entries of the two-dimensional blocato array to 1: columns 9 and 31 in row 0 and
    ''' column 19 in row 1. Nothing here clears an entry, so calling it twice leaves the same state.
    ''' </summary>
    Public Sub schermX3()
        blocato(0, 9) = 1
        blocato(1, 19) = 1 'blocco
        blocato(0, 31) = 1
    End Sub

    ''' <summary>
    ''' Sizes and positions here are in gX and gY units. The Height of 2 on the two horizontal lines
    ''' is the one value that is not scaled.
    ''' </summary>
    Public Sub schermXbora()

        ' Giving the back colour the fore colour and clearing the text leaves a solid block of 10
        ' by 10 units.
        MainForm.piedi(103).BackColor = MainForm.piedi(103).ForeColor
        MainForm.piedi(103).Text = ""

        ' Width and height both use 10 units, so the block is square in pixels only when gX equals
        ' gY. With gX = 2 and gY = 1 it would be 20 by 10.
        MainForm.piedi(103).Width = 10 * gX
        MainForm.piedi(103).Height = 10 * gY


        ' Only Top is set, so piedi(103) keeps whatever Left it already had.
        MainForm.piedi(103).Top = 20 * gY

        ' The hunter control is only resized here. Its position is left as it was.
        MainForm.hunter.Width = 27 * gX
        MainForm.hunter.Height = 18 * gY

        ' All four lines take button 1's ForeColor, so restyling GameForm.bn(1) recolours this
        ' frame too.
        For i = 0 To 3
            MainForm.Line1(i).BackColor = GameForm.bn(1).ForeColor
            MainForm.Line1(i).Text = ""
        Next

        MainForm.Line1(0).Left = 0
        MainForm.Line1(0).Top = 482 * gY
        MainForm.Line1(0).Width = 704 * gX
        MainForm.Line1(0).Height = 2

        MainForm.Line1(1).Left = 0
        MainForm.Line1(1).Top = 485 * gY
        MainForm.Line1(1).Width = 707 * gX
        MainForm.Line1(1).Height = 2

        MainForm.Line1(2).Left = 702 * gX
        MainForm.Line1(2).Top = 0
        MainForm.Line1(2).Width = 1 * gX
        MainForm.Line1(2).Height = 482 * gY

        MainForm.Line1(3).Left = 705 * gX
        MainForm.Line1(3).Top = 0
        MainForm.Line1(3).Width = 1 * gX
        MainForm.Line1(3).Height = 485 * gY

    End Sub
    ''' <summary>
    ''' Choice 1 jumps straight to capanna1, skipping the tiles question in capanna.
    ''' </summary>
    Public Sub ShowStartMenu()

        ' Each bn text is padded with trailing spaces, and the padding is part of the string as
        ' written.
        GameForm.fn(0).Text = "Do any you like..."
        GameForm.bn(0).Text = "Horse riding game             "
        GameForm.bn(1).Text = "First school                        "
        GameForm.bn(2).Text = "Click any of the pictures..."
        GameForm.bn(3).Text = "None                                 "

        ' The second argument is the highest bn index filled above; here it is 3, for bn(0) to
        ' bn(3). Every scene in this module keeps that match, so change it together with the
        ' button list.
        andare(0, 3, 0)
        ' After menu, lettera holds the choice. Every scene here treats 1000 as a request to show
        ' the points and then ask again.
        menu()
        ' A choice with no Case, such as 3 ("None") here, ends the scene with nothing shown.
        Select Case lettera
            Case 0
                ' cuore(10, 10) runs before cavallo(0) here. Other scenes use the same pair in
                ' either order, and viaNUOVA calls cavallo first.
                cuore(10, 10)
                cavallo(0)
            Case 1
                capanna1()

            Case 2
                ' Choice 2 runs anmCUORE and then returns, so the start menu is not shown again
                ' afterwards.
                anmCUORE()
            Case 1000
                mostraPUNTI()
                ' Asking again is a nested call, not a loop. Each retry in this module adds one
                ' call level until some branch returns without recursing.
                ShowStartMenu()
        End Select
    End Sub
    ''' <summary>
    ''' fermaCORRI2 calls this after a correct stopping answer. It closes the horse chain
    ''' fermaCORRI, fermaCORRI2, viaNUOVA.
    ''' </summary>
    Public Sub viaNUOVA()

        GameForm.fn(0).Text = "To turn the horse to the left..."
        GameForm.bn(0).Text = "Lean to the left to go left.                             "
        GameForm.bn(1).Text = "Pull the left rein back, to turn its head left."
        GameForm.bn(2).Text = "Pull the left rein and use your left heel.       "

        andare(0, 2, 0)
        menu()
        Select Case lettera
            Case 0
                ' A wrong pick shows its text through mz2 and then calls viaNUOVA again. That new
                ' call rewrites the same button texts before the next menu.
                mz2("It keeps going straight.")
                viaNUOVA()
            Case 1
                ' Only choice 1 moves on; 0 and 2 ask again.
                cavallo(0)
                cuore(10, 10)
                ' This is the same tag SAImontare uses. Several tags in this module begin with
                ' "0", and that character is part of the string passed on, so keep it when
                ' rewording.
                risultato("", "0horse riding getting on")

            Case 2
                mz2("Those heels get it going faster.")
                viaNUOVA()
            Case 1000
                mostraPUNTI()
                viaNUOVA()
        End Select
    End Sub
    ''' <summary>
    ''' fermaCORRI calls this when testaCROCE() is true. Two right answers and two wrong ones are
    ''' offered, so half the list moves on.
    ''' </summary>
    Public Sub fermaCORRI2()

        GameForm.fn(0).Text = "To stop..."
        GameForm.bn(0).Text = "Keep the heels out, and say, 'Whoa'.                          "
        GameForm.bn(1).Text = "Kick in your heels a bit, and say, 'Whoa'.                 "
        GameForm.bn(2).Text = "Pull the reins back till the horse's head comes back."
        GameForm.bn(3).Text = "Pull the reins back firmly and say, 'Whoa'.               "

        andare(0, 3, 0)
        menu()

        Select Case lettera
            ' Both 2 and 3 count as right and lead on to the turning question.
            Case 2, 3
                ' The accepted answers go through salta rather than mz2. The scene then adds
                ' cuore(10, 10) before the turning question.
                salta("Stopped...")
                cuore(10, 10)
                viaNUOVA()

            Case 0

                mz2("Someone says,'Whoa! Pull back the reins!'")
                fermaCORRI2()
            Case 1
                mz2("Your heels make the horse goes faster.")
                fermaCORRI2()
            Case 1000
                mostraPUNTI()
                fermaCORRI2()
        End Select
    End Sub

    ''' <summary>
    ''' SAImontare (about half the time) and qualeCAVALLO (choice 1) call this, so its right answer
    ''' can lead on to fermaCORRI2 or straight to cavallo(0).
    ''' </summary>
    Public Sub fermaCORRI()

        GameForm.fn(0).Text = "To start the horse..."
        GameForm.bn(0).Text = "Kick in your heels a bit, and say, 'Giddi-up'.   "
        GameForm.bn(1).Text = "Hold the reins high, and say the horse's name."

        andare(0, 1, 0)
        menu()
        Select Case lettera
            Case 0
                cuore(10, 10)
                ' testaCROCE() decides whether the stopping question comes next or the horse scene
                ' starts at once.
                If testaCROCE() Then
                    fermaCORRI2()
                Else
                    cavallo(0)
                End If
            Case 1
                ' Several messages in this module begin with "-1 ". Those characters are passed to
                ' mz2 or risultato as part of the text.
                mz2("-1 Nothing happens.")
                fermaCORRI()
            Case 1000
                mostraPUNTI()
                fermaCORRI()
        End Select
    End Sub
    ''' <summary>
    ''' qualeCAVALLO choice 4 and donne choice 2 call this. Its final risultato uses the same
    ''' "0horse riding getting on" tag that viaNUOVA passes.
    ''' </summary>
    Public Sub SAImontare()

        GameForm.fn(0).Text = "How do you get on?"
        GameForm.bn(0).Text = "Quickly jump up, using both hands                             "
        GameForm.bn(1).Text = "Hold reins firmly, left foot in stirrup and swing over "
        GameForm.bn(2).Text = "Tie reins to a post, left foot in stirrup and swing over"

        andare(0, 2, 0)
        menu()

        Select Case lettera
            Case 0
                mz2("OUCH!!  You fall off.")
                ' For example, picking 0, then 0, then 1 leaves three nested SAImontare calls, and
                ' risultato runs three times as they return. If choice 1 leads on to viaNUOVA's
                ' right answer, that tag is passed once more from inside viaNUOVA.
                SAImontare()
            Case 1
                cuore(10, 10)
                ' Rnd() is in [0, 1), so about half the time the starting question follows;
                ' otherwise the horse scene starts at once.
                If Rnd() < 0.5 Then
                    fermaCORRI()
                Else
                    cavallo(0)
                End If
            Case 2
                mz2("That post stops the horse.")
                SAImontare()
            Case 1000
                mostraPUNTI()
                SAImontare()
        End Select

        ' This sits after the Select, so it runs whichever choice was made, including 1000. It
        ' also runs again in each nested call as the retries return.
        risultato("", "0horse riding getting on")
    End Sub

    ''' <summary>
    ''' Acavallo choice 0 calls this. The five picks lead to three different next steps, and none of
    ''' those steps comes back to this list.
    ''' </summary>
    Public Sub qualeCAVALLO()

        GameForm.fn(0).Text = "You have to choose a horse..."
        GameForm.bn(0).Text = "a crazy one                                      "
        GameForm.bn(1).Text = "fast                                                   "
        GameForm.bn(2).Text = "one that is easy to catch                 "
        GameForm.bn(3).Text = "this horse looks  j-j-j-jumpy!         "
        GameForm.bn(4).Text = "calm or fast, but get on carefully..."

        andare(0, 4, 0)
        menu()
        ' Only 1, 2 and 4 move on, each to a different next step; 0 and 3 ask again.
        Select Case lettera
            Case 1
                fermaCORRI()
            Case 2
                cuore(10, 10)
                cavallo(0)

            Case 0
                mz2("Hey!  Stop mucking about!")
                qualeCAVALLO()
            Case 3
                ' Choice 3 uses salta with a "-1 " text, while choice 0 uses mz2. Both then show
                ' the list again.
                salta("-1 What the...??")
                qualeCAVALLO()
            Case 4
                SAImontare()
            Case 1000
                mostraPUNTI()
                qualeCAVALLO()
        End Select
    End Sub

    ''' <summary>
    ''' ChapterFiveExtra calls this. Choice 0 is the only way on, to qualeCAVALLO.
    ''' </summary>
    Public Sub Acavallo()

        GameForm.fn(0).Text = "Horses.  She was ..."
        GameForm.bn(0).Text = "a very good rider.     "
        GameForm.bn(1).Text = "not bad.                    "
        GameForm.bn(2).Text = "did not ride horses."

        andare(0, 2, 0)
        menu()
        Select Case lettera
            Case 0
                qualeCAVALLO()
            ' Choices 1 and 2 share the same hint and both show the question again.
            Case 1, 2
                mz2("Her grandfather had horses.")
                Acavallo()
            Case 1000
                mostraPUNTI()
                Acavallo()
        End Select
    End Sub

    ''' <summary>
    ''' bambina choice 2 calls this. The scene never passes itself its own name as a tag, and it
    ''' ends after either accepted answer.
    ''' </summary>
    Public Sub nonno()

        GameForm.fn(0).Text = "Mary's grandfather had a special name for her..."
        GameForm.bn(0).Text = "'Merry Mary MacKillop'"
        GameForm.bn(1).Text = "'Precious Thing'            "
        GameForm.bn(2).Text = "'M'                                 "
        GameForm.bn(3).Text = "'Gnothach Miadhail'     "

        andare(0, 3, 0)
        menu()
        Select Case lettera
            Case 0, 2
                mz2("He spoke scottish.")
                nonno()
            ' Both 1 and 3 are accepted, each with its own tag; 0 and 2 ask again.
            Case 1
                ' The text for choice 1 gives the Scottish words and the text for choice 3 gives
                ' their meaning, so each right answer shows the other answer's wording. The tags
                ' differ accordingly.
                risultato("In his scottish 'Gnothach miadhail'", "0friends grandfather precious thing")
            Case 3

                risultato("'Precious' in his scottish.", "0friends grandfather gnothach miadhail")
            Case 1000
                mostraPUNTI()
                nonno()
        End Select
    End Sub

    ''' <summary>
    ''' StartChapterFour calls this last, after vaBORA.
    ''' </summary>
    Public Sub bambina()

        GameForm.fn(0).Text = "Mary is about 8."
        GameForm.bn(0).Text = "her brothers and sisters."
        GameForm.bn(1).Text = "go see the farm animals.   "
        GameForm.bn(2).Text = "go with her grandparents."
        GameForm.bn(3).Text = "help her mother.                "

        andare(0, 3, 0)
        ' Quit(0) is made visible before the menu. This is the only place in this module that sets
        ' its Visible.
        GameForm.Quit(0).Visible = True
        menu()
        ' Only choice 2 goes on to another scene; 0, 1 and 3 end here.
        Select Case lettera
            ' Choice 0 uses mzMENU rather than mz2 and does not ask again.
            Case 0
                mzMENU("She had lots")
            Case 1
                ' Choice 1 passes a text with an empty tag. Most other accepted answers here pass
                ' a non-empty tag.
                risultato("She became a very good rider.", "")
            Case 2
                nonno()
            Case 3
                ' Choice 3 only adds 16 to punti(4), with no message shown.
                punti(4) = punti(4) + 16

            Case 1000
                mostraPUNTI()
                bambina()
        End Select
    End Sub

    ''' <summary>
    ''' StartChapterFour calls this. Only choice 0 moves on, to boraring.
    ''' </summary>
    Public Sub vaBORA()

        GameForm.fn(0).Text = "Mary MacKillop's parents came from..."
        GameForm.bn(0).Text = "Scotland.    << CLICK HERE"
        GameForm.bn(1).Text = "Turkey.       << CLICK HERE"

        andare(0, 1, 0)
        menu()
        Select Case lettera
            Case 0
                boraring()
            Case 1
                mz2(" MAC  is  Scottish.")
                vaBORA()
            Case 1000
                mostraPUNTI()
                vaBORA()
        End Select
    End Sub

    ''' <summary>
    ''' StartChapterSix calls this when testaCROCE() is true. Every info pick except 5 calls the
    ''' scene again, so each item viewed adds one call level. Reading all seven info items before
    ''' going on leaves eight nested calls.
    ''' </summary>
    Public Sub suoreAMICI()

        GameForm.fn(0).Text = "Mary was good friends with her nuns.  She..."
        GameForm.bn(0).Text = "wrote them lots of letters.              "
        GameForm.bn(1).Text = "her letters were...                           "
        GameForm.bn(2).Text = "did very long trips to see them.    "
        GameForm.bn(3).Text = "took time to look after sick nuns."
        GameForm.bn(4).Text = "making lunch for...                         "
        GameForm.bn(5).Text = "'Once she came running with...       "
        GameForm.bn(6).Text = "Nuns felt she...                                 "
        GameForm.bn(7).Text = "go on ...                                             "

        andare(0, 7, 0)
        menu()

        Select Case lettera
            Case 0
                ' Each info item passes a tag starting "friends nuns". Choices 4 and 5 share
                ' "friends nuns lunch".
                risultato("Phones hadn't been invented.", "friends nuns letters")
                suoreAMICI()

            Case 1
                risultato("...friendly and fun.", "friends nuns fun")
                suoreAMICI()
            Case 2
                risultato("They often worked in far away bush areas.", "friends nuns travel")
                ' VApianta runs between the answer and the list being shown again.
                VApianta()
                suoreAMICI()
            Case 3
                risultato("One said, 'Imagine her doing that just for me.'", "friends nuns sickness")
                suoreAMICI()
            Case 4
                risultato("...for nuns going to work.", "friends nuns lunch")
                suoreAMICI()
            Case 5
                ' Unlike its neighbours, choice 5 does not show the list again, so it ends the
                ' scene.
                risultato("...with a big smile, and lunch for us.', one said.", "friends nuns lunch")

            Case 6
                risultato("She was a very good friend of theirs.", "friends nuns love")
                suoreAMICI()
            Case 7
                ' The go-on item leaves only when VAd() returns True; otherwise the list is shown
                ' again. The other "go on" items in this module follow the same pattern.
                If Not VAd() Then
                    suoreAMICI()
                End If
            Case 1000
                mostraPUNTI()
                suoreAMICI()
        End Select
    End Sub

    ''' <summary>
    ''' StartChapterSix calls this when testaCROCE() is false. It reuses suoreAMICI's texts and tags
    ''' one index lower. There is no letters item or lunch-with-a-smile item, so only the go-on item
    ''' at 5 ends the list.
    ''' </summary>
    Public Sub suoreAMICIf()

        GameForm.fn(0).Text = "Mary and her nuns:-   She..."
        GameForm.bn(0).Text = "her letters...                         "
        GameForm.bn(1).Text = "did long trips to see them..."
        GameForm.bn(2).Text = "look after sick nuns.          "
        GameForm.bn(3).Text = "making lunch for...             "
        GameForm.bn(4).Text = "Friend...                               "
        GameForm.bn(5).Text = "go on ...                                "

        andare(0, 5, 0)
        menu()

        Select Case lettera
            Case 0
                risultato("... were friendly and fun.", "friends nuns fun")
                suoreAMICIf()
            Case 1
                risultato("...in far away bush areas.", "friends nuns travel")
                ' As in suoreAMICI, the travel answer runs VApianta before the list returns.
                VApianta()
                suoreAMICIf()
            Case 2
                risultato("One said, 'Imagine her doing that just for me.'", "friends nuns sickness")
                suoreAMICIf()
            Case 3
                risultato("...for nuns going to work.", "friends nuns lunch")
                suoreAMICIf()
            Case 4
                risultato("Mary was a very good friend.", "friends nuns love")
                suoreAMICIf()
            Case 5
                If Not VAd() Then
                    suoreAMICIf()
                End If
            Case 1000
                mostraPUNTI()
                suoreAMICIf()
        End Select
    End Sub

    ''' <summary>
    ''' This is a shorter copy of bibbia2 with the same texts for 0 to 4. The boomerang and go-on
    ''' items sit at 5 and 6 here instead of 8 and 9, so edits must keep both sets of indexes right.
    ''' </summary>
    Public Sub bibbia3()

        GameForm.fn(0).Text = "Mary prayed..."
        GameForm.bn(0).Text = "'I long for you ...             "
        GameForm.bn(1).Text = "'One thing I ask; ...           "
        GameForm.bn(2).Text = "'My heart is longing ...     "
        GameForm.bn(3).Text = "'Only in ...                          "
        GameForm.bn(4).Text = "'Some trust in chariots, ..."

        GameForm.bn(5).Text = ">>   do a boomerang.         "

        GameForm.bn(6).Text = "go on ....                               "

        andare(0, 6, 0)
        menu()

        Select Case lettera
            Case 0
                risultato("...like land without water.  Psalm 62.  (Say  ''SALM 62'')", "prayer psalm 62")
                ' Choice 0 here calls boom2(0), while the same choice in bibbia2 calls boom2(8).
                boom2(0)
                bibbia3()

            Case 1
                ' Choices 1 and 4 differ in tags: choice 1 passes an empty tag, and choice 4
                ' passes "prayer psalm trust in God".
                risultato("...to live in the house of the Lord.  Psalm 26.", "")
                ' With Rnd() in [0, 1), boom2 runs about half the time.
                If Rnd() > 0.5 Then boom2(1)
                bibbia3()
            Case 2
                risultato("...for God, more than the watchman for sunrise.  Psalm 120.", "prayer psalm 120")
                If Rnd() > 0.5 Then boom2(4)
                bibbia3()
            Case 3

                risultato("...God is my soul at rest.  Psalm 61.", "prayer psalm 61")
                boom2(7 + rn(6))
                bibbia3()
            Case 4
                ' For choice 4, mu and boom2 run before risultato. Choices 0 to 3 call risultato
                ' first.
                mu("What's a chariot?@A cart and horses@A cooking pot     ")
                boom2(0)
                risultato("Some trust in chariots, but we trust in God.  Psalm 19.  (Say  ''SALM 19'')", "prayer psalm trust in God")
                bibbia3()

            ' The boomerang choice does not show the list again, so it ends the scene.
            Case 5

                boom2(0)
            Case 6
                If Not VAd() Then
                    bibbia3()
                End If
            Case 1000
                mostraPUNTI()
                bibbia3()
        End Select
    End Sub

    ''' <summary>
    ''' bibbia calls this when testaCROCE() is true. Every Psalm item from 0 to 7 shows the list
    ''' again; only 8 and 9 can end it.
    ''' </summary>
    Public Sub bibbia2()

        GameForm.fn(0).Text = "Mary prayed..."
        GameForm.bn(0).Text = "'I long for you ...             "
        GameForm.bn(1).Text = "'One thing I ask; ...           "
        GameForm.bn(2).Text = "'My heart is longing ...     "
        GameForm.bn(3).Text = "'Only in ...                          "
        GameForm.bn(4).Text = "'Some trust in chariots, ..."
        GameForm.bn(5).Text = "'God is ...                            "
        GameForm.bn(6).Text = "'Put your cares ...              "
        GameForm.bn(7).Text = "'God is the ...                     "
        GameForm.bn(8).Text = ">>   do a boomerang.         "
        GameForm.bn(9).Text = "go on ....                               "

        andare(0, 9, 0)
        menu()

        Select Case lettera
            Case 0
                risultato("...like land without water.  Psalm 62.  (Say  ''SALM 62'')", "prayer psalm 62")
                ' bibbia2 passes 8 here where bibbia3 passes 0. Keep both in mind when changing
                ' the boomerang arguments.
                boom2(8)
                bibbia2()

            Case 1
                risultato("...to live in the house of the Lord.  Psalm 26.", "")
                If Rnd() > 0.5 Then boom2(1)
                bibbia2()
            Case 2
                risultato("...for God, more than the watchman for sunrise.  Psalm 120.", "prayer psalm 120")
                If Rnd() > 0.5 Then boom2(4)
                bibbia2()
            Case 3

                risultato("...God is my soul at rest.  Psalm 61.", "prayer psalm 61")
                boom2(7 + rn(6))
                bibbia2()
            Case 4
                mu("What's a chariot?@A cart and horses@A cooking pot     ")
                boom2(0)
                risultato("Some trust in chariots, but we trust in God.  Psalm 19.  (Say  ''SALM 19'')", "prayer psalm trust in God")
                bibbia2()

            Case 5
                ' Choice 5 runs boom2 before risultato, unlike choices 0 to 3, and passes an empty
                ' tag.
                boom2(7 + rn(6))
                risultato("...a shield, for all who turn to him.  Psalm 17.", "")
                bibbia2()
            Case 6
                risultato("...in God's hands, and he will support you.  Psalm 54.", "prayer psalm 54")
                ' Rnd() > 0.4 is true about 60% of the time.
                If Rnd() > 0.4 Then boom2(6)
                bibbia2()
            Case 7
                ' Choice 7 calls no boom2 at all, so it goes straight from the answer back to the
                ' list.
                risultato("...rock where I am safe.  Psalm 17.  (Say  ''SALM 17'')", "prayer psalm 17")

                bibbia2()

            Case 8

                boom2(0)

            Case 9
                If Not VAd() Then
                    bibbia2()
                End If
            Case 1000
                mostraPUNTI()
                bibbia2()
        End Select
    End Sub
    ''' <summary>
    ''' pregare choice 1 calls this. Each pass through choice 1 makes a fresh testaCROCE() call, so
    ''' the long or short list is chosen anew.
    ''' </summary>
    Public Sub bibbia()

        GameForm.fn(0).Text = "To say ''PSALM'', you say..."
        GameForm.bn(0).Text = "'' PALM ''"
        GameForm.bn(1).Text = "'' SALM ''"

        andare(0, 1, 0)
        menu()

        Select Case lettera
            Case 0
                mz2("Starts with ''S''...")
                bibbia()
            Case 1
                ' testaCROCE() picks the long list (bibbia2) or the short one (bibbia3).
                If testaCROCE() Then
                    bibbia2()
                Else
                    bibbia3()
                End If


            Case 1000
                mostraPUNTI()
                bibbia()
        End Select
    End Sub

    ''' <summary>
    ''' ChapterFiveExtra calls this. ShowStartMenu choice 1 skips it and enters at capanna1.
    ''' </summary>
    Public Sub capanna()

        GameForm.fn(0).Text = "A picture of her first school.   The tiles are:-"
        GameForm.bn(0).Text = "Stone or clay."
        GameForm.bn(1).Text = "Grass.             "
        GameForm.bn(2).Text = "Wood.             "

        ' The capanna scenes pass 500 as andare's first argument, where every other scene in this
        ' module passes 0.
        andare(500, 2, 0)
        menu()
        Select Case lettera
            Case 0, 1
                mz2("Blocks of wood were split to make tiles.")
                capanna()
            Case 2 'WOOD
                ' The tags in this chain all start "first school," so one is passed for each of
                ' the three right answers.
                risultato("", "first school, wood tiles")
                capanna1()
            Case 1000
                mostraPUNTI()
                capanna()
        End Select
    End Sub
    ''' <summary>
    ''' capanna and ShowStartMenu both call this. Its right answer leads to capanna2.
    ''' </summary>
    Public Sub capanna1()

        GameForm.fn(0).Text = "It used be a..."
        GameForm.bn(0).Text = "house. "
        GameForm.bn(1).Text = "stable."
        GameForm.bn(2).Text = "shop.   "

        andare(500, 2, 0)
        menu()
        Select Case lettera
            Case 0

                mz2("No-one could live in that.")
                capanna1()
            Case 1

                risultato("", "first school, from a stable")
                capanna2()
            Case 2
                mz2("Shops had better places.")
                capanna1()
            Case 1000
                mostraPUNTI()
                capanna1()
        End Select
    End Sub
    ''' <summary>
    ''' capanna1 choice 1 calls this. Choices 0 and 2 ask again, each with its own hint.
    ''' </summary>
    Public Sub capanna2()
        GameForm.fn(0).Text = "The walls are..."
        GameForm.bn(0).Text = "rough logs lying across-ways."
        GameForm.bn(1).Text = "rough logs up and down.        "
        GameForm.bn(2).Text = "rusty iron.                              "
        andare(500, 2, 0)
        menu()
        Select Case lettera
            Case 0
                mz2("-1 Not across.")
                capanna2()
            ' This right answer ends the chain capanna, capanna1, capanna2.
            Case 1

                risultato("", "first school, slab walls")
            Case 2
                mz2("Iron on houses not invented yet.")
                capanna2()
            Case 1000
                mostraPUNTI()
                capanna2()
        End Select
    End Sub

    ''' <summary>
    ''' ChapterSixExtra and ChapterSevenEnd both call this. Choice 0 passes the same "poor homeless"
    ''' tag as povertA and povertA2 choice 0, with nearly the same text.
    ''' </summary>
    Public Sub scrivere()

        GameForm.fn(0).Text = "-1 In those days people wrote lots of letters. Mary wrote,"
        GameForm.bn(0).Text = "'Never see a need without doing something about it.'"
        GameForm.bn(1).Text = "'When I pray God is there near me, with his love.'    "
        GameForm.bn(2).Text = "'Our good God...'                                                         "

        andare(0, 2, 0)
        menu()
        ' Every choice is accepted and ends the scene; only 1000 asks again.
        Select Case lettera
            Case 0
                risultato("For example she started a home for any homeless people.", "poor homeless")
            Case 1
                risultato("She often knelt in the church.", "prayer God's love")
            Case 2
                risultato("She often said good things about people too.", "friends any")
            Case 1000
                mostraPUNTI()
                scrivere()

        End Select
    End Sub

    ''' <summary>
    ''' ripette choice 4 calls this, so it runs only on the testaCROCE() branch of ripette.
    ''' </summary>
    Public Sub amiciDIFFERENTI()
        GameForm.fn(0).Text = "-1 Most had no friends from different churches,  but Mary had friends..."
        GameForm.bn(0).Text = "with protestants.    "
        GameForm.bn(1).Text = "with Jewish people."
        GameForm.bn(2).Text = "the people she met."
        andare(0, 2, 0)
        menu()
        ' As in scrivere, every choice ends the scene.
        Select Case lettera
            Case 0
                risultato("Some protestant friends made a big donation.", "friends protestants")
            Case 1
                risultato("A Jewish friend stood up for her when she was attacked.", "friends jewish")
            Case 2
                ' Only choice 2 uses a tag starting "0". The other two tags here have no leading
                ' "0".
                risultato("She talked and shared.", "0friends sharing")
            Case 1000
                mostraPUNTI()
                amiciDIFFERENTI()

        End Select
    End Sub

    ''' <summary>
    ''' ripette choice 2 (most of the time) and the end of ChapterSixExtra call this. Its right
    ''' answer leads on to bibbia.
    ''' </summary>
    Public Sub pregare()

        GameForm.fn(0).Text = "Mary's prayer was often ..."
        GameForm.bn(0).Text = "going over every mistake she made.                 "
        GameForm.bn(1).Text = "knowing the love in the heart of Jesus for her."
        GameForm.bn(2).Text = "mostly remembering all the things to ask for.  "

        andare(0, 2, 0)
        menu()
        Select Case lettera
            Case 0
                mz2("Not so much of that.")
                pregare()

            Case 1
                risultato("", "0prayer Jesus and me")
                bibbia()
            Case 2
                mz2("-1 Not too much.")
                pregare()
            Case 1000
                mostraPUNTI()
                pregare()
        End Select
    End Sub

    ''' <summary>
    ''' fn(0) gets a single space here, as in prima2, nuoveSUORE and ridere, instead of the empty
    ''' string used in espell2, grigi and VoiceScene. oroCITTA and ChapterSixExtra both call this.
    ''' </summary>
    Public Sub stipendi()

        GameForm.fn(0).Text = " "
        GameForm.bn(0).Text = "They found lots of gold.              "
        GameForm.bn(1).Text = "Most just got enough to live on."
        GameForm.bn(2).Text = "Most starved.                              "

        andare(0, 2, 0)
        menu()
        Select Case lettera
            Case 0

                mz2("Only a few found much gold.")
                stipendi()
            Case 1
                ' cuore(10, 10) runs before risultato for the one accepted answer.
                cuore(10, 10)
                risultato("Mary's nuns helped.", "0gold rushes, low earnings")
            Case 2
                mz2("It wasn't that bad.")
                stipendi()

            Case 1000
                mostraPUNTI()
                stipendi()
        End Select
    End Sub

    ''' <summary>
    ''' oroCORRE choice 0 calls this. Its right answer goes on to stipendi, so the chain is
    ''' oroCORRE, oroCITTA, stipendi.
    ''' </summary>
    Public Sub oroCITTA()

        GameForm.fn(0).Text = "Gold rushes were..."
        GameForm.bn(0).Text = "Huge crowds came from overseas."
        GameForm.bn(1).Text = "Lots of aborigines came.               "
        GameForm.bn(2).Text = "6000 came by ship.                         "

        andare(0, 2, 0)
        menu()
        Select Case lettera
            Case 0

                risultato("", "0gold rushes, from overseas")
                stipendi()
            Case 1

                mz2("They weren't allowed.")
                oroCITTA()
            Case 2
                mz2("Many more than 6000.")
                oroCITTA()
            Case 1000
                mostraPUNTI()
                oroCITTA()
        End Select
    End Sub

    ''' <summary>
    ''' Starts the gold chain. Its right answer passes the "0gold rushes, 1850s-1870s" tag that the
    ''' first mu string in ChapterSixExtra also ends with.
    ''' </summary>
    Public Sub oroCORRE()

        GameForm.fn(0).Text = "Gold rushes were..."
        GameForm.bn(0).Text = "1850s  to   1870s           "
        GameForm.bn(1).Text = "1980s  to   2002             "
        GameForm.bn(2).Text = "1770 and Captain Cook"

        andare(0, 2, 0)
        menu()
        Select Case lettera
            Case 0

                risultato("", "0gold rushes, 1850s-1870s")
                oroCITTA()
            Case 1

                ' Wrong answers in this scene go through risultato with an empty tag rather than
                ' through mz2.
                risultato("That's too late.", "")
                oroCORRE()
            Case 2
                risultato("It was all aborigines then.", "")
                oroCORRE()
            Case 1000
                mostraPUNTI()
                oroCORRE()
        End Select
    End Sub



    ''' <summary>
    ''' oroARGENTO, povertA and povertA2 call this. When it returns into one of the lists, that list
    ''' calls itself again, which rewrites fn(0) and the bn texts that this scene replaced.
    ''' </summary>
    Public Sub doveANDATE()

        GameForm.fn(0).Text = "Where did Mary and her nuns go?"
        GameForm.bn(0).Text = "Often to places way out bush."
        GameForm.bn(1).Text = "Mostly to the large towns.     "

        andare(0, 1, 0)
        menu()
        Select Case lettera

            Case 0
                ' The accepted answer ends the scene. The caller's next step then decides what the
                ' player sees.
                risultato("Yes, they needed churches and schools.", "0poor out bush")

            Case 1
                mz2("There were schools there already.")
                doveANDATE()
            Case 1000
                mostraPUNTI()
                doveANDATE()

        End Select
    End Sub
    ''' <summary>
    ''' trovaLAVORO choice 1 calls this. Three of its five picks give the same result.
    ''' </summary>
    Public Sub oroARGENTO()

        GameForm.fn(0).Text = "It was a long way out in the bush.  They did..."
        GameForm.bn(0).Text = "gold mining.                                           "
        GameForm.bn(1).Text = "silver mining.                                         "
        GameForm.bn(2).Text = "jobs on sheep stations.                         "
        GameForm.bn(3).Text = "cotton farming's worth a lot of money."
        GameForm.bn(4).Text = "farming.                                                  "

        andare(0, 4, 0)
        menu()
        ' Choices 0, 2 and 4 all lead to doveANDATE. Choices 1 and 3 ask again, with 3 going
        ' through mz rather than mz2.
        Select Case lettera
            Case 1
                mz2("Silver is rare in Australia.")
                oroARGENTO()
            Case 0
                doveANDATE()

            Case 2
                doveANDATE()
            Case 3

                ' mz is a different routine from the mz2 used for the other wrong answer in this
                ' scene.
                mz("But cotton does not grow easily in Australia")
                oroARGENTO()
            Case 4
                doveANDATE()

            Case 1000
                mostraPUNTI()
                oroARGENTO()
        End Select
    End Sub

    ''' <summary>
    ''' ChapterSixExtra calls this after scrivere. The only way on is choice 1, to oroARGENTO.
    ''' </summary>
    Public Sub trovaLAVORO()

        GameForm.fn(0).Text = "To find work in the 1800s, people..."
        GameForm.bn(0).Text = "looked around the cities."
        GameForm.bn(1).Text = "went mining or farming.  "

        andare(0, 1, 0)
        menu()
        Select Case lettera
            Case 0
                mz2("Only a few jobs there.")
                trovaLAVORO()
            Case 1
                oroARGENTO()

            Case 1000
                mostraPUNTI()
                trovaLAVORO()
        End Select
    End Sub

    ''' <summary>
    ''' StartChapterSix calls this first. The two mu calls and espell2 run in order with no choice
    ''' between them.
    ''' </summary>
    Public Sub espell1()
        ' These strings use "@" to separate the question from its answers.
        mu("(LOOK AT PICTURE)  She started in...@South Australia@Sydney             @Brisbane          ")
        mu("The job was...@big    @small")
        espell2()
    End Sub

    Public Sub espell2()
        ' mu runs before the menu on every entry, so a wrong answer below repeats this question
        ' too.
        mu("A big job is...@hard       @not hard")

        ' fn(0) is left empty, so the prompt for these two buttons comes only from the mu call
        ' above.
        GameForm.fn(0).Text = ""
        GameForm.bn(0).Text = "ALL liked her.     "
        GameForm.bn(1).Text = "A boss hated her."
        andare(0, 1, 0)
        menu()

        Select Case lettera
            Case 0
                mz2("Some were very bossy.")
                espell2()
            Case 1
                espellere()
            Case 1000
                mostraPUNTI()
                espell2()
        End Select
    End Sub

    ''' <summary>
    ''' espell2 choice 1 calls this. It has no menu of its own and ends with a tag and an empty
    ''' text.
    ''' </summary>
    Public Sub espellere()

        mu("These got her...@thrown out of the church@sent out bush                   ")
        mu("She was@still kind to them@not kind to them ")
        risultato("", "thrown out of church")
    End Sub

    ''' <summary>
    ''' StartChapterSeven calls this. Choice 2 sends the player into the horse chain through
    ''' SAImontare.
    ''' </summary>
    Public Sub donne()

        GameForm.fn(0).Text = "-1 In the 1800s, women were not allowed to do what Mary did."
        GameForm.bn(0).Text = "travelling on her own.                       "
        GameForm.bn(1).Text = "being in charge of important things."
        GameForm.bn(2).Text = "skilful horseriding.                            "

        andare(0, 2, 0)
        menu()
        Select Case lettera
            Case 0

                ' This tag begins "0woman leader" while choice 1 passes "woman leader". The two
                ' differ only by the leading "0".
                risultato("She did a lot of travelling to see the nuns in distant places.", "0woman leader")
            Case 1

                risultato("Mary and her nuns were making important decisions, and a leader said, 'What can a group of women do?'", "woman leader")
            Case 2
                SAImontare()


            Case 1000
                mostraPUNTI()
                donne()
        End Select
    End Sub

    ''' <summary>
    ''' StartChapterSeven calls this after donne. Every accepted answer leads to SailScene.
    ''' </summary>
    Public Sub Roma()

        GameForm.fn(0).Text = "She had to sail to Rome, to get the pope to help her nuns.   She ..."
        GameForm.bn(0).Text = "went alone."
        GameForm.bn(1).Text = "waited till someone could go with her."
        GameForm.bn(2).Text = "went by herself, and said she was a widow."

        andare(0, 2, 0)
        menu()
        Select Case lettera
            Case 0
                SailScene()
            Case 1
                mz2("There was only money for one to go.")
                Roma()
            ' Choices 0 and 2 both lead to SailScene, with 2 showing a message first; choice 1
            ' asks again.
            Case 2
                mzMENU("..because a lady going alone was not normal, and Rome was in a war area.")
                SailScene()

            Case 1000
                mostraPUNTI()
                Roma()
        End Select
    End Sub
    ''' <summary>
    ''' stalla calls this, and its route in can come from perPOVERI or from primaSCU. Each info item
    ''' shows the list again; only the go-on item can end it.
    ''' </summary>
    Public Sub primaSCUOLA2()

        GameForm.fn(0).Text = "She starts her first work..."
        GameForm.bn(0).Text = "An old stable for a school.                        "
        GameForm.bn(1).Text = "Her brother...                                    "
        GameForm.bn(2).Text = "Father Woods set up the school with her."
        GameForm.bn(3).Text = "Her sisters came and taught with her.     "
        GameForm.bn(4).Text = "The children...                                            "
        GameForm.bn(5).Text = "go on ...                                                       "

        andare(0, 5, 0)
        menu()

        Select Case lettera
            Case 0
                ' Each info tag here names a different friend or topic. Choice 4 passes an empty
                ' tag.
                risultato("The stable cost nothing.", "friends farmer first school")
                primaSCUOLA2()


            Case 1
                risultato("...made a good floor.", "friends brother carpentry")
                ' The extra walls question is asked only when testaCROCE() is true.
                If testaCROCE() Then
                    mu("The walls were...@split logs  @rusty iron@ @Iron on houses invented later.")
                End If
                primaSCUOLA2()

            Case 2
                risultato("He and Mary started the first free schools.", "friends Father Woods free schools")
                primaSCUOLA2()

            ' scherzi may return at once when its joke check matches, which brings this list
            ' straight back.
            Case 3
                scherzi()
                primaSCUOLA2()

            Case 4
                risultato("... about 30 children.", "")
                primaSCUOLA2()

            Case 5
                If Not VAd() Then
                    primaSCUOLA2()
                End If

            Case 1000
                mostraPUNTI()
                primaSCUOLA2()
        End Select
    End Sub
    ''' <summary>
    ''' povertA choices 4 and 5 and ripette choice 1 call this. Choices 0 to 2 show the list again,
    ''' while 3 and 4 end it after their answer.
    ''' </summary>
    Public Sub povert1()

        GameForm.fn(0).Text = "Lived poor...                           "
        GameForm.bn(0).Text = "keen on love and prayer and..."
        GameForm.bn(1).Text = "to be like...                              "
        GameForm.bn(2).Text = "her nuns...                                "
        GameForm.bn(3).Text = "help the...                                "
        GameForm.bn(4).Text = "today we waste                        "

        GameForm.bn(5).Text = "go on ...                                     "

        andare(0, 5, 0)
        menu()

        Select Case lettera
            Case 0
                risultato("...no time left for riches.", "lived poor")
                povert1()


            Case 1
                risultato("...Jesus.", "lived poor Jesus")
                povert1()
            Case 2
                risultato("...owned very little.", "lived poor together")
                povert1()

            Case 3
                ' Choice 3 passes an empty tag and, like choice 4, does not show the list again.
                risultato("...help the environment.", "")

            Case 4
                risultato("...we waste too much.", "lived poor but we waste")

            Case 5

                If Not VAd() Then
                    povert1()
                End If
                ' This runs after the VAd() check whatever VAd() returned, including after a
                ' nested povert1 returns, so choosing 5 always ends this branch by setting vaN to
                ' 9.
                vaN = 9
            Case 1000
                mostraPUNTI()
                povert1()
        End Select
    End Sub

    ''' <summary>
    ''' nuoveSUORE calls this when testaCROCE() is true. Most items return to the list, and choices
    ''' 4 and 5 leave through povert1.
    ''' </summary>
    Public Sub povertA()
        GameForm.fn(0).Text = "They..."
        GameForm.bn(0).Text = "...ran a house for the homeless.                                           "
        GameForm.bn(1).Text = "...a place for women in trouble with the law.                    "
        GameForm.bn(2).Text = "...had the first free schools.  No fees if you couldn't pay."
        GameForm.bn(3).Text = "At school no special classes for the rich.                           "

        GameForm.bn(4).Text = "The nuns' rule was, 'Don't own anything.'                         "
        GameForm.bn(5).Text = "The nuns lived on donations.                                                "
        GameForm.bn(6).Text = "Went door to door asking for help                                       "
        GameForm.bn(7).Text = "go on ...                                                                                   "

        andare(0, 7, 0)
        menu()

        Select Case lettera
            Case 0
                risultato("It was a home for any homeless people.", "poor homeless")
                povertA()


            Case 1
                risultato("It was a special house.", "poor homeless women")
                povertA()
            Case 2

                risultato("Mary was a caring teacher.", "poor free schools")
                ' doveANDATE runs before this list is shown again.
                doveANDATE()
                povertA()
            Case 3
                risultato("Most schools had a section for the rich.", "poor all equal")
                povertA()


            ' Choices 4 and 5 hand over to povert1 and do not come back to this list.
            Case 4, 5
                povert1()
            Case 6
                risultato("For them and the poor.", "nuns poverty begging")
                povertA()

            Case 7
                If Not VAd() Then
                    povertA()
                End If

            Case 1000
                mostraPUNTI()
                povertA()
        End Select
    End Sub

    ''' <summary>
    ''' Roma calls this after choice 0 or 2.
    ''' </summary>
    Public Sub SailScene()
        GameForm.fn(0).Text = "At sea a big storm was on its way.  The captain..."
        GameForm.bn(0).Text = "just kept sailing."
        GameForm.bn(1).Text = "took in the sails."

        andare(0, 1, 0)
        menu()
        ' Choice 1 (taking in the sails) has no Case and ends the scene; 0 asks again.
        Select Case lettera
            Case 0
                mz("The wind is starting to push the ship over.")
                SailScene()

            Case 1000
                mostraPUNTI()
                SailScene()
        End Select
    End Sub
    ''' <summary>
    ''' ripette calls this when testaCROCE() is false. Its tags start with "0", while the matching
    ''' tags in ripette's long list mostly do not.
    ''' </summary>
    Public Sub ripette2()
        GameForm.fn(0).Text = "-1 She..."
        GameForm.bn(0).Text = "helped the poor.            "
        GameForm.bn(1).Text = "had many good friends."
        GameForm.bn(2).Text = "lived poor.                    "

        andare(0, 2, 0)

        menu()
        Select Case lettera
            Case 0
                risultato("Her and her nuns.", "0poor helped")


            Case 1
                risultato("", "0lots of friends")
            Case 2
                risultato("Like Jesus.", "0lived poor")
            Case 1000
                mostraPUNTI()
                ripette2()


        End Select
    End Sub
    ''' <summary>
    ''' ChapterFiveExtra and ChapterSevenEnd call this.
    ''' </summary>
    Public Sub ripette()
        ' When testaCROCE() is true the five-item list is shown; otherwise the three-item ripette2
        ' runs.
        If testaCROCE() Then
            GameForm.fn(0).Text = "-1 Did all of these ..."
            GameForm.bn(0).Text = "helped the poor.                                         "
            GameForm.bn(1).Text = "lived poor                                                   "
            GameForm.bn(2).Text = "prayed (and God is near with his love)     "
            GameForm.bn(3).Text = "never saw a needy person without doing..."
            GameForm.bn(4).Text = "made friends that others did not.               "

            andare(0, 4, 0)

            menu()
            Select Case lettera
                Case 0
                    ' This tag is "poor helped", while ripette2 passes "0poor helped" for the same
                    ' answer.
                    risultato("Her and her nuns.", "poor helped")


                Case 1
                    povert1()

                Case 2
                    ' Rnd() < 0.8 leads to pregare about 80% of the time; otherwise this choice
                    ' just ends the scene.
                    If Rnd() < 0.8 Then pregare()
                Case 3
                    risultato("...something about it.", "0poor any")


                Case 4


                    amiciDIFFERENTI()
                Case 1000
                    mostraPUNTI()
                    ' The retry calls ripette again, which runs testaCROCE() again, so after
                    ' viewing the points the player may get ripette2 instead of this list.
                    ripette()
            End Select
        Else
            ripette2()
        End If
    End Sub
    ''' <summary>
    ''' nuoveSUORE calls this when testaCROCE() is false. It is a five-item form of povertA, with no
    ''' way into povert1.
    ''' </summary>
    Public Sub povertA2()

        GameForm.fn(0).Text = "They..."
        GameForm.bn(0).Text = "... house for the homeless.             "
        GameForm.bn(1).Text = "...free schools for poor.                "
        GameForm.bn(2).Text = "... no classes for the rich.           "
        GameForm.bn(3).Text = "The nuns asked for food and help. "

        GameForm.bn(4).Text = "go on ...                                               "

        andare(0, 4, 0)
        menu()

        Select Case lettera
            Case 0
                risultato("...for any homeless.", "poor homeless")
                povertA2()


            Case 1

                risultato("Mary was a caring teacher.", "poor free schools")
                ' Choices 1 and 2 both run doveANDATE before the list returns. In povertA only the
                ' free-schools item does that.
                doveANDATE()
                povertA2()
            Case 2
                risultato("Other schools had parts for the rich.", "poor all equal")
                doveANDATE()
                povertA2()
            Case 3

                risultato("They went from door to door asking for help.", "nuns begging")
                povertA2()

            Case 4
                If Not VAd() Then
                    povertA2()
                End If

            Case 1000
                mostraPUNTI()
                povertA2()
        End Select
    End Sub
    ''' <summary>
    ''' scherzi choice 2 calls this. Every tag here contains "jokes", which is what scherzi later
    ''' looks for in ultimo6.
    ''' </summary>
    Public Sub altriScherzi()

        GameForm.fn(0).Text = "Some jokes..."
        GameForm.bn(0).Text = "What drink do frogs drink?                 "
        GameForm.bn(1).Text = "Where does a kangaroo go if it's sick?"
        GameForm.bn(2).Text = "Why do birds fly south for winter?      "
        GameForm.bn(3).Text = "Where do cows go for fun?                 "
        GameForm.bn(4).Text = "Where else do cows go?                      "
        GameForm.bn(5).Text = "go on ...                                                 "

        andare(0, 5, 0)
        menu()

        Select Case lettera
            Case 0
                risultato("CROAK-a-cola!", "friends sisters jokes CROAK-a-cola")
                altriScherzi()

            Case 1
                risultato("...to the HOPital!", "friends sisters jokes HOPital")
                altriScherzi()
            Case 2
                ' This tag contains a comma before "Birds". The check in scherzi still matches it
                ' because it contains "jokes".
                risultato("It's too far to walk!", "friends sisters jokes ,Birds fly")
                altriScherzi()
            Case 3
                risultato("To the  MOO-vies!", "friends sisters jokes MOO-vies")
                altriScherzi()
            Case 4
                risultato("To the  MOO-seum!", "friends sisters jokes MOO-seum")
                altriScherzi()
            Case 5
                If Not VAd() Then
                    altriScherzi()
                End If
                ' As in povert1, vaN is set to 9 after the check, whatever VAd() returned.
                vaN = 9
            Case 1000
                mostraPUNTI()
                altriScherzi()
        End Select
    End Sub
    ''' <summary>
    ''' Skips the whole scene when any of ultimo6(2) to ultimo6(6) contains "joke". The tags this
    ''' scene and altriScherzi pass to risultato all contain "jokes", so renaming those tags changes
    ''' when this check matches.
    ''' </summary>
    Public Sub scherzi()
        ' Joins ultimo6(2) to ultimo6(6), each with a leading space. For example, five empty
        ' entries give five spaces and no match.
        s = ""
        For j = 2 To 6
            s = s & " " & ultimo6(j)
        Next

        ' -1 means no match, and any position holding "joke" sets it to 0. The test is
        ' case-sensitive, so "Joke" does not count.
        i = -1
        ' Near the end of s, Mid returns fewer than four characters, which never equal "joke", so
        ' scanning to Len(s) is within bounds.
        For j = 1 To Len(s)
            If Mid(s, j, 4) = "joke" Then i = 0
        Next
        ' Once i is 0 no later step resets it. For example, with ultimo6(4) = "friends sisters
        ' jokes" and the others empty, s has three spaces before "friends", and Mid(s, 20, 4) is
        ' "joke".
        If i = 0 Then Exit Sub

        GameForm.fn(0).Text = "Her sisters played jokes on the new Sister Mary...                                             "
        GameForm.bn(0).Text = "There were snakes, so they put a pretend snake in her bed.              "
        GameForm.bn(1).Text = "Annie put on a disguise and snuck up on her while she was praying."
        GameForm.bn(2).Text = "Other jokes.                                                                                           "

        andare(0, 2, 0)
        menu()

        Select Case lettera
            Case 0
                ' Choices 0 and 1 pass the same "friends sisters jokes" tag and end the scene.
                risultato("It gave her quite a scare!", "friends sisters jokes")

            Case 1
                risultato("Then she tapped Mary with a stick.", "friends sisters jokes")
            Case 2
                altriScherzi()
                ' The extra question comes only after altriScherzi has returned, and only when
                ' testaCROCE() is true.
                If testaCROCE() Then mu("Her sisters were...@joking with her.@testing her.       ")

            Case 1000
                mostraPUNTI()
                scherzi()
        End Select
    End Sub

    ''' <summary>
    ''' Only choice 2 moves on, to stalla. The other two answers show a "-1 " hint and ask again.
    ''' </summary>
    Public Sub perPOVERI()

        GameForm.fn(0).Text = "Her first work was ..."
        GameForm.bn(0).Text = "for the well off.           "
        GameForm.bn(1).Text = "for the not so well off."
        GameForm.bn(2).Text = "for the poor.                "


        andare(0, 2, 0)
        menu()
        Select Case lettera
            Case 0
                mz2("-1 For the poor.")
                perPOVERI()
            Case 1

                mz2("-1 For the needy.")
                perPOVERI()

            Case 2


                stalla()
            Case 1000
                mostraPUNTI()
                perPOVERI()
        End Select
    End Sub

    ''' <summary>
    ''' Both routes into the first-school list, from perPOVERI and from primaSCU, pass through this
    ''' question first.
    ''' </summary>
    Public Sub stalla()
        mu("What is a stable?@A shed for animals@A shed for tools    ")

        primaSCUOLA2()
    End Sub

    ''' <summary>
    ''' primaSCUOLA choice 0 calls this.
    ''' </summary>
    Public Sub primaSCU()

        GameForm.fn(0).Text = "What is a nun?"
        GameForm.bn(0).Text = "Teacher                     "
        GameForm.bn(1).Text = "Lady church worker"

        andare(0, 1, 0)
        menu()
        Select Case lettera
            Case 0

                mz2("For the church.")
                primaSCU()
            Case 1
                ' This asks the same question as perPOVERI, as an mu string, before going to
                ' stalla.
                mu("Her first work was ...@for the poor.                @for the well off.           @for the not so well off.")
                stalla()
            Case 1000
                mostraPUNTI()
                primaSCU()
        End Select
    End Sub

    ''' <summary>
    ''' StartChapterFive calls this right after tuo. The only way on is choice 0, to primaSCU.
    ''' </summary>
    Public Sub primaSCUOLA()

        GameForm.fn(0).Text = "Look at picture  ->>"
        GameForm.bn(0).Text = "Mary became a nun.     "
        GameForm.bn(1).Text = "Mary never was a nun."

        andare(0, 1, 0)
        menu()

        Select Case lettera
            Case 0

                primaSCU()
            Case 1

                mz2("Now she was a nun.")
                primaSCUOLA()
            Case 1000
                mostraPUNTI()
                primaSCUOLA()
        End Select
    End Sub

    ''' <summary>
    ''' prima choice 1 calls this. Its right answer passes the same "0poor free schools" tag text
    ''' used with and without the "0" by povertA and povertA2.
    ''' </summary>
    Public Sub prima2()

        GameForm.fn(0).Text = " "
        GameForm.bn(0).Text = "For all,  even if poor."
        GameForm.bn(1).Text = "Just for the poor.        "

        andare(0, 1, 0)
        menu()
        Select Case lettera
            Case 0

                risultato("", "0poor free schools")
            Case 1

                mz2("-1 For all.")
                prima2()
            Case 1000
                mostraPUNTI()
                prima2()
        End Select
    End Sub

    ''' <summary>
    ''' ChapterSevenEnd calls this whether or not testaCROCE() was true there.
    ''' </summary>
    Public Sub prima()

        GameForm.fn(0).Text = "Mary..."
        GameForm.bn(0).Text = "invented the first schools.        "
        GameForm.bn(1).Text = "started the first schools for all."

        andare(0, 1, 0)
        menu()
        Select Case lettera
            Case 0
                mz2("There were schools already.")
                prima()
            Case 1

                prima2()
            Case 1000
                mostraPUNTI()
                prima()
        End Select
    End Sub

    ''' <summary>
    ''' deveSUORA choices 0 and 2 call this. Each job item shows the list again; only the go-on item
    ''' can end it.
    ''' </summary>
    Public Sub lavori()

        GameForm.fn(0).Text = "Mary did all of these jobs."
        GameForm.bn(0).Text = "shop lady                        "
        GameForm.bn(1).Text = "governess                        "
        GameForm.bn(2).Text = "working with her sisters"
        GameForm.bn(3).Text = "teacher                            "
        GameForm.bn(4).Text = "the family at home          "
        GameForm.bn(5).Text = "go on ...                            "

        andare(0, 5, 0)
        menu()
        Select Case lettera
            Case 0
                risultato("This was a good wage for her family.", "work shop assistant")
                lavori()

            Case 1
                risultato("A governess taught children at home.", "work governess")
                lavori()

            Case 2
                risultato("Annie and Lexie also taught.", "work sisters")
                lavori()
            Case 3
                risultato("Her pay helped her family.", "work teacher")
                lavori()
            Case 4
                risultato("Her sisters took over later.", "work home")
                lavori()
            Case 5
                If Not VAd() Then
                    lavori()

                End If
            Case 1000
                mostraPUNTI()
                lavori()
        End Select
    End Sub

    ''' <summary>
    ''' ChapterFourExtra calls this when testaCROCE() is true.
    ''' </summary>
    Public Sub deveSUORA()

        GameForm.fn(0).Text = "Mary wanted to be a nun.  She..."
        GameForm.bn(0).Text = "Did that later.  Her family needed her.                      "
        GameForm.bn(1).Text = "Check on Father Woods' ideas.                                   "
        GameForm.bn(2).Text = "Help her family first, then work with Father Woods."
        GameForm.bn(3).Text = "Look for nuns that she could join.                              "

        andare(0, 3, 0)
        menu()
        ' Choices 0 and 2 both go on to lavori.
        Select Case lettera
            Case 0
                lavori()

            Case 1
                mz2("Yes, but she had to help her family first.")
                deveSUORA()
            ' Case 3 is written before Case 2. The order has no effect because each value appears
            ' in only one Case.
            Case 3
                mz2("She had to help her family first.")
                deveSUORA()
            Case 2
                lavori()
            Case 1000

                mostraPUNTI()
                deveSUORA()
        End Select
    End Sub

    ''' <summary>
    ''' StartChapterFive calls this last, after aiutano.
    ''' </summary>
    Public Sub nuoveSUORE()

        GameForm.fn(0).Text = " "
        GameForm.bn(0).Text = "They became nuns.              "
        GameForm.bn(1).Text = "They did not become nuns."

        andare(0, 1, 0)
        menu()
        Select Case lettera
            Case 0
                ' testaCROCE() picks povertA (eight items) or povertA2 (five items).
                If testaCROCE() Then
                    ' This is the same two-visibility test as StartChapterSix, with the same -50
                    ' arguments. ChapterSevenEnd uses -38 and also tells the player.
                    If GameForm.cuore(1).Visible And GameForm.fame(1).Visible Then cuore(-50, -50)
                    povertA()
                Else
                    povertA2()
                End If


            Case 1

                mz2("-1 Became nuns.")
                nuoveSUORE()

            Case 1000
                mostraPUNTI()
                nuoveSUORE()
        End Select
    End Sub

    ''' <summary>
    ''' StartChapterFive calls this after scherzi.
    ''' </summary>
    Public Sub aiutano()

        GameForm.fn(0).Text = "Look at picture  ->>"
        GameForm.bn(0).Text = "One person joined her."
        GameForm.bn(1).Text = "Some joined her.          "

        andare(0, 1, 0)
        menu()

        ' Choice 1 is the accepted answer and ends the scene with nothing shown.
        Select Case lettera
            Case 0
                mz2("-1 More than one.")
                aiutano()
            Case 1000
                mostraPUNTI()
                aiutano()
        End Select
    End Sub

    ''' <summary>
    ''' ChapterFourExtra calls this after deveSUORA. fn(0) is empty and the lead-in words sit on the
    ''' buttons themselves.
    ''' </summary>
    Public Sub grigi()

        GameForm.fn(0).Text = ""
        GameForm.bn(0).Text = "Mary's eyes were..."
        GameForm.bn(1).Text = "Her height...            "
        GameForm.bn(2).Text = "Voice...                    "
        GameForm.bn(3).Text = "To those she met... "
        GameForm.bn(4).Text = "...go on                     "

        andare(0, 4, 0)
        menu()
        ' The go-on item at 4 has no Case, so picking it ends the scene without the VAd() check
        ' that other go-on items use.
        Select Case lettera
            Case 0
                risultato("Grey and searching", "Mary, grey searching eyes")
                grigi()
            Case 1
                risultato("Short, stocky", "Mary, short thick build")
                grigi()
            Case 2
                VoiceScene()
                grigi()
            ' Choice 3 hands over to ridere and does not return to this list.
            Case 3
                ridere()

            Case 1000
                mostraPUNTI()
                grigi()
        End Select
    End Sub

    ''' <summary>
    ''' Only grigi choice 3 calls this in this module.
    ''' </summary>
    Public Sub ridere()

        GameForm.fn(0).Text = " "
        GameForm.bn(0).Text = "Serious or fun                      "
        GameForm.bn(1).Text = "Her laugh was...                   "
        GameForm.bn(2).Text = "Manner...                             "
        GameForm.bn(3).Text = "With her you felt...                "
        GameForm.bn(4).Text = "Treat her angrily and she..."

        andare(0, 4, 0)
        menu()

        Select Case lettera
            Case 0
                risultato("She enjoyed fun.", "Mary, enjoyed fun")
                ridere()
            Case 1
                risultato("Big", "Mary, hearty laugh")
                ridere()

            ' Choices 2, 3 and 4 end the scene; 0 and 1 show it again.
            Case 2
                risultato("Gracious manners", "Mary, gracious manners")

            Case 3
                risultato("...kindness and listened to.", "Mary, listening kindness to others")

            Case 4
                risultato("Was clear and firm", "Mary, firmness")
            Case 1000
                mostraPUNTI()
                ridere()
        End Select
    End Sub

    ''' <summary>
    ''' grigi choice 2 calls this and then shows grigi again. Either answer here ends after one
    ''' risultato.
    ''' </summary>
    Public Sub VoiceScene()

        GameForm.fn(0).Text = ""
        GameForm.bn(0).Text = "Loudness was..."
        GameForm.bn(1).Text = "Had a bit of...    "

        andare(0, 1, 0)
        menu()

        Select Case lettera
            Case 0
                risultato("Gentle but firm", "Mary, speech gentle and firm")
            Case 1
                risultato("Bit of a scottish accent", "Mary, slight scottish accent")
            Case 1000
                mostraPUNTI()
                VoiceScene()
        End Select
    End Sub

    ''' <summary>
    ''' ChapterSevenEnd calls this when testaCROCE() is true.
    ''' </summary>
    Public Sub INpersona()

        GameForm.fn(0).Text = "Pray by..."
        GameForm.bn(0).Text = "meeting someone...                              "
        GameForm.bn(1).Text = "meeting the poor...                               "
        GameForm.bn(2).Text = "finding new universes of God's love..."
        GameForm.bn(3).Text = "with your heart.                                   "
        GameForm.bn(4).Text = "problems, which lead to joy.                "
        GameForm.bn(5).Text = "dying and rising.                                   "
        GameForm.bn(6).Text = "go on ...                                                 "

        andare(0, 6, 0)
        menu()

        Select Case lettera
            Case 0
                risultato("...that's Jesus you meet.", "prayer,meet someone meet Jesus")
                INpersona()
            Case 1
                risultato("...that's Jesus you meet.", "prayer,poor are Jesus")
                INpersona()
            Case 2
                amore()
                INpersona()


            ' Choice 3 goes to amore2 and does not come back, while choice 2 returns here after
            ' amore.
            Case 3
                amore2()

            Case 4, 5
                ' Choices 4 and 5 give the same text and tag and both show the list again.
                risultato("Praying sadness/joy. With Jesus rising.", "prayer,death and resurrection")
                INpersona()
            Case 6
                If Not VAd() Then
                    INpersona()
                End If
            Case 1000
                mostraPUNTI()
                INpersona()
        End Select
    End Sub

    ''' <summary>
    ''' INpersona choice 2 calls this and shows its own list again afterwards. Both accepted answers
    ''' here end the scene.
    ''' </summary>
    Public Sub amore()
        GameForm.fn(0).Text = "God's love is..."
        GameForm.bn(0).Text = "knowing the rules of God's love.      "
        GameForm.bn(1).Text = "finding new things about God's love."
        GameForm.bn(2).Text = "quiet or excitement.                           "
        GameForm.bn(3).Text = "quiet.                                                   "

        andare(0, 3, 0)
        menu()
        Select Case lettera
            Case 0

                mz2("It's not ideas.")
                amore()
            Case 1

                risultato("", "God's love, finding new universes")
            Case 2

                risultato("", "God's love, in ALL of life")
            Case 3

                mz2("It's in ALL of life.")
                amore()
            Case 1000
                mostraPUNTI()
                amore()
        End Select
    End Sub

    ''' <summary>
    ''' INpersona choice 3 calls this. Choice 0 here repeats the "quiet or excitement" wording that
    ''' amore offers as its own choice 2.
    ''' </summary>
    Public Sub amore2()
        GameForm.fn(0).Text = "God's love..."
        GameForm.bn(0).Text = "quiet or excitement.            "
        GameForm.bn(1).Text = "same as love for people.     "
        GameForm.bn(2).Text = "better than love for people."

        andare(0, 2, 0)
        menu()
        Select Case lettera
            Case 0

                risultato("", "God's love, quiet or excitement")
            Case 1

                risultato("", "God's love, same as love others")
            Case 2

                mz2("Ignoring people is not love.")
                amore2()
            Case 1000
                mostraPUNTI()
                amore2()
        End Select
    End Sub

    ''' <summary>
    ''' This starts the chain elemonsia, elemonsia2, elemonsia3; only the last gives a result.
    ''' </summary>
    Public Sub elemonsia()
        GameForm.fn(0).Text = "Mary and her nuns went begging for food..."
        GameForm.bn(0).Text = "Mary was always given a good response."
        GameForm.bn(1).Text = "Sometimes not.                                           "

        andare(0, 1, 0)
        menu()

        Select Case lettera
            Case 0

                mz2("-1 Not always.")
                elemonsia()
            Case 1

                elemonsia2()
            Case 1000
                mostraPUNTI()
                elemonsia()
        End Select
    End Sub

    ''' <summary>
    ''' Two of the four answers lead on to elemonsia3, and the other two share one hint.
    ''' </summary>
    Public Sub elemonsia2()
        GameForm.fn(0).Text = "One day she got an angry answer..."
        GameForm.bn(0).Text = "Mary said, 'I really apologize.'      "
        GameForm.bn(1).Text = "She just went away.                         "
        GameForm.bn(2).Text = "She asked again, kindly.                 "
        GameForm.bn(3).Text = "She said, 'Please, for the children'."

        andare(0, 3, 0)
        menu()

        Select Case lettera
            Case 0, 1

                mz2("No, she asked again.")
                elemonsia2()
            Case 2, 3

                elemonsia3()
            Case 1000
                mostraPUNTI()
                elemonsia2()

        End Select
    End Sub
    ''' <summary>
    ''' The final step of the begging chain. Its tag starts with "0".
    ''' </summary>
    Public Sub elemonsia3()
        GameForm.fn(0).Text = "Then the angry person..."
        GameForm.bn(0).Text = "slammed the door.               "
        GameForm.bn(1).Text = "gave her a good lot of food."

        andare(0, 1, 0)
        menu()

        Select Case lettera
            Case 0

                mz2("-1 Not this time.")
                elemonsia3()
            Case 1

                risultato("", "0poverty, begging")
            Case 1000
                mostraPUNTI()
                elemonsia3()

        End Select
    End Sub

    ''' <summary>
    ''' ChapterSixExtra calls this when testaCROCE() is false. Each gift item shows the list again,
    ''' so the go-on item is the only way out.
    ''' </summary>
    Public Sub maria4()

        GameForm.fn(0).Text = "Good at..."
        GameForm.bn(0).Text = "horses  "
        GameForm.bn(1).Text = "fun       "
        GameForm.bn(2).Text = "caring   "
        GameForm.bn(3).Text = "praying"
        GameForm.bn(4).Text = "go on ... "

        andare(0, 4, 0)
        menu()

        Select Case lettera
            Case 0
                risultato("Horse riding", "gifts good rider")
                maria4()
            Case 1
                risultato("Liked to laugh with people", "gifts with people")
                maria4()
            Case 2
                risultato("Very loving", "gifts caring")
                maria4()
            Case 3
                risultato("Felt close to God", "gifts praying")
                maria4()
            Case 4
                If Not VAd() Then
                    maria4()
                End If

            Case 1000
                mostraPUNTI()
                maria4()
        End Select
    End Sub

    Public Sub ReactToPictureScene(ByVal i As Integer)
        ' Only picture 16 has an action; any other index gets the fallback message.
        Select Case i
            Case 16

                VApianta()
            Case Else
                ' This message runs for every index except 16, including negative ones.
                mz("Niente scielto...")
        End Select
    End Sub

    ''' <summary>
    ''' The scenes run in sequence. Each call returns only after its own Select and any nested
    ''' retries are done.
    ''' </summary>
    Public Sub StartChapterFour()
        ' faiTU and tuo run before any question in this chapter.
        faiTU()

        tuo()
        vaBORA()
        bambina()

    End Sub

    ''' <summary>
    ''' deveSUORA and grigi run together, or neither runs, depending on one testaCROCE() call.
    ''' </summary>
    Public Sub ChapterFourExtra()
        If testaCROCE() Then
            deveSUORA()
            grigi()

        End If

    End Sub

    ''' <summary>
    ''' scherzi here returns at once if a "joke" tag is already in ultimo6(2) to ultimo6(6), and
    ''' aiutano then follows straight away.
    ''' </summary>
    Public Sub StartChapterFive()
        tuo()

        primaSCUOLA()
        scherzi()
        aiutano()
        nuoveSUORE()



    End Sub

    Public Sub ChapterFiveExtra()
        ' capanna and the SCHIOCCfiumi(0) call run each time, before any testaCROCE() branch.
        capanna()


        SCHIOCCfiumi(0)

        ' elemonsia and ripette run together or not at all.
        If testaCROCE() Then
            elemonsia()

            ripette()
        End If
        ' Acavallo runs last whether or not the testaCROCE() branch ran.
        Acavallo()

    End Sub

    ''' <summary>
    ''' espell1 and SCHIOCCfiumi(0) open the chapter, and tuo follows them. ChapterFiveExtra uses
    ''' the same SCHIOCCfiumi(0) call.
    ''' </summary>
    Public Sub StartChapterSix()
        espell1()
        SCHIOCCfiumi(0)


        tuo()

        anmDO()
        ' anmDO runs before this check, so any visibility it changes affects whether cuore(-50,
        ' -50) is applied.
        If GameForm.cuore(1).Visible And GameForm.fame(1).Visible Then cuore(-50, -50)

        If testaCROCE() Then
            suoreAMICI()
        Else
            suoreAMICIf()
        End If

        ' This is a second testaCROCE() call, separate from the one above.
        If testaCROCE() Then
            ShowStartMenu()
        End If


    End Sub

    ''' <summary>
    ''' Both branches end in the same anmDO and pregare calls below.
    ''' </summary>
    Public Sub ChapterSixExtra()
        If testaCROCE() Then

            scrivere()
            ' scrivere runs before trovaLAVORO, so the letters question comes before the work and
            ' mining questions.
            trovaLAVORO()



            ' These two calls ask the same questions as oroCORRE and oroCITTA and end with the
            ' same "0gold rushes" tags, so wording changes belong in both places.
            mu("Gold rushes were...@1850s  to   1870s           @1980s  to   2002             @1770 and Captain Cook@ @0gold rushes, 1850s-1870s")
            mu("Gold rushes were...@Huge crowds came from overseas.@Lots of aborigines came.               @6000 came by ship.                         @ @Big crowds from other countries.@0gold rushes, from overseas")
            ' This goes on to stipendi, as oroCITTA does after its right answer.
            stipendi()
        Else
            maria4()

        End If
        ' This anmDO call and the pregare that follows run after either branch.
        anmDO()
        pregare()

    End Sub


    Public Sub StartChapterSeven()
        tuo()
        ' donne runs before the random VApianta and before Roma.
        donne()
        ' With Rnd() above 0.6, VApianta runs about 40% of the time.
        If Rnd() > 0.6 Then VApianta()

        Roma()

    End Sub

    ''' <summary>
    ''' The heart message and the three extra scenes appear only when testaCROCE() is true; prima
    ''' and the closing message always run.
    ''' </summary>
    Public Sub ChapterSevenEnd()
        If testaCROCE() Then
            If GameForm.cuore(1).Visible And GameForm.fame(1).Visible Then
                cuore(-38, -38)
                mzMENU("Your heart has gone down.  Try to find some new things.")
            End If
            INpersona()
            ripette()
            scrivere()
        End If
        ' prima runs even when testaCROCE() was false and the block above was skipped.
        prima()

        ' The closing message is shown through mzMENU after prima and its nested scenes have all
        ' returned.
        mzMENU("You solved the whole thing! Now the game returns to the start...")
    End Sub

    ''' <summary>
    ''' Its whole body is a single call to apriMENU.
    ''' </summary>
    Public Sub prova2()
        apriMENU()
    End Sub
End Module
