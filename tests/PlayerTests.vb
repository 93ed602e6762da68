Imports MSugoroku.MechamonSugoroku
Imports Xunit

''' <summary>The player's jobs, through its module and Form1 as Sub Main joins them.</summary>
Public Class PlayerTests

    ''' <summary>
    ''' The player's board, places and names are private to its module, so they are read and set
    ''' through reflection on this type.
    ''' </summary>
    Private Shared ReadOnly Game As Type = GetType(MSugoroku.MechamonSugoroku)
    ''' <summary>
    ''' Label texts in the order they appeared, with a repeat added only if a different text came
    ''' between.
    ''' </summary>
    Private ReadOnly Shown As New List(Of String)
    Private ReadOnly Faces As New HashSet(Of String)
    ''' <summary>
    ''' Each piece's distinct places in order. A piece still at square 0 adds nothing until it
    ''' moves, because DefaultIfEmpty gives 0.
    ''' </summary>
    Private ReadOnly Path() As List(Of Short) = {New List(Of Short), New List(Of Short)}
    Private Clicks As Integer

    Private Shared ReadOnly Property Form As MSugoroku.Form1
        Get
            Return MSugoroku.My.MyProject.Forms.Form1
        End Get
    End Property

    ' The module's own arrays: the board, its notes and the pieces' places.
    Private Shared ReadOnly Board As Short() = CType(Hidden(Game, "KomaProperty"), Short())
    ''' <summary>
    ''' Read once as array references, so writes made through these arrays reach the module's own
    ''' board as long as it keeps the same arrays.
    ''' </summary>
    Private Shared ReadOnly Notes As String() = CType(Hidden(Game, "KomaComment"), String())
    Private Shared ReadOnly Locate As Short() = CType(Hidden(Game, "NowLocate"), Short())

    ''' <summary>A board of plain squares but those given as (first, last, type, note), both pieces at the start.</summary>
    Private Shared Sub NewBoard(ParamArray squares As Object())
        Array.Clear(Board, 0, 101)
        ' Clears places 0 to 2, putting both pieces on the start square.
        Array.Clear(Locate, 0, 3)
        ' Reads the arguments in fours: for example, NewBoard(1, 6, 1, "+3J") makes squares 1 to 6
        ' jumps forward three, so any first roll from the start lands on one.
        For i = 0 To squares.Length - 1 Step 4
            For k = CInt(squares(i)) To CInt(squares(i + 1))
                Board(k) = CShort(squares(i + 2))
                Notes(k) = CStr(squares(i + 3))
            Next
        Next
        SetHidden(Game, "PlayerName", New String() {"P0", "P1", Nothing})
        NowJunban = 0
        Jidou = False
    End Sub

    ''' <summary>
    ''' Plays this many turns through GameMain. Each tick records what the window shows and where the
    ''' pieces go, and, if click is set, clicks the die once it has spun and shown two faces (or, for
    ''' the star, waited ten ticks).
    ''' </summary>
    Private Sub Play(ByVal turns As Integer, Optional ByVal click As Boolean = True)
        Form.Show()
        ' started counts turns by watching NowJunban change. With turns = 1, Gaming is cleared on
        ' the first tick, so the tests rely on GameMain finishing the turn already under way.
        Dim started = 1, junban = NowJunban, spinning = 0
        Every(Sub()
                  If NowJunban <> junban Then started += 1 : junban = NowJunban
                  If started >= turns Then SetHidden(Game, "Gaming", False)
                  If Shown.LastOrDefault() <> Form.Label1.Text Then Shown.Add(Form.Label1.Text)
                  For p = 0 To 1
                      If Path(p).DefaultIfEmpty().Last() <> Locate(p) Then Path(p).Add(Locate(p))
                  Next
                  ' Counts consecutive ticks on which the die is spinning, and drops back to 0
                  ' when it stops.
                  spinning = If(SaikoroMove, spinning + 1, 0)
                  If SaikoroMove Then Faces.Add(Form.btnSaikoro.Text)
                  ' Clicks only after two ticks of spinning and at least two faces seen. The star
                  ' shows a single face, so after ten ticks it clicks anyway.
                  If click AndAlso spinning > 1 AndAlso (Faces.Count > 1 OrElse spinning > 10) Then
                      Form.btnSaikoro.PerformClick()
                      Clicks += 1
                  End If
              End Sub)
        ' GameMain runs on this thread, and the timer set up by Every ticks whenever its loop
        ' handles events.
        SetHidden(Game, "Gaming", True)
        GameMain()
    End Sub

    <Fact>
    Public Sub LoadGameReadsTheBoardFile()
        ' Writes a quoted title and author, then 100 lines of type and note, with type i Mod 3:
        ' square 5, for example, is written as 2,"n5".
        Dim lines = {"""T""", """A"""}.Concat(Enumerable.Range(1, 100).Select(Function(i) $"{i Mod 3},""n{i}"""))
        IO.File.WriteAllLines(IO.Path.Combine(MSugoroku.My.MyProject.Application.Info.DirectoryPath, "MecGM.sdt"), lines)
        Run(Sub()
                LoadGame()
                ' Queued before GameInit because GameInit asks for both names in modal input
                ' boxes.
                Answer("P0", "P1")
                GameInit()
                Assert.Equal("T - by A", Form.Text)
            End Sub)
        For i = 1 To 100
            Assert.Equal({CShort(i Mod 3), "n" & i}, {Board(i), Notes(i)})
        Next
    End Sub

    <Fact>
    Public Sub NamesAreAskedAgainCutAndTheEmptySecondIsTheComputer()
        Run(Sub()
                Jidou = False
                ' The empty first name is asked again, the 17-letter reply is cut to 16 letters,
                ' and the empty second name becomes the computer and sets Jidou.
                Answer("", "ABCDEFGHIJKLMNOPQ", "")
                GameInit()
            End Sub)
        Assert.Equal({"ABCDEFGHIJKLMNOP", "コンピュータ"}, CType(Hidden(Game, "PlayerName"), String()).Take(2))
        Assert.True(Jidou)
        Run(Sub()
                Jidou = False
                ' A real second name leaves Jidou False, while the 17-letter name is still cut to
                ' 16 letters.
                Answer("P0", "ABCDEFGHIJKLMNOPQ")
                GameInit()
            End Sub)
        Assert.Equal("ABCDEFGHIJKLMNOP", CType(Hidden(Game, "PlayerName"), String())(1))
        Assert.False(Jidou)
    End Sub

    <Fact>
    Public Sub ShowMapDrawsSevenSquaresAndBothPieces()
        Run(Sub()
                ' Square 2 is a jump and square 3 a rest square, with piece 1 placed on square 3.
                NewBoard(2, 2, 1, "", 3, 3, 2, "")
                Locate(1) = 3
                ShowMap(0, 0)
                Dim images = Enumerable.Range(0, 4).Select(Function(i) Form.imgKoma(i).Image)
                Assert.Equal(Enumerable.Range(0, 4).Select(Function(i) Form.Sozai(i).Image), images)
                ' Piece 0 on square 0 sits at 120 twips and piece 1 on square 3 at 3120, so each
                ' square is 1000 twips: (3120 − 120) / 3 = 1000.
                Assert.Equal(CInt(Twips(120)), Form.koma(0).Left)
                Assert.Equal(CInt(Twips(3120)), Form.koma(1).Left)
                ' Viewed from square 95, piece 0 at the start is expected at −500 twips.
                ShowMap(1, 95)
                Assert.Same(Form.Sozai(4).Image, Form.imgKoma(6).Image)
                Assert.Equal(CInt(Twips(-500)), Form.koma(0).Left)
                ShowMap(1, 96)
                ' One square further, the seventh picture is expected at 10000 twips.
                Assert.Equal(CInt(Twips(10000)), Form.imgKoma(6).Left)
            End Sub)
    End Sub

    Private Shared Function Twips(ByVal x As Double) As Double
        Return Microsoft.VisualBasic.Compatibility.VB6.TwipsToPixelsX(x)
    End Function

    <Fact>
    Public Sub ATurnSpinsTillClickedMovesStepByStepAndPasses()
        Run(Sub()
                NewBoard()
                Play(1)
                ' The die's last face is the roll the piece moved by.
                Dim roll = CShort(Form.btnSaikoro.Text)
                Assert.True(Faces.Count >= 2)
                ' The piece walks one square per step, so its path is exactly 1 to roll.
                Assert.Equal(Enumerable.Range(1, roll).Select(Function(i) CShort(i)), Path(0))
                Assert.Equal(1S, NowJunban)
            End Sub)
    End Sub

    <Fact>
    Public Sub AJumpMovesByItsSignedCountAndShowsItsReason()
        Run(Sub()
                NewBoard(1, 6, 1, "+3J", 11, 16, 1, "-2B")
                ' Puts piece 1 on square 10, so its roll of 1 to 6 lands in the backward jumps on
                ' 11 to 16.
                Locate(1) = 10
                Play(2)
                Assert.Contains("J" & vbCrLf & "3コマすすむ。", Shown)
                Assert.Contains("B" & vbCrLf & "2コマもどる。", Shown)
                ' The move before the last is the roll and the last is the jump, three squares on.
                Assert.Equal(Path(0)(Path(0).Count - 2) + 3, Path(0).Last())
                Assert.Equal(Path(1)(Path(1).Count - 2) - 2, Path(1).Last())
            End Sub)
        ' A jump back past the start stops on the start square.
        Run(Sub()
                ' From squares 1 to 6, going back nine would pass square 0.
                NewBoard(1, 6, 1, "-9B")
                Play(1)
                Assert.Equal({0S, 1S}, {Locate(0), NowJunban})
            End Sub)
    End Sub

    <Fact>
    Public Sub ARestSquareShowsItsNoteAndSkipsTheNextTurn()
        Run(Sub()
                NewBoard(1, 6, 2, "R")
                ' Turn 1 rests P0, turn 2 rests P1, and turn 3 is P0's lost turn, played with no
                ' roll, so only two clicks happen and play passes to P1.
                Play(3)
                Assert.Contains("R" & vbCrLf & "一回やすみ。", Shown)
                Assert.Equal("１回休みです。", Shown.Last())
                Assert.Equal(2, Clicks)
                Assert.Equal(1S, NowJunban)
            End Sub)
    End Sub

    <Fact>
    Public Sub TheComputersDieStopsByItself()
        Run(Sub()
                NewBoard()
                Jidou = True
                NowJunban = 1
                ' No clicks, so the move can only come from the computer stopping its own die.
                Play(1, click:=False)
                Assert.Equal("の番です。", Form.Label2.Text)
                Assert.True(Locate(1) > 0)
                Assert.Equal(0S, NowJunban)
            End Sub)
    End Sub

    <Fact>
    Public Sub AClickStopsTheDieOnlyOnAPersonsTurn()
        Run(Sub()
                Form.Show()
                Jidou = True
                NowJunban = 1
                ' Set directly to stand in for a spinning die. The click is ignored on the
                ' computer's turn and stops the die on the person's turn.
                SaikoroMove = True
                Form.btnSaikoro.PerformClick()
                Assert.True(SaikoroMove)
                NowJunban = 0
                Form.btnSaikoro.PerformClick()
                Assert.False(SaikoroMove)
            End Sub)
    End Sub

    <Fact>
    Public Sub ThePieceThatPassesTheGoalWinsAndTheStarEndsTheGame()
        Run(Sub()
                NewBoard()
                ' From square 100, any roll passes the goal.
                Locate(0) = 100
                Play(1)
                GameOver()
                Assert.Equal({"ゴールイン！！", "P0の勝ちです！おめでとう！", "★"}, {Form.Label3.Text, Form.Label1.Text, Form.btnSaikoro.Text})
            End Sub)
        Run(Sub()
                NewBoard()
                ' When the computer wins, the message shown is the consolation line rather than a
                ' winner's name.
                Locate(1) = 100
                Jidou = True
                NowJunban = 1
                Play(1)
                GameOver()
                Assert.Equal("ざんねん！次はがんばろう！", Form.Label1.Text)
            End Sub)
        ' A jump past square 100 ends the game at once, before the other piece can finish.
        Run(Sub()
                ' Piece 1 on square 93 rolls into 94 to 99, and "09J" is not "-", so it jumps nine
                ' more to 103 to 108. The test expects P1 to win while P0, already on square 100,
                ' never finishes.
                NewBoard(94, 99, 1, "09J")
                Locate(0) = 100
                Locate(1) = 93
                NowJunban = 1
                Play(2)
                GameOver()
                Assert.Equal({100S, "P1の勝ちです！おめでとう！"}, {Locate(0), Form.Label1.Text})
            End Sub)
    End Sub

End Class
