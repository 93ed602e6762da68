' Stand-in for the VB6 compatibility library (Microsoft.VisualBasic.Compatibility.VB6), which is
' not to be had here. It holds only what the two programs' forms and modules call: the control
' arrays that the upgraded designers build, and the twips-to-pixels conversion.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' A VB6 control array: the designer registers each member under its index, and the code finds a
''' member by its index or the index of the member that raised an event.
''' </summary>
Public MustInherit Class ControlArray(Of T As Control)
    Inherits Component
    Implements ISupportInitialize

    Private ReadOnly Members As New Dictionary(Of Short, T)

    Public Sub New(ByVal container As IContainer)
        container.Add(Me)
    End Sub

    Public Sub SetIndex(ByVal member As T, ByVal index As Short)
        Members(index) = member
        Hook(member)
    End Sub

    Public Function GetIndex(ByVal member As T) As Short
        For Each pair As KeyValuePair(Of Short, T) In Members
            If pair.Value Is member Then Return pair.Key
        Next
        Throw New ArgumentException("Not a member of this control array.")
    End Function

    Default Public ReadOnly Property Item(ByVal index As Short) As T
        Get
            Return Members(index)
        End Get
    End Property

    ''' <summary>Hands the array's own event on from a member that has just been registered.</summary>
    Protected Overridable Sub Hook(ByVal member As T)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Public Class PictureBoxArray
    Inherits ControlArray(Of PictureBox)

    Public Sub New(ByVal container As IContainer)
        MyBase.New(container)
    End Sub
End Class

Public Class LabelArray
    Inherits ControlArray(Of Label)

    Public Sub New(ByVal container As IContainer)
        MyBase.New(container)
    End Sub
End Class

Public Class ButtonArray
    Inherits ControlArray(Of Button)

    ''' <summary>Raised for a click on any member, with that member as the sender.</summary>
    Public Event Click As EventHandler

    Public Sub New(ByVal container As IContainer)
        MyBase.New(container)
    End Sub

    Protected Overrides Sub Hook(ByVal member As Button)
        AddHandler member.Click, Sub(sender, e) RaiseEvent Click(sender, e)
    End Sub
End Class

Public Class RadioButtonArray
    Inherits ControlArray(Of RadioButton)

    ''' <summary>Raised when any member is checked or cleared, with that member as the sender.</summary>
    Public Event CheckedChanged As EventHandler

    Public Sub New(ByVal container As IContainer)
        MyBase.New(container)
    End Sub

    Protected Overrides Sub Hook(ByVal member As RadioButton)
        AddHandler member.CheckedChanged, Sub(sender, e) RaiseEvent CheckedChanged(sender, e)
    End Sub
End Class

''' <summary>Converts VB6 twips (1440 to the inch) to pixels at the screen's resolution.</summary>
Public Module Twips
    Public Function TwipsToPixelsX(ByVal x As Double) As Double
        Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
            Return x * g.DpiX / 1440
        End Using
    End Function

    Public Function TwipsToPixelsY(ByVal y As Double) As Double
        Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
            Return y * g.DpiY / 1440
        End Using
    End Function
End Module
