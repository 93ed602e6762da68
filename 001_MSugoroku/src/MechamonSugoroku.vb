' Runs a two-player race over squares 1 to 100 whose layout is read from a data file, drawing a
' sliding strip of seven squares on Form1. Main sets the order: seed the random generator, load
' the board, ask for names, play turns until a piece passes square 100, then show the result.
' Every routine shares the module fields for the board, both positions and whose turn it is.
' GameMain and GameOver both spin on the public SaikoroMove flag until it is cleared; within this
' module only the computer's random stop clears it.
Option Strict On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6

Module MechamonSugoroku

    ''' <summary>
    ''' Square type for indexes 1 to 100: 0 is plain, 1 jumps and 2 makes the player rest. LoadGame
    ''' fills no entry at index 0.
    ''' </summary>
    Dim KomaProperty(100) As Short
    ''' <summary>
    ''' For a type 1 square, the first two characters are the signed jump count and the rest is the
    ''' message. For example, "-3Slip" moves back 3 and shows "Slip".
    ''' </summary>
    Dim KomaComment(100) As String
    ''' <summary>
    ''' Entry 0 belongs to the first player and entry 1 to the second. A value of 0 is the start,
    ''' and a value above 100 means the player has finished.
    ''' </summary>
    Dim NowLocate(2) As Short '今いる場所
    Public NowJunban As Short '今の手番
    Dim PlayerName(2) As String
    Dim GameMei As String
    Dim GameAuthor As String
    Public SaikoroMove As Boolean
    Public Jidou As Boolean
    Dim Gaming As Boolean

    Sub GameInit()
        NowLocate(0) = 0
        NowLocate(0) = 0
        NowJunban = 0
        ' 始めるまえに、プレーヤーの名前をとる
        Dim nm As String
        ' Asks again until the first name is not empty; both names are then cut to 16 characters.
        Do
            nm = InputBox( _
                "遊ぶ人の名前を書きましょう。" & vbCrLf & _
                "一人めは誰かな？", GameMei)
        Loop While nm = ""
        If Len(nm) > 16 Then
            nm = Left(nm, 16)
        End If
        PlayerName(0) = nm

        nm = InputBox( _
            "二人めはだれかな？" & vbCrLf & _
            "なにも書かないでOKをおすと、コンピュータがあいてになるよ。", GameMei)
        If Len(nm) > 16 Then
            nm = Left(nm, 16)
        End If
        If nm = "" Then
            nm = "コンピュータ"
            Jidou = True
        End If
        PlayerName(1) = nm

        '名前をとり終わってからFormをShowする。
        '名前が入力されるまえに格闘画面が出現してるとカッコ悪いし。
        Form1.Show()
        Form1.Text = GameMei + " - by " & GameAuthor
    End Sub

    Sub GameMain()
        Dim i, j, K As Short
        ' Rest flags for each player, set by a type 2 square and used up on that player's next
        ' turn.
        Dim St(2) As Boolean
        While Gaming
            '手番を表示(ま、局面のデータ)
            Form1.Who.Image = Form1.koma(NowJunban).Image
            Form1.Label3.Text = PlayerName(NowJunban)
            ' And binds tighter than Or here. Neither the computer's turn nor a resting player's
            ' turn gets the prompt to stop the dice.
            If Jidou And NowJunban = 1 Or St(NowJunban) Then
                Form1.Label2.Text = "の番です。"
            Else
                Form1.Label2.Text = "の番です。さいころを止めてください。　→"
            End If

            If NowLocate(NowJunban) = 0 Then         '最初の局面
                Form1.Label1.Text = "Start!!"
            End If

            ' その局面を画面に映す。
            ShowMap(NowJunban, NowLocate(NowJunban))

            'パスしていれば、パスする。
            If St(NowJunban) Then
                Form1.Label1.Text = "１回休みです。"
                St(NowJunban) = False
                Wait(20)
            Else
                'サイコロをふる
                SaikoroMove = True
                ' The button face flickers random faces, and DoEvents lets the form handle clicks.
                ' The computer stops with a chance of 0.001 on each pass.
                While SaikoroMove
                    Form1.btnSaikoro.Text = CStr(Int((Rnd() * 6)) + 1)
                    Application.DoEvents()
                    If Jidou And NowJunban = 1 And Rnd() < 0.001 Then
                        SaikoroMove = False
                    End If
                End While

                Form1.Label1.Text = ""
                ' The real throw is drawn fresh here; the last flickering face is not used.
                K = CShort(Int(Rnd() * 6) + 1)
                Form1.btnSaikoro.Text = CStr(K)
                Wait(5)

                'コマを進める。
                For i = 1 To K
                    ' Steps stop at 101, so an overshoot lands exactly on 101. For example, a
                    ' piece on 98 that throws 5 goes to 99, 100 and 101, and the last two steps do
                    ' nothing.
                    If NowLocate(NowJunban) < 101 Then
                        NowLocate(NowJunban) += 1S
                        ShowMap(NowJunban, NowLocate(NowJunban))
                        Wait(5)
                    End If
                Next

                ' The turn still switches before the While test ends the loop, so GameOver decides
                ' the winner from the positions.
                If NowLocate(NowJunban) > 100 Then
                    Gaming = False
                Else
                    'そこがどこか調べたコメントを出力し、処理する。
                    Select Case KomaProperty(NowLocate(NowJunban))
                        Case 0                      'ふつうのコマ
                            Form1.Label1.Text = ""
                            Wait(10)

                        Case 1                      '進むときはコメントの前２ケタの数字を使うぞ(^^)
                            j = CShort(Val(Left(KomaComment(NowLocate(NowJunban)), 2)))
                            If j > 0 Then
                                Form1.Label1.Text = Mid(KomaComment(NowLocate(NowJunban)), 3) _
                                     & vbCrLf & j & "コマすすむ。"
                            Else
                                Form1.Label1.Text = Mid(KomaComment(NowLocate(NowJunban)), 3) _
                                     & vbCrLf & Math.Abs(j) & "コマもどる。"
                            End If
                            'ここ休み。
                            Wait(15)
                            ' Only one jump is applied. If the piece lands on another special
                            ' square, that square is not processed this turn.
                            NowLocate(NowJunban) += j
                            ' A jump back past the start stops on the start square.
                            If NowLocate(NowJunban) < 0 Then
                                NowLocate(NowJunban) = 0
                            End If
                            ShowMap(NowJunban, NowLocate(NowJunban))
                            Wait(15)
                            ' A jump past square 100 ends the game as a step past it does.
                            If NowLocate(NowJunban) > 100 Then
                                Gaming = False
                            End If

                        Case 2                      '休むコマ
                            Form1.Label1.Text = KomaComment(NowLocate(NowJunban)) & vbCrLf & "一回やすみ。"
                            Wait(20)
                            ' The flag is checked at the top of this player's next turn, which
                            ' then skips the throw.
                            St(NowJunban) = True
                    End Select

                End If
            End If

            'しゅばん交代・
            If NowJunban = 1 Then
                NowJunban = 0
            Else
                NowJunban = 1
            End If
        End While
    End Sub

    Sub GameOver()
        Form1.Label3.Text = "ゴールイン！！"
        Form1.Label2.Text = "終わるときは、ここを押してね。→"
        Form1.btnSaikoro.Text = "★"
        ' Whoever is past 100 won; if it is not the first player, it is the second one. When the
        ' second player was the computer, a consolation message is shown instead.
        If NowLocate(0) > 100 Then
            Form1.Label1.Text = PlayerName(0) & "の勝ちです！おめでとう！"
        Else
            If Jidou Then
                Form1.Label1.Text = "ざんねん！次はがんばろう！"
            Else
                Form1.Label1.Text = PlayerName(1) & "の勝ちです！おめでとう！"
            End If
        End If
        ' The game then waits until SaikoroMove is cleared again before Main returns.
        Jidou = False
        SaikoroMove = True
        While SaikoroMove
            Application.DoEvents()
        End While
    End Sub

    Sub LoadGame()
        ' DirectoryPath may or may not end in a backslash, so only one is added when needed.
        If Right(My.Application.Info.DirectoryPath, 1) = "\" Then
            FileOpen(1, My.Application.Info.DirectoryPath & "MecGM.sdt", OpenMode.Input)
        Else
            FileOpen(1, My.Application.Info.DirectoryPath & "\MecGM.sdt", OpenMode.Input)
        End If

        ' The file order is the title and author, then a type followed by a comment for each of
        ' squares 1 to 100. It is read through file number 1.
        Input(1, GameMei)
        Input(1, GameAuthor)
        For i As Short = 1 To 100
            Input(1, KomaProperty(i))
            Input(1, KomaComment(i))
        Next
        FileClose()
    End Sub


    <STAThread()> _
    Sub Main()
        Randomize()
        LoadGame()
        GameInit()
        Gaming = True
        GameMain()
        GameOver()
    End Sub


    ''' <summary>
    ''' This draws 7 squares, starting at square Locate, 1000 twips apart. The piece of player
    ''' Junban sits at the left. The other piece is placed at its offset, so an offset of 3 gives
    ''' 3*1000+120 = 3120 twips. Beyond 6 squares it is put at -500.
    ''' </summary>
    Sub ShowMap(ByRef Junban As Short, ByRef Locate As Short)
        Dim i, x, y As Short
        Dim positionX As Short
        For i = 0 To 6
            Form1.imgKoma(i).Visible = False
            ' Each slot is 1000 twips wide and starts 100 twips in. Each square type uses its own
            ' picture and its own height y.
            positionX = CShort(i * 1000 + 100)
            Select Case Locate + i
                Case 0
                    Form1.imgKoma(i).Image = Form1.Sozai(0).Image
                    y = 960
                ' Square 101 shows the goal picture. Slots beyond it are moved to x 10000, off to
                ' the right.
                Case 101
                    Form1.imgKoma(i).Image = Form1.Sozai(4).Image
                    y = 960
                Case Is > 101
                    positionX = 10000
                Case Else
                    Select Case KomaProperty(Locate + i)
                        Case 0
                            Form1.imgKoma(i).Image = Form1.Sozai(1).Image
                            y = 1150
                        Case 1
                            Form1.imgKoma(i).Image = Form1.Sozai(2).Image
                            y = 1000
                        Case 2
                            Form1.imgKoma(i).Image = Form1.Sozai(3).Image
                            y = 1080
                    End Select
            End Select

            Form1.imgKoma(i).Top = CInt(VB6.TwipsToPixelsY(y))
            Form1.imgKoma(i).Left = CInt(VB6.TwipsToPixelsX(positionX))
            Form1.imgKoma(i).Visible = True
        Next
        Select Case Junban
            Case 0
                ' Offset of the other piece from the piece whose turn it is. A negative offset
                ' means the other piece is behind, so it is hidden like one more than six squares
                ' ahead.
                x = NowLocate(1) - NowLocate(0)
                Form1.koma(0).Left = CInt(VB6.TwipsToPixelsX(120))
                If (x >= 0) And (x < 7) Then
                    Form1.koma(1).Left = CInt(VB6.TwipsToPixelsX(x * 1000 + 120))
                Else
                    Form1.koma(1).Left = CInt(VB6.TwipsToPixelsX(-500))
                End If

            Case 1
                x = NowLocate(0) - NowLocate(1)
                Form1.koma(1).Left = CInt(VB6.TwipsToPixelsX(120))
                If (x >= 0) And (x < 7) Then
                    Form1.koma(0).Left = CInt(VB6.TwipsToPixelsX(x * 1000 + 120))
                Else
                    Form1.koma(0).Left = CInt(VB6.TwipsToPixelsX(-500))
                End If
        End Select

    End Sub


    ''' <summary>
    ''' Waits T tenths of a second, so Wait(15) is about 1.5 seconds. Messages are pumped between
    ''' sleeps so the form keeps redrawing and taking clicks.
    ''' </summary>
    Sub Wait(ByRef T As Short)
        Dim i As Short
        For i = 1 To T
            System.Threading.Thread.Sleep(100)
            Application.DoEvents()
        Next
    End Sub

End Module
