Option Strict On

Module MechamonSugorokuMaker

    Public KomaProperty(100) As Short
    Public KomaComment(100) As String
    Public Nowkoma As Short '今なおしているコマ
    Public GameMei As String
    Public GameAuthor As String

    ''' <summary>
    ''' This shows square n as it is stored: its type, the frame of that type with the square's note
    ''' in its fields, and the back and next buttons that lead to a square.
    ''' </summary>
    Sub SetEditorScreen(ByVal n As Short)
        Sedit.lblkoma.Text = CStr(n)
        Sedit.Option1(KomaProperty(n)).Checked = True
        Sedit.frmJump.Visible = KomaProperty(n) = 1
        Sedit.frmYasumi.Visible = KomaProperty(n) = 2
        Select Case KomaProperty(n)
            Case 1
                ' A jump note is its sign, its one-character count, then the reason, such as "+3X".
                If Left(KomaComment(n), 1) = "-" Then
                    Sedit.Option2(1S).Checked = True
                Else
                    Sedit.Option2(0S).Checked = True
                End If
                Sedit.Text3.Text = Mid(KomaComment(n), 2, 1)
                Sedit.Text2.Text = Mid(KomaComment(n), 3)
            Case 2
                Sedit.Text1.Text = KomaComment(n)
        End Select
        Sedit.btnNext(1S).Enabled = n > 1
        Sedit.btnNext(0S).Enabled = n < 100
    End Sub

    ''' <summary>
    ''' This saves the board as MecGM.sdt beside the editor, in the form that MSugoroku's LoadGame
    ''' reads, and closes the editor.
    ''' </summary>
    Sub GameClose()
        FileOpen(1, IO.Path.Combine(My.Application.Info.DirectoryPath, "MecGM.sdt"), OpenMode.Output)
        ' Write puts an error code in place of Nothing, so what was never set is written empty.
        WriteLine(1, If(GameMei, ""))
        WriteLine(1, If(GameAuthor, ""))
        For i As Short = 1 To 100
            WriteLine(1, KomaProperty(i), If(KomaComment(i), ""))
        Next
        FileClose(1)
        Sedit.Close()
    End Sub

    <STAThread()> _
    Sub Main()
        Application.Run(Sedit)
    End Sub

End Module
