' Stand-in for the control arrays of the VB6 compatibility library, which is not to be had under
' Mono: only what the upgraded forms call.

''' <summary>
''' Holds the controls of one VB6 control array by their index.
''' </summary>
Public MustInherit Class BaseControlArray
    Inherits Component
    Implements ISupportInitialize

    Private ReadOnly Members As New Dictionary(Of Short, Control)

    Public Sub New(ByVal Container As IContainer)
        Container.Add(Me)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub

    Public Sub SetIndex(ByVal o As Control, ByVal Index As Short)
        Members(Index) = o
        HookUpControlEvents(o)
    End Sub

    Public Function GetIndex(ByVal o As Control) As Short
        For Each Member As KeyValuePair(Of Short, Control) In Members
            If Member.Value Is o Then Return Member.Key
        Next
        Return -1
    End Function

    Protected Function BaseGetItem(ByVal Index As Short) As Control
        Return Members(Index)
    End Function

    Protected Overridable Sub HookUpControlEvents(ByVal o As Control)
    End Sub
End Class

''' <summary>
''' A control array of one kind of control, whose default property is the control at an index.
''' </summary>
Public Class ControlArray(Of T As Control)
    Inherits BaseControlArray

    Public Sub New(ByVal Container As IContainer)
        MyBase.New(Container)
    End Sub

    Default Public ReadOnly Property Item(ByVal Index As Short) As T
        Get
            Return BaseGetItem(Index)
        End Get
    End Property
End Class

''' <summary>
''' Raises CheckedChanged for any of its buttons, with that button as sender.
''' </summary>
Public Class RadioButtonArray
    Inherits ControlArray(Of RadioButton)

    Public Event CheckedChanged As EventHandler

    Public Sub New(ByVal Container As IContainer)
        MyBase.New(Container)
    End Sub

    Protected Overrides Sub HookUpControlEvents(ByVal o As Control)
        AddHandler CType(o, RadioButton).CheckedChanged, Sub(sender As Object, e As EventArgs) RaiseEvent CheckedChanged(sender, e)
    End Sub
End Class

''' <summary>
''' Raises CheckedChanged for any of its boxes, with that box as sender.
''' </summary>
Public Class CheckBoxArray
    Inherits ControlArray(Of CheckBox)

    Public Event CheckedChanged As EventHandler

    Public Sub New(ByVal Container As IContainer)
        MyBase.New(Container)
    End Sub

    Protected Overrides Sub HookUpControlEvents(ByVal o As Control)
        AddHandler CType(o, CheckBox).CheckedChanged, Sub(sender As Object, e As EventArgs) RaiseEvent CheckedChanged(sender, e)
    End Sub
End Class

Public Class LabelArray
    Inherits ControlArray(Of Label)

    Public Sub New(ByVal Container As IContainer)
        MyBase.New(Container)
    End Sub
End Class

Public Class GroupBoxArray
    Inherits ControlArray(Of GroupBox)

    Public Sub New(ByVal Container As IContainer)
        MyBase.New(Container)
    End Sub
End Class
