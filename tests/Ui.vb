Imports System.Runtime.ExceptionServices
Imports System.Threading
Imports System.Windows.Forms

''' <summary>
''' Runs a test on a thread of its own, as a program's Main runs, and acts on it as a person would:
''' it answers the modal dialogs and clicks while the thread handles events.
''' </summary>
Friend Module Ui

    Sub Run(ByVal body As Action)
        Dim failure As ExceptionDispatchInfo = Nothing
        Dim main As New Thread(Sub()
                                   Try
                                       body()
                                   Catch ex As Exception
                                       failure = ExceptionDispatchInfo.Capture(ex)
                                   End Try
                               End Sub)
        main.IsBackground = True
        main.SetApartmentState(ApartmentState.STA)
        main.Start()
        If Not main.Join(TimeSpan.FromMinutes(5)) Then Throw New TimeoutException("The program did not come back.")
        failure?.Throw()
    End Sub

    ''' <summary>Calls act every 20 ms while the thread handles events, in a dialog or the game's loop.</summary>
    Sub Every(ByVal act As Action)
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub() act()
        timer.Start()
    End Sub

    ''' <summary>
    ''' Answers the modal dialogs in turn: an input box gets the reply typed and OK, a message box the
    ''' button that the reply names.
    ''' </summary>
    Sub Answer(ParamArray replies As String())
        Dim left As New Queue(Of String)(replies)
        Dim answered As New List(Of Form)
        Every(Sub()
                  Dim dialog = Application.OpenForms.OfType(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso Not answered.Contains(f))
                  If dialog Is Nothing OrElse left.Count = 0 Then Return
                  answered.Add(dialog)
                  Dim box = dialog.Controls.OfType(Of TextBox)().FirstOrDefault()
                  If box Is Nothing Then
                      dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = left.Peek()).PerformClick()
                  Else
                      box.Text = left.Peek()
                      dialog.AcceptButton.PerformClick()
                  End If
                  left.Dequeue()
              End Sub)
    End Sub

    ''' <summary>A private field of a program's module, such as the board or the pieces' places.</summary>
    Function Hidden(ByVal owner As Type, ByVal name As String) As Object
        Return owner.GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing)
    End Function

    Sub SetHidden(ByVal owner As Type, ByVal name As String, ByVal value As Object)
        owner.GetField(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, value)
    End Sub

End Module
