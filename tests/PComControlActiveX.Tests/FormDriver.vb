''' <summary>
''' Drives a program's real MainForm as a user would: shows it, clicks its buttons, answers its
''' message boxes and lets window messages flow between the steps. Program 2008 is 003, program
''' 2005 is 004; the two forms have the same controls, so the tests reach them late bound.
''' </summary>
Friend Module FormDriver

    ''' <summary>
    ''' The texts of the message boxes the form showed, each answered OK at once.
    ''' </summary>
    Public ReadOnly MessageBoxes As New List(Of String)

    Private Answerer As Timer

    Public Function Open(ByVal Program As Integer) As Object
        Dim Form As Object
        MessageBoxes.Clear()
        Answerer = New Timer()
        Answerer.Interval = 10
        AddHandler Answerer.Tick, AddressOf AnswerMessageBoxes
        Answerer.Start()
        If Program = 2008 Then
            Form = New PComControlActiveX_VB2008.MainForm()
        Else
            Form = New PComControlActiveX_VB2005.MainForm()
        End If
        Form.Show()
        Pump()
        Return Form
    End Function

    Public Sub Close(ByVal Form As Object)
        Form.Close()
        Form.Dispose()
        Pump()
        Answerer.Dispose()
    End Sub

    Private Sub AnswerMessageBoxes(ByVal sender As Object, ByVal e As EventArgs)
        Dim Boxes As New List(Of Form)
        For Each Open As Form In Application.OpenForms
            If Open.GetType().Name = "MessageBoxForm" Then Boxes.Add(Open)
        Next
        For Each Box As Form In Boxes
            MessageBoxes.Add(CStr(Box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Box)))
            Box.Close()
        Next
    End Sub

    ''' <summary>
    ''' Lets window messages flow for the given time, so timers and posted events run.
    ''' </summary>
    Public Sub Pump(Optional ByVal Milliseconds As Integer = 30)
        Dim Watch As Stopwatch = Stopwatch.StartNew()
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(1)
        Loop While Watch.ElapsedMilliseconds < Milliseconds
    End Sub

    ''' <summary>
    ''' Brings the button's tab to the front, as a user must, and clicks it.
    ''' </summary>
    Public Sub Click(ByVal Button As Button, Optional ByVal Milliseconds As Integer = 30)
        Dim Parent As Control = Button.Parent
        Do Until Parent Is Nothing
            If TypeOf Parent Is TabPage Then CType(Parent.Parent, TabControl).SelectedTab = Parent
            Parent = Parent.Parent
        Loop
        Assert.True(Button.CanSelect, Button.Name & " cannot be clicked")
        Button.PerformClick()
        Pump(Milliseconds)
    End Sub

    ''' <summary>
    ''' Clicks a check box as the mouse does: the box changes state on the click, then the mouse
    ''' comes up.
    ''' </summary>
    Public Sub ClickBox(ByVal Box As CheckBox)
        Dim Flags As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        GetType(Control).GetMethod("OnClick", Flags).Invoke(Box, New Object() {EventArgs.Empty})
        GetType(Control).GetMethod("OnMouseUp", Flags).Invoke(Box, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 5, 5, 0)})
        Pump()
    End Sub

    ''' <summary>
    ''' What the form shows for the last call: RetVal's code and RetMsg's message.
    ''' </summary>
    Public Function Result(ByVal Form As Object) As String()
        Return New String() {Form.RetVal.Text, Form.RetMsg.Text}
    End Function

    ''' <summary>
    ''' Checks only the given EventMask boxes and sets the mask with the EventMask button.
    ''' </summary>
    Public Sub SetEventMask(ByVal Form As Object, ByVal ParamArray Boxes() As Integer)
        For Box As Integer = 0 To 10
            Form.chEventMask(Box).Checked = Array.IndexOf(Boxes, Box) >= 0
        Next
        Form.chkEventMask(0).Checked = True
        Click(Form.EventMask)
    End Sub

    ''' <summary>
    ''' Runs the action once from the message loop after the given time, as a user's later click
    ''' while a call is still waiting.
    ''' </summary>
    Public Sub Later(ByVal Milliseconds As Integer, ByVal Action As Action)
        Dim Once As New Timer()
        Once.Interval = Milliseconds
        AddHandler Once.Tick, Sub()
                                  Once.Dispose()
                                  Action()
                              End Sub
        Once.Start()
    End Sub

    ''' <summary>
    ''' Every text RetVal shows from now on, in order.
    ''' </summary>
    Public Function RetValHistory(ByVal Form As Object) As List(Of String)
        Dim History As New List(Of String)
        AddHandler CType(Form.RetVal, TextBox).TextChanged, Sub(sender As Object, e As EventArgs) History.Add(CType(sender, TextBox).Text)
        Return History
    End Function
End Module
