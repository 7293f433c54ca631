Module HorseGameEngine

    ' Pixels per map unit: MainForm's client size against its designed 803 x 633.
    Public gX, gY As Single
    ' blocato(0, k) = 1 blocks the way on from place k; blocato(1, k) = 1 puts a wall beside it.
    Public blocato(1, 33) As Integer
    ' The heart and hunger levels.
    Public livCUORE, livFAME As Integer

    ' The ride's ways: from place b (the key) the way goes on to place a (the value).
    Private vie As New Dictionary(Of Integer, Integer)
    ' The last map picture clicked, -1 while none.
    Private cliccato As Integer = -1

    Public Sub segnaVIA(ByVal a As Integer, ByVal b As Integer)
        vie(b) = a
    End Sub

    ' Waits ms milliseconds while the windows go on working.
    Private Sub aspetta(ByVal ms As Integer)
        Dim fine As Date = Now.AddMilliseconds(ms)
        Do While Now < fine
            Application.DoEvents()
            System.Threading.Thread.Sleep(10)
        Loop
    End Sub

    Private Sub nascondiRISPOSTE()
        For k = 0 To 9
            GameForm.bn(k).Visible = False
        Next
    End Sub

    ' Moves c in steps from where it is to p.
    Private Sub vola(ByVal c As Control, ByVal p As Point)
        Dim p0 As Point = c.Location
        For k = 1 To 10
            c.Location = New Point(p0.X + (p.X - p0.X) * k / 10, p0.Y + (p.Y - p0.Y) * k / 10)
            aspetta(30)
        Next
    End Sub

    ''' <summary>
    ''' The horse ride from place n, played with MainForm's arrows: Up rides on, Left and Right
    ''' meet the cliff or a wall, Down stops.
    ''' </summary>
    Public Sub cavallo(ByVal n As Integer)
        Dim mosse As Integer = 0
        schermX2()
        schermX3()
        MainForm.hunter.Text = GetCaption(13)
        ' Under Mono a label draws no line that does not fit: the rider sizes to its text.
        MainForm.hunter.AutoSize = True
        MainForm.hunter.Location = MainForm.alberi(n).Location
        MainForm.hunter.BringToFront()
        nascondiRISPOSTE()
        Do
            If Not vie.ContainsKey(n) Then
                mz(GetCaption(11))
                risultato("", GetCaption(12))
                Exit Do
            End If
            If mosse >= 20 Then
                mz(GetCaption(15))
                mz(GetCaption(10))
                Exit Do
            End If
            lettera = -1
            menu()
            Select Case lettera
                Case 1002
                    mosse = mosse + 1
                    If blocato(0, n) = 1 Then
                        mz(GetCaption(9))
                    Else
                        n = vie(n)
                        MainForm.hunter.Location = MainForm.alberi(n).Location
                    End If
                Case 1000, 1001
                    mosse = mosse + 1
                    If blocato(1, n) = 1 Then
                        mz(GetCaption(9))
                    Else
                        mz(GetCaption(8))
                    End If
                Case 1003
                    mz(GetCaption(14))
                    Exit Do
            End Select
        Loop
    End Sub

    ' A click on map picture k.
    Public Sub muovaALB(ByVal k As Integer)
        MainForm.alberi(k).Left = MainForm.alberi(k).Left + 5 * gX
        cliccato = k
    End Sub

    Public Sub cuore(ByVal a As Integer, ByVal b As Integer)
        livCUORE = livCUORE + a
        livFAME = livFAME + b
        For k = 0 To 1
            GameForm.cuore(k).Visible = livCUORE >= 20 * (k + 1)
            GameForm.fame(k).Visible = livFAME >= 20 * (k + 1)
        Next
    End Sub

    ''' <summary>
    ''' The heart meters blink until a picture on the map is clicked; its index goes to
    ''' ReactToPictureScene.
    ''' </summary>
    Public Sub anmCUORE()
        cliccato = -1
        nascondiRISPOSTE()
        Do While cliccato < 0
            For k = 0 To 1
                GameForm.cuore(k).Visible = Not GameForm.cuore(k).Visible
            Next
            aspetta(300)
        Loop
        cuore(0, 0)
        ReactToPictureScene(cliccato)
    End Sub

    ' The rider shakes left and right and comes back to its place.
    Public Sub anmDO()
        Dim x As Integer = MainForm.hunter.Left
        For k = 1 To 6
            MainForm.hunter.Left = x + IIf(k Mod 2 = 0, 5, -5) * gX
            aspetta(60)
        Next
        MainForm.hunter.Left = x
    End Sub

    ' The rider jumps, and a is shown.
    Public Sub salta(ByVal a As String)
        Dim y As Integer = MainForm.hunter.Top
        MainForm.hunter.Top = y - 20 * gY
        aspetta(200)
        MainForm.hunter.Top = y
        mz(a)
    End Sub

    ' The boomerang flies from the rider to picture alberi(n) and back.
    Public Sub boom2(ByVal n As Integer)
        Dim b As Label = MainForm.piedi(0)
        b.AutoSize = True
        b.Location = MainForm.hunter.Location
        b.Visible = True
        b.BringToFront()
        vola(b, MainForm.alberi(n).Location)
        vola(b, MainForm.hunter.Location)
        b.Visible = False
    End Sub

    ' The voyage: the ship sails from piedi(103) to the port, monti(9).
    Public Sub boraring()
        ' The ship keeps the size that schermXbora gives it.
        MainForm.hunter.AutoSize = False
        schermXbora()
        ' The ship takes the colour of the block it leaves from while it sails.
        MainForm.hunter.BackColor = MainForm.piedi(103).BackColor
        MainForm.hunter.Location = MainForm.piedi(103).Location
        MainForm.hunter.BringToFront()
        vola(MainForm.hunter, MainForm.monti(9).Location)
        MainForm.hunter.BackColor = Color.Transparent
        mz(GetCaption(2) & MainForm.monti(9).Text)
    End Sub

    Public Sub VApianta()
        cavallo(rn(27))
    End Sub

    ' River n is put on the map for a ride from place n.
    Public Sub SCHIOCCfiumi(ByVal n As Integer)
        Dim fuori As Point = MainForm.linea(n).Location
        MainForm.linea(n).Location = MainForm.alberi(n).Location
        cavallo(n)
        MainForm.linea(n).Location = fuori
    End Sub

    ' The hidden test button opens the menu.
    Public Sub apriMENU()
        ShowStartMenu()
    End Sub
End Module
