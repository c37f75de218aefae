' Stand-in for the VB6 compatibility library's control arrays and VB6.CopyArray, which are not to be had
' on this machine. Only the members that the forms call are here.
Imports System.ComponentModel

Namespace VB6

    ''' <summary>
    ''' Controls of one kind, each known by an index. A control's events reach the array from the
    ''' moment SetIndex gives it its index.
    ''' </summary>
    Public MustInherit Class ControlArray(Of T As Control)
        Inherits Component
        Implements ISupportInitialize

        Private ReadOnly controls As New Dictionary(Of Short, T)

        Protected Sub New(ByVal container As IContainer)
            container.Add(Me)
        End Sub

        Public Sub SetIndex(ByVal ctl As T, ByVal index As Short)
            controls(index) = ctl
            HookEvents(ctl)
        End Sub

        Public Function GetIndex(ByVal ctl As T) As Short
            For Each pair As KeyValuePair(Of Short, T) In controls
                If pair.Value Is ctl Then Return pair.Key
            Next
            Throw New ArgumentException("The control is not in this array.")
        End Function

        Default Public ReadOnly Property Item(ByVal index As Short) As T
            Get
                Return controls(index)
            End Get
        End Property

        ''' <summary>Forwards the events of a control that has just been given its index.</summary>
        Protected Overridable Sub HookEvents(ByVal ctl As T)
        End Sub

        ' Nothing waits for the end of initialization: events reach the array from SetIndex on.
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class CheckBoxArray
        Inherits ControlArray(Of CheckBox)
        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub
    End Class

    Public Class GroupBoxArray
        Inherits ControlArray(Of GroupBox)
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

    Public Class RadioButtonArray
        Inherits ControlArray(Of RadioButton)

        Public Event CheckedChanged As EventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub HookEvents(ByVal ctl As RadioButton)
            AddHandler ctl.CheckedChanged, Sub(sender, e) RaiseEvent CheckedChanged(sender, e)
        End Sub
    End Class

    Public Class TextBoxArray
        Inherits ControlArray(Of TextBox)

        Public Event TextChanged As EventHandler

        Public Sub New(ByVal container As IContainer)
            MyBase.New(container)
        End Sub

        Protected Overrides Sub HookEvents(ByVal ctl As TextBox)
            AddHandler ctl.TextChanged, Sub(sender, e) RaiseEvent TextChanged(sender, e)
        End Sub
    End Class

    Public Module ArrayCopy
        ''' <summary>Returns a copy of the array, so that the caller's array can change afterwards.</summary>
        Public Function CopyArray(ByVal source As Array) As Array
            Return CType(source.Clone(), Array)
        End Function
    End Module

End Namespace
