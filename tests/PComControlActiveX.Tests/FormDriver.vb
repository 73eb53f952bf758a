''' <summary>
''' Drives a program's real MainForm as a user would: shows it, clicks its buttons and lets
''' window messages flow between the steps. Program 2008 is 003, program 2005 is 004; the two
''' forms have the same controls, so the tests reach them late bound.
''' </summary>
Friend Module FormDriver

    Public Function Open(ByVal Program As Integer) As Object
        Dim Form As Object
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

    Public Sub Click(ByVal Button As Button)
        Button.PerformClick()
        Pump()
    End Sub
End Module
