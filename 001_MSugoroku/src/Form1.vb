' Handles form events with shared state: the dice button clears SaikoroMove except on the
' computer's turn, loading calls ShowMap(0, 0), and closing ends the program unless Windows is
' shutting down.
Option Strict Off
Option Explicit On

Partial Friend Class Form1
    Inherits System.Windows.Forms.Form
    Private Sub btnSaikoro_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles btnSaikoro.Click
        ' On the computer's turn (Jidou set and NowJunban 1), clicks leave SaikoroMove unchanged.
        If Jidou And NowJunban = 1 Then
            Exit Sub
        End If
        SaikoroMove = False
    End Sub
    Private Sub Form1_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Call ShowMap(0, 0)
    End Sub
    Private Sub Form1_FormClosing(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' End stops the whole program at once; during a Windows shutdown it is skipped and the
        ' close proceeds normally.
        If eventArgs.CloseReason <> System.Windows.Forms.CloseReason.WindowsShutDown Then
            End
        End If
    End Sub
End Class
