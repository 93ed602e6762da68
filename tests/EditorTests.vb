Imports MechaSugoMaker.MechamonSugorokuMaker
Imports Xunit

''' <summary>The editor's jobs, through Sedit and its module as Sub Main joins them.</summary>
Public Class EditorTests

    ''' <summary>
    ''' Returns the default instance from My.MyProject.Forms, so each read gets the form that the
    ''' module and the other tests share rather than a fresh one.
    ''' </summary>
    Private Shared ReadOnly Property Editor As MechaSugoMaker.Sedit
        Get
            Return MechaSugoMaker.My.MyProject.Forms.Sedit
        End Get
    End Property

    ''' <summary>Starts the editor on a board that holds only the squares given, as (square, type, note).</summary>
    Private Shared Sub Open(ParamArray squares As Object())
        ' Both arrays have 101 elements, indexes 0 to 100, and are shared module state, so each
        ' test wipes all of them before laying its own squares.
        Array.Clear(KomaProperty, 0, 101)
        Array.Clear(KomaComment, 0, 101)
        ' Reads the arguments in threes: for example, Open(2, 1, "-2X", 3, 2, "R") makes square 2
        ' a jump back two and square 3 a rest square.
        For i = 0 To squares.Length - 1 Step 3
            KomaProperty(CShort(squares(i))) = CShort(squares(i + 1))
            KomaComment(CShort(squares(i))) = CStr(squares(i + 2))
        Next
        ' Reset to 0 so that the assertion that it reads 1 after Show proves that showing the form
        ' moves the editor to the first square.
        Nowkoma = 0
        Editor.Show()
    End Sub

    <Fact>
    Public Sub OpensOnSquareOneWithBackOff()
        Run(Sub()
                Open()
                Assert.Equal("1", Editor.lblkoma.Text)
                Assert.Equal(1S, Nowkoma)
                ' Index 1 is Back and index 0 is Next, matching the n > 1 and n < 100 checks in
                ' SetEditorScreen.
                Assert.False(Editor.btnNext(1).Enabled)
                Assert.True(Editor.btnNext(0).Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub TitleAndAuthorFieldsSetTheBoards()
        Run(Sub()
                Open()
                Editor.Text4.Text = "T"
                Editor.Text5.Text = "A"
                ' The fields write straight into the module's globals, with no separate save step.
                Assert.Equal("T", GameMei)
                Assert.Equal("A", GameAuthor)
            End Sub)
    End Sub

    <Fact>
    Public Sub ChoosingATypeShowsItsFrame()
        Run(Sub()
                Open()
                Editor.Option1(1).PerformClick()
                Assert.True(Editor.frmJump.Visible)
                Assert.False(Editor.frmYasumi.Visible)
                Editor.Option1(2).PerformClick()
                Assert.False(Editor.frmJump.Visible)
                Assert.True(Editor.frmYasumi.Visible)
                ' Picking a type stores it at once in KomaProperty for the current square, which
                ' is still square 1.
                Assert.Equal(2S, KomaProperty(1))
                Editor.Option1(0).PerformClick()
                Assert.False(Editor.frmJump.Visible Or Editor.frmYasumi.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub NextStoresTheSquare()
        Run(Sub()
                ' Square 4 is seeded as plain with a note. The loop writes "+3X" to square 1 with
                ' way 0 and "-2X" to square 2 with way 1, and square 3 becomes rest "R".
                Open(4, 0, "keep")
                For Each way In {0, 1}
                    Editor.Option1(1).PerformClick()
                    Editor.Option2(way).PerformClick()
                    Editor.Text3.Text = CStr(3 - way)
                    Editor.Text2.Text = "X"
                    Editor.btnNext(0).PerformClick()
                Next
                Editor.Option1(2).PerformClick()
                Editor.Text1.Text = "R"
                Editor.btnNext(0).PerformClick()
                ' This Next leaves square 4 untouched, so its type 0 and "keep" must survive.
                ' Index 0 is never a square and stays Nothing.
                Editor.btnNext(0).PerformClick()
                Assert.Equal({0S, 1S, 1S, 2S, 0S}, KomaProperty.Take(5))
                Assert.Equal({Nothing, "+3X", "-2X", "R", "keep"}, KomaComment.Take(5))
            End Sub)
    End Sub

    <Fact>
    Public Sub NextAndBackWalkTheSquaresAsStored()
        Run(Sub()
                Open(2, 1, "-2X", 3, 2, "R")
                ' Two steps from square 1 reach rest square 3, whose note should appear in Text1.
                Editor.btnNext(0).PerformClick()
                Editor.btnNext(0).PerformClick()
                Assert.True(Editor.frmYasumi.Visible)
                Assert.Equal("R", Editor.Text1.Text)
                ' Back to square 2, where SetEditorScreen splits "-2X": "-" checks Option2(1),
                ' Mid(…, 2, 1) gives "2" and Mid(…, 3) gives "X".
                Editor.btnNext(1).PerformClick()
                Assert.Equal("2", Editor.lblkoma.Text)
                Assert.True(Editor.frmJump.Visible)
                Assert.True(Editor.Option2(1).Checked)
                Assert.Equal({"2", "X"}, {Editor.Text3.Text, Editor.Text2.Text})
                ' Leaving square 3 by Back must have kept its rest note.
                Assert.Equal("R", KomaComment(3))
                ' From square 2, 98 clicks reach square 100; the 99th lands on a disabled button,
                ' which PerformClick ignores, so the editor stays open on square 100.
                For i = 1 To 99
                    Editor.btnNext(0).PerformClick()
                Next
                Assert.Equal("100", Editor.lblkoma.Text)
                Assert.False(Editor.btnNext(0).Enabled)
                Assert.True(Editor.btnNext(1).Enabled And Editor.Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub FinishAsksThenSavesTheBoardThatThePlayerLoads()
        ' Taken outside Run so that the player module's private fields can be read by reflection
        ' after the editor's thread has ended.
        Dim player = GetType(MSugoroku.MechamonSugoroku)
        Run(Sub()
                Open(2, 1, "+3X", 3, 2, "R")
                ' Kept in a local because, once the form is closed and disposed, reading the
                ' default instance again would build a new form, and IsDisposed must be checked on
                ' the form that was clicked.
                Dim form = Editor
                Editor.Text4.Text = "T"
                Editor.Text5.Text = "A"
                ' Queues "No" for the finish question and then "OK" for the message box that
                ' follows, and the form must stay open. The later "Yes" saves the board and closes
                ' the form.
                Answer("No", "OK")
                form.btnNext(2).PerformClick()
                Assert.False(form.IsDisposed)
                Answer("Yes")
                form.btnNext(2).PerformClick()
                Assert.True(form.IsDisposed)
            End Sub)
        ' Runs on the test thread and reads the MecGM.sdt that GameClose has just written.
        MSugoroku.MechamonSugoroku.LoadGame()
        Assert.Equal({"T", "A"}, {Hidden(player, "GameMei"), Hidden(player, "GameAuthor")})
        ' Square 1 was never set, so it is written as 0 with an empty note. Index 0 is not in the
        ' file, which is why the note check skips it.
        Assert.Equal({0S, 0S, 1S, 2S, 0S}, CType(Hidden(player, "KomaProperty"), Short()).Take(5))
        Assert.Equal({"", "+3X", "R", ""}, CType(Hidden(player, "KomaComment"), String()).Skip(1).Take(4))
    End Sub

End Class
