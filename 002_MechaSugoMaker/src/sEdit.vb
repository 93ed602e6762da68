''' <summary>
''' Edits a list of numbered entries kept in shared arrays indexed by Nowkoma. Each button click
''' first saves the chosen type and text for the current entry, then moves forward, moves back, or
''' asks before closing. After that, the screen is redrawn for whichever entry is now current.
''' Option changes save the type at once and redraw.
''' </summary>
Friend Class Sedit
	Inherits System.Windows.Forms.Form
	
	Private Sub btnNext_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnNext.Click
		Dim Index As Short = btnNext.GetIndex(eventSender)
        Dim i As Short
		
		' KomaProperty takes the index of the last checked option; if none is checked, it keeps
		' its previous value.
		For i = 0 To 2
			If Option1(i).Checked Then
				KomaProperty(Nowkoma) = i
			End If
		Next i
		
		' For type 1, a sign is joined to Text3 then Text2, so Option2(0) checked with "3" and "x"
		' gives "+3x". Type 0 leaves the comment as it was.
		Select Case KomaProperty(Nowkoma)
			Case 1
				If Option2(0).Checked Then
					KomaComment(Nowkoma) = "+" & Text3.Text & Text2.Text
				Else
					KomaComment(Nowkoma) = "-" & Text3.Text & Text2.Text
				End If
			Case 2
				KomaComment(Nowkoma) = Text1.Text
			Case Else
		End Select
		
		Select Case Index
			Case 0
				Nowkoma = Nowkoma + 1
			Case 1
				Nowkoma = Nowkoma - 1
			Case 2
				Dim response As MsgBoxResult
                response = MsgBox("もう、なおすところはないかな？", MsgBoxStyle.Question Or MsgBoxStyle.YesNo, "めちゃもんすごろくメーカー")
                If response = MsgBoxResult.Yes Then    ' User chose Yes.
                    Call GameClose()
                ElseIf response = MsgBoxResult.No Then   ' User chose No.
                    MsgBox("かんせいしたら、またこのボタンを押してね。", MsgBoxStyle.Information, "めちゃもんすごろくメーカー")
                End If
        End Select

        '一応、表示更新
        Call SetEditorScreen(Nowkoma)
	End Sub
	
	
	Private Sub Sedit_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		
		' Draws entry 1 by argument, then sets the current index to match.
		Call SetEditorScreen(1)
		Nowkoma = 1

        Text4.Text = GameMei
        Text5.Text = GameAuthor

	End Sub
	
    Private Sub Option1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Option1.CheckedChanged
        ' CheckedChanged fires for both the button losing its check and the one gaining it, so
        ' only the newly checked one is acted on.
        If eventSender.Checked Then
            Dim Index As Short = Option1.GetIndex(eventSender)

            KomaProperty(Nowkoma) = Index
            Call SetEditorScreen(Nowkoma)
        End If
	End Sub
	
	''' <summary>
	''' Name and author are copied to shared state on every text change.
	''' </summary>
	Private Sub Text4_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text4.TextChanged
		GameMei = Text4.Text
	End Sub
	
	
	Private Sub Text5_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Text5.TextChanged
		GameAuthor = Text5.Text
	End Sub
	
End Class
