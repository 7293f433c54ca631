Module GameState

    ' The player's choice: the index of the clicked answer or map arrow, -1 while none.
    Public lettera As Integer
    ' Points of chapters 4 to 7, whose names are GetCaption(4) to GetCaption(7).
    Public punti(7) As Integer
    Public capitolo As Integer
    ' Results found since the last "go on".
    Public vaN As Integer
    ' The last six result tags, newest in ultimo6(1).
    Public ultimo6(6) As String
    ' Scratch globals shared by the scenes.
    Public s As String
    Public i, j As Integer

    ' Every tag recorded in this round, so that each scores once.
    Private trovati As New List(Of String)

    Public Sub Main()
        Randomize()
        MainForm.Show()
        GameForm.Text = GetCaption(0)
        GameForm.Show(MainForm)
        MainForm.LOADING.Visible = False
        For k = 0 To 77
            MainForm.alberi(k).SizeMode = PictureBoxSizeMode.AutoSize
        Next
        gX = MainForm.ClientSize.Width / 803
        gY = MainForm.ClientSize.Height / 633
        Do
            StartChapterFour()
            ChapterFourExtra()
            StartChapterFive()
            ChapterFiveExtra()
            StartChapterSix()
            ChapterSixExtra()
            StartChapterSeven()
            ChapterSevenEnd()
        Loop
    End Sub

    ''' <summary>
    ''' Shows bn(0) to bn(n) and places GameForm x, y map units from MainForm's top left corner.
    ''' </summary>
    Public Sub andare(ByVal x As Integer, ByVal n As Integer, ByVal y As Integer)
        For k = 0 To 9
            GameForm.bn(k).Visible = k <= n
        Next
        GameForm.ClientSize = New Size(GameForm.ClientSize.Width, GameForm.bn(n).Bottom + 4)
        lettera = -1
        GameForm.Location = New Point(MainForm.Left + x * gX, MainForm.Top + y * gY)
    End Sub

    Public Sub menu()
        Do While lettera < 0
            Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop
    End Sub

    Public Sub mz(ByVal a As String)
        MsgBox(a, MsgBoxStyle.OkOnly, GetCaption(0))
    End Sub

    ' A wrong answer.
    Public Sub mz2(ByVal a As String)
        MsgBox(a, MsgBoxStyle.Exclamation, GetCaption(0))
    End Sub

    Public Sub mzMENU(ByVal a As String)
        MsgBox(a, MsgBoxStyle.Information, GetCaption(0))
    End Sub

    ''' <summary>
    ''' Shows a when not empty, and records the tag b when not empty. A tag not found before in
    ''' this round adds a point to the chapter.
    ''' </summary>
    Public Sub risultato(ByVal a As String, ByVal b As String)
        If a <> "" Then mz(a)
        If b = "" Then Exit Sub
        vaN = vaN + 1
        For k = 6 To 2 Step -1
            ultimo6(k) = ultimo6(k - 1)
        Next
        ultimo6(1) = b
        If Not trovati.Contains(b) Then
            trovati.Add(b)
            punti(capitolo) = punti(capitolo) + 1
        End If
    End Sub

    Public Sub mostraPUNTI()
        Dim a As String = ""
        For k = 4 To 7
            a = a & GetCaption(k) & ": " & punti(k) & vbCrLf
        Next
        mz(a & "Heart: " & livCUORE & "   Hunger: " & livFAME)
    End Sub

    ''' <summary>
    ''' A question in one string: the question, then the answers with the right one first, "@"
    ''' between parts. A blank part ends the answers and the part after it is the wrong-answer
    ''' message; a part that begins with "0" is the tag recorded on the right answer.
    ''' </summary>
    Public Sub mu(ByVal a As String)
        Dim parti() As String = Split(a, "@")
        Dim risposte As New List(Of String)
        Dim sbaglio As String = ""
        Dim tag As String = ""
        Dim fine As Boolean = False
        For k = 1 To UBound(parti)
            If Left(parti(k), 1) = "0" Then
                tag = parti(k)
            ElseIf fine Then
                sbaglio = parti(k)
            ElseIf Trim(parti(k)) = "" Then
                fine = True
            Else
                risposte.Add(parti(k))
            End If
        Next
        If sbaglio = "" Then sbaglio = "-1 " & risposte(0)

        Do
            ' ordine(k) is the answer shown on bn(k); answer 0 is the right one.
            Dim ordine As New List(Of Integer)
            For k = 0 To risposte.Count - 1
                ordine.Insert(rn(ordine.Count + 1), k)
            Next
            GameForm.fn(0).Text = parti(0)
            For k = 0 To risposte.Count - 1
                GameForm.bn(k).Text = risposte(ordine(k))
            Next
            andare(0, risposte.Count - 1, 0)
            menu()
            If lettera = 1000 Then
                mostraPUNTI()
            ElseIf lettera < risposte.Count Then
                If ordine(lettera) = 0 Then Exit Do
                mz2(sbaglio)
            End If
        Loop
        If tag <> "" Then risultato("", tag)
    End Sub

    ' A coin toss.
    Public Function testaCROCE() As Boolean
        testaCROCE = Rnd() < 0.5
    End Function

    ' A random whole number from 0 to n - 1.
    Public Function rn(ByVal n As Integer) As Integer
        rn = Int(Rnd() * n)
    End Function

    ''' <summary>
    ''' The "go on" item: True, and vaN back to 0, once two results were found since the last one.
    ''' </summary>
    Public Function VAd() As Boolean
        If vaN >= 2 Then
            vaN = 0
            VAd = True
        Else
            mz("Look at some more first.")
            VAd = False
        End If
    End Function

    ' A new round.
    Public Sub faiTU()
        For k = 0 To 7
            punti(k) = 0
        Next
        For k = 0 To 6
            ultimo6(k) = ""
        Next
        trovati.Clear()
        vaN = 0
        livCUORE = 0
        livFAME = 0
        cuore(0, 0)
        capitolo = 3
        mzMENU(GetCaption(0))
    End Sub

    ' The next chapter.
    Public Sub tuo()
        capitolo = capitolo + 1
        mzMENU(GetCaption(capitolo))
    End Sub

    ''' <summary>
    ''' The labels Quit (0), Help (1) and Where am I? (2).
    ''' </summary>
    Public Sub SCHIOCCquit(ByVal k As Integer)
        Select Case k
            Case 0
                ' Closes the windows first, so that none is left for Mono to finalize at the end.
                Application.Exit()
                End
            Case 1
                mz("Click the answers.  The left arrow shows your points.  On the horse, Up rides on, Down stops.  When asked, click a picture on the map.")
            Case 2
                mz(GetCaption(capitolo))
        End Select
    End Sub
End Module
