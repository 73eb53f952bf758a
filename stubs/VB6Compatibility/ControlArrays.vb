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

Public Class RadioButtonArray
    Inherits BaseControlArray

    Public Event CheckedChanged As EventHandler

    Public Sub New(ByVal Container As IContainer)
        MyBase.New(Container)
    End Sub

    Default Public ReadOnly Property Item(ByVal Index As Short) As RadioButton
        Get
            Return BaseGetItem(Index)
        End Get
    End Property

    Protected Overrides Sub HookUpControlEvents(ByVal o As Control)
        AddHandler CType(o, RadioButton).CheckedChanged, AddressOf OnCheckedChanged
    End Sub

    Private Sub OnCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent CheckedChanged(sender, e)
    End Sub
End Class

Public Class CheckBoxArray
    Inherits BaseControlArray

    Public Event CheckedChanged As EventHandler

    Public Sub New(ByVal Container As IContainer)
        MyBase.New(Container)
    End Sub

    Default Public ReadOnly Property Item(ByVal Index As Short) As CheckBox
        Get
            Return BaseGetItem(Index)
        End Get
    End Property

    Protected Overrides Sub HookUpControlEvents(ByVal o As Control)
        AddHandler CType(o, CheckBox).CheckedChanged, AddressOf OnCheckedChanged
    End Sub

    Private Sub OnCheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        RaiseEvent CheckedChanged(sender, e)
    End Sub
End Class

Public Class LabelArray
    Inherits BaseControlArray

    Public Sub New(ByVal Container As IContainer)
        MyBase.New(Container)
    End Sub

    Default Public ReadOnly Property Item(ByVal Index As Short) As Label
        Get
            Return BaseGetItem(Index)
        End Get
    End Property
End Class

Public Class GroupBoxArray
    Inherits BaseControlArray

    Public Sub New(ByVal Container As IContainer)
        MyBase.New(Container)
    End Sub

    Default Public ReadOnly Property Item(ByVal Index As Short) As GroupBox
        Get
            Return BaseGetItem(Index)
        End Get
    End Property
End Class
