''' <summary>
''' Opens each program and checks that the main form reports the control's version in its title and
''' shows the default port, baud rate and timers, six tabs, and a fully visible RetMsg.
''' </summary>
Public Class StartTests

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub MainFormShowsWhatTheControlReports(ByVal Program As Integer)
        Dim Form As Object = FormDriver.Open(Program)
        Try
            Assert.True(Form.Visible)
            Assert.EndsWith(" [ OCX Ver:" & Form.PCCAx1.Version & " ]", CStr(Form.Text))
            Assert.Equal("1", Form.CmbPortNo.Text)
            Assert.Equal("9600", Form.CmbBaudRate.Text)
            Assert.Equal("3000", Form.ACKTimer.Text)
            Assert.Equal("10000", Form.ResponseTimer.Text)
            Assert.Equal(6, Form.MainSSTab.TabPages.Count)
            ' RetMsg's bottom edge is mapped through screen coordinates into the form's client
            ' coordinates, which works however deeply the box is nested.
            Dim RetMsgBottom As Integer = Form.PointToClient(Form.RetMsg.PointToScreen(New Drawing.Point(0, Form.RetMsg.Height))).Y
            Assert.InRange(RetMsgBottom, 0, CInt(Form.ClientSize.Height))
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub
End Class
