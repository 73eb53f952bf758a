Imports System.Drawing

''' <summary>
''' The port, line and property jobs of both programs, each through its own buttons.
''' </summary>
Public Class PortAndPropertyTests

    ''' <summary>
    ''' FromOle reads the low byte as red, so the form's OLE colour numbers become ARGB values
    ''' comparable with Color.ToArgb. For example, &amp;HFF is pure red and &amp;HC000 is green.
    ''' </summary>
    Private Shared Function Ole(ByVal Color As Integer) As Integer
        Return ColorTranslator.FromOle(Color).ToArgb()
    End Function

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub PortSettingsSetWritesTheControlAndReadFillsTheForm(ByVal Program As Integer)
        Dim Form As Object = FormDriver.Open(Program)
        Try
            ' The combos and boxes are filled first. Checking OpComSet(0) then writes them all to
            ' the control, and parity entry 1 arrives as "E".
            Form.CmbPortNo.Text = "2"
            Form.CmbBaudRate.Text = "19200"
            Form.CmbDataBit.Text = "7"
            Form.CmbParity.SelectedIndex = 1
            Form.CmbDSRCheck.Text = "True"
            Form.CmbCTSCheck.Text = "True"
            Form.TxtTXBufferSize.Text = "100"
            Form.TxtRXBufferSize.Text = "200"
            Form.OpComSet(0).Checked = True
            Dim Control As Object = Form.PCCAx1
            Assert.Equal(New Object() {2, 19200, "7", "E", True, True, 100, 200}, New Object() {Control.PortNo, Control.BaudRate, Control.DataBit, Control.Parity, Control.DSRCheck, Control.CTSCheck, Control.TXBufferSize, Control.RXBufferSize})
            ' The write colours Label(0); the read below colours Label(1).
            Assert.Equal(Ole(&H8080FF), Form.Label(0).ForeColor.ToArgb())

            Control.PortNo = 3
            Control.BaudRate = 4800
            Control.DataBit = "8"
            Control.Parity = "O"
            Control.DSRCheck = False
            Control.CTSCheck = False
            Control.TXBufferSize = 300
            Control.RXBufferSize = 400
            ' Checking OpComSet(1) reads the control back into the form. Parity "O" is shown as
            ' its combo entry "O：Odd".
            Form.OpComSet(1).Checked = True
            Assert.Equal(New Object() {"3", "4800", "8", "O：Odd", "False", "False", "300", "400"}, New Object() {Form.CmbPortNo.Text, Form.CmbBaudRate.Text, Form.CmbDataBit.Text, Form.CmbParity.Text, Form.CmbDSRCheck.Text, Form.CmbCTSCheck.Text, Form.TxtTXBufferSize.Text, Form.TxtRXBufferSize.Text})
            Assert.Equal(Ole(&HC000), Form.Label(1).ForeColor.ToArgb())
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub GetPortNamesShowsThePorts(ByVal Program As Integer)
        Dim Form As Object = FormDriver.Open(Program)
        Try
            FormDriver.Click(Form.GetPortNames)
            ' Only COM1 is listed, which is why opening port 2 below fails.
            Assert.Equal("COM1", Form.TxtPortNames.Text)
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub OpenAndClosePortShowEachOutcome(ByVal Program As Integer)
        Dim Form As Object = FormDriver.Open(Program)
        Try
            FormDriver.Click(Form.OpenPort)
            Assert.Equal(New String() {"0", "OK"}, FormDriver.Result(Form))
            FormDriver.Click(Form.Claimed)
            Assert.Equal("Port:1 = True", Form.LbClaimed.Text)
            ' A second open of a claimed port gives PORT ERR, and so does a second close.
            FormDriver.Click(Form.OpenPort)
            Assert.Equal(New String() {"101", "PORT ERR"}, FormDriver.Result(Form))
            FormDriver.Click(Form.ClosePort)
            Assert.Equal(New String() {"0", "OK"}, FormDriver.Result(Form))
            FormDriver.Click(Form.ClosePort)
            Assert.Equal(New String() {"101", "PORT ERR"}, FormDriver.Result(Form))
            FormDriver.Click(Form.Claimed)
            Assert.Equal("Port:1 = False", Form.LbClaimed.Text)

            Form.CmbPortNo.Text = "2"
            Form.OpComSet(0).Checked = True
            FormDriver.Click(Form.OpenPort)
            Assert.Equal(New String() {"101", "PORT ERR"}, FormDriver.Result(Form))

            ' Reading first fills the form from the control. The write then sends port 1 with a TX
            ' buffer of 0, which the open refuses with 100 PARAM ERR.
            Form.OpComSet(1).Checked = True
            Form.CmbPortNo.Text = "1"
            Form.TxtTXBufferSize.Text = "0"
            Form.OpComSet(0).Checked = True
            FormDriver.Click(Form.OpenPort)
            Assert.Equal(New String() {"100", "PARAM ERR"}, FormDriver.Result(Form))
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub CommStatusFollowsTheLineControls(ByVal Program As Integer)
        Dim Form As Object = FormDriver.Open(Program)
        Try
            FormDriver.Click(Form.OpenPort)
            FormDriver.Click(Form.CmdGetCommStatus)
            Assert.Equal(New String() {"1 = DSR_ON", "1 = CTS_ON", "1 = RLSD_ON"}, New String() {Form.LbGetCommStatus(0).Text, Form.LbGetCommStatus(1).Text, Form.LbGetCommStatus(2).Text})

            ' DTR off drops DSR and RLSD while CTS stays on; RTS off then drops CTS.
            FormDriver.ClickBox(Form.ChkDTRLineControl)
            FormDriver.Click(Form.CmdGetCommStatus)
            Assert.Equal(New String() {"0 = DSR_OFF", "1 = CTS_ON", "0 = RLSD_OFF", "False"}, New String() {Form.LbGetCommStatus(0).Text, Form.LbGetCommStatus(1).Text, Form.LbGetCommStatus(2).Text, Form.LbDTRLineControl.Text})

            FormDriver.ClickBox(Form.ChkRTSLineControl)
            FormDriver.Click(Form.CmdGetCommStatus)
            Assert.Equal(New String() {"0 = CTS_OFF", "False"}, New String() {Form.LbGetCommStatus(1).Text, Form.LbRTSLineControl.Text})

            FormDriver.ClickBox(Form.ChkBreakControl)
            Assert.Equal("True", Form.LbBreakControl.Text)

            ' Each click of the handshake box flips AutoHandshake.
            FormDriver.ClickBox(Form.CheckHandshake)
            Assert.False(Form.PCCAx1.AutoHandshake)
            FormDriver.ClickBox(Form.CheckHandshake)
            Assert.True(Form.PCCAx1.AutoHandshake)
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub EventMaskIsSetReadAndReleased(ByVal Program As Integer)
        Dim Form As Object = FormDriver.Open(Program)
        Try
            ' Boxes 0, 2 and 7 carry bits 1, 4 and 256, and 1 + 4 + 256 = 261 = &H105.
            ' chkEventMask(1) reads the mask back, so the label shows "x105".
            FormDriver.SetEventMask(Form, 0, 2, 7)
            Form.chkEventMask(1).Checked = True
            FormDriver.Click(Form.EventMask)
            Assert.Equal("x105", Form.LbEventMaskRD.Text)

            ' chkEventMask(2) releases the mask, so the read that follows shows "x0".
            Form.chkEventMask(2).Checked = True
            FormDriver.Click(Form.EventMask)
            Form.chkEventMask(1).Checked = True
            FormDriver.Click(Form.EventMask)
            Assert.Equal("x0", Form.LbEventMaskRD.Text)
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    ''' <summary>
    ''' Each box sets its own event's bit (the eighth skips 128), which its tooltip names, and
    ''' EVT_PCX_ALL sets every bit whatever the boxes say.
    ''' </summary>
    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub EventMaskBoxesSetTheirBitsAndAllSetsEvery(ByVal Program As Integer)
        Dim Form As Object = FormDriver.Open(Program)
        Try
            ' The bit for each box in order. Box 7 is 256, not 128.
            Dim Bits() As Integer = {1, 2, 4, 8, 16, 32, 64, 256, 512, 1024, 2048}
            For Box As Integer = 0 To 10
                FormDriver.SetEventMask(Form, Box)
                Assert.Equal(Bits(Box), Form.PCCAx1.EventMask)
                ' For box 7, for example, the tooltip must end with "[0x00000100]".
                Assert.EndsWith(String.Format("[0x{0:X8}]", Bits(Box)), CStr(Form.ToolTip1.GetToolTip(Form.chEventMask(Box))))
            Next
            ' With EVT_PCX_ALL checked, the mask reads back as all 32 bits set, whatever the
            ' single boxes hold.
            Form.chEventMaskAll.Checked = True
            FormDriver.Click(Form.EventMask)
            Form.chkEventMask(1).Checked = True
            FormDriver.Click(Form.EventMask)
            Assert.Equal("xFFFFFFFF", Form.LbEventMaskRD.Text)
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    ''' <summary>
    ''' A line change whose bit is set raises pcxCommEvent; for DSR and BREAK the form closes the
    ''' port, then says so.
    ''' </summary>
    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub DsrAndBreakEventsCloseThePort(ByVal Program As Integer)
        Dim Form As Object = FormDriver.Open(Program)
        Try
            ' Boxes 4 and 6, bits 16 and 64 by the table above, make DTR and break changes raise
            ' pcxCommEvent.
            FormDriver.SetEventMask(Form, 4, 6)
            FormDriver.Click(Form.OpenPort)
            ' DTR off drops DSR, which raises the event. The form closes the port, shows its
            ' message and brings tab 4 to the front.
            FormDriver.ClickBox(Form.ChkDTRLineControl)
            FormDriver.Pump(100)
            Assert.Equal({"EVT_PCX_DSR with pcxClosePort Execute"}, FormDriver.MessageBoxes)
            Assert.False(Form.PCCAx1.Claimed)
            Assert.Equal(4, Form.MainSSTab.SelectedIndex)

            FormDriver.Click(Form.OpenPort)
            FormDriver.ClickBox(Form.ChkBreakControl)
            FormDriver.Pump(100)
            ' MessageBoxes has kept the DSR message since Open, so the break message is entry 1.
            Assert.Equal("EVT_PCX_BREAK with pcxClosePort Execute", FormDriver.MessageBoxes(1))
            Assert.False(Form.PCCAx1.Claimed)
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    ''' <summary>
    ''' Option 0 writes the combo's flag and shows what the control holds, option 1 reads it and
    ''' selects it in the combo; the label turns red for True.
    ''' </summary>
    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub CancelFlagIsSetAndRead(ByVal Program As Integer)
        Dim Form As Object = FormDriver.Open(Program)
        Try
            ' Entry 0 writes True. The label shows it on the red &H8080FF background.
            Form.OpCancelFlag(0).Checked = True
            Form.CbCancelFlag.SelectedIndex = 0
            FormDriver.Click(Form.CancelFlag)
            Assert.True(Form.PCCAx1.CancelFlag)
            Assert.Equal("True", Form.LbCancelFlag.Text)
            Assert.Equal(Ole(&H8080FF), Form.LbCancelFlag.BackColor.ToArgb())

            ' In read mode the combo is set from the control: it shows True even though entry 1
            ' was chosen.
            Form.OpCancelFlag(1).Checked = True
            Form.CbCancelFlag.SelectedIndex = 1
            FormDriver.Click(Form.CancelFlag)
            Assert.Equal("True", Form.CbCancelFlag.Text)

            ' Writing entry 1 clears the flag, and the label turns grey (&HE0E0E0).
            Form.OpCancelFlag(0).Checked = True
            Form.CbCancelFlag.SelectedIndex = 1
            FormDriver.Click(Form.CancelFlag)
            Assert.False(Form.PCCAx1.CancelFlag)
            Assert.Equal(Ole(&HE0E0E0), Form.LbCancelFlag.BackColor.ToArgb())
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub SendButtonsWriteTheTimersAndShowThemBack(ByVal Program As Integer)
        Dim Form As Object = FormDriver.Open(Program)
        Try
            Form.ACKTimer.Text = "500"
            Form.ResponseTimer.Text = "700"
            ' Without an open port the receive fails, but it still writes both timers to the
            ' control first and shows them back.
            FormDriver.Click(Form.ReceiveData)
            Assert.Equal(New Object() {500, 700, "500", "700"}, New Object() {Form.PCCAx1.ACKTimer, Form.PCCAx1.ResponseTimer, Form.LbACKTimer.Text, Form.LbResponseTimer.Text})
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub SendDataIsSetAndRead(ByVal Program As Integer)
        Dim Form As Object = FormDriver.Open(Program)
        Try
            Form.TxtSendDataWR.Text = "ABC"
            FormDriver.Click(Form.SendDataSet)
            Assert.Equal("ABC", Form.PCCAx1.SendData)
            ' The read box is emptied so that the assertion proves SendDataRead filled it.
            Form.TxtSendDataRD.Text = ""
            FormDriver.Click(Form.SendDataRead)
            Assert.Equal("ABC", Form.TxtSendDataRD.Text)
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub CommandSettingsAreSetReadAndLogWhatIsSent(ByVal Program As Integer)
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "pccax-log-" & Program)
        IO.Directory.CreateDirectory(Folder)
        ' The old log is removed, so the exact three-line match below sees this run only.
        IO.File.Delete(IO.Path.Combine(Folder, "PCCAx.log"))
        Dim Form As Object = FormDriver.Open(Program)
        Try
            Form.SendDelayTimeTxt.Text = "5"
            Form.WriteFileTimeOutText.Text = "2000"
            Form.LogFlagText.Text = "1"
            Form.LogFileFolderText.Text = Folder
            FormDriver.Click(Form.SetCommand)
            ' Every box is emptied before the read, so the assertion proves that ReadCommand
            ' refilled them from the control.
            Form.SendDelayTimeTxt.Text = ""
            Form.WriteFileTimeOutText.Text = ""
            Form.LogFlagText.Text = ""
            Form.LogFileFolderText.Text = ""
            FormDriver.Click(Form.ReadCommand)
            Assert.Equal(New String() {"5", "2000", "1", Folder}, New String() {Form.SendDelayTimeTxt.Text, Form.WriteFileTimeOutText.Text, Form.LogFlagText.Text, Form.LogFileFolderText.Text})

            FormDriver.Click(Form.OpenPort)
            Form.TxtSendDataWR.Text = "AB"
            FormDriver.Click(Form.SendData)
            ' With logging on, one send writes one ">" line for what was sent and two "<" lines
            ' for what came back.
            Assert.Equal({"> 0241420300", "< 06", "< 0231303041420331"}, IO.File.ReadAllLines(IO.Path.Combine(Folder, "PCCAx.log")))
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub VersionButtonShowsTheControlsVersion(ByVal Program As Integer)
        Dim Form As Object = FormDriver.Open(Program)
        Try
            Form.LbVersion.Text = ""
            FormDriver.Click(Form.Version)
            ' The label must show exactly the control's Version and not stay empty.
            Assert.Equal(Form.PCCAx1.Version, Form.LbVersion.Text)
            Assert.NotEqual("", Form.LbVersion.Text)
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    ''' <summary>
    ''' Closing the form closes the port first, and only when the control reports it claimed.
    ''' </summary>
    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub ClosingTheFormClosesAClaimedPortOnly(ByVal Program As Integer)
        Dim Form As Object = FormDriver.Open(Program)
        ' The port was never opened, so closing the form makes no port call and RetVal stays "".
        FormDriver.Close(Form)
        Assert.Equal("", Form.RetVal.Text)

        Form = FormDriver.Open(Program)
        Dim Control As Object = Form.PCCAx1
        FormDriver.Click(Form.OpenPort)
        ' RetVal is cleared so that the "0" after closing can only come from the form's own port
        ' close.
        Form.RetVal.Text = ""
        FormDriver.Close(Form)
        Assert.Equal("0", Form.RetVal.Text)
        Assert.False(Control.Claimed)
    End Sub

    ''' <summary>
    ''' RetVal's text picks RetMsg's message and the colour of both boxes.
    ''' </summary>
    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub RetValShowsTheMessageAndColourOfEachCode(ByVal Program As Integer)
        ' In OLE colour order red is the low byte, so &HFF is pure red.
        Dim Green As Integer = &HC000, Red As Integer = &HFF
        Dim Codes(,) As Object = {{"0", "OK", Green}, {"1", "OK", &HFFBF00}, {"2", "ACK", Green}, {"3", "NAK", Green}, {"10", "RESPONSE", Green}, {"11", "READY", Green}, {"12", "BUSY", &HFF80FF}, {"20", "CANCELED", &H80FFFF}, {"30", "FAILURE", Green}, {"100", "PARAM ERR", Red}, {"101", "PORT ERR", Red}, {"110", "RES TIMEOUT", Red}, {"111", "CTS TIMEOUT", Red}, {"112", "DSR ERR", Red}, {"113", "BUSY STATUS TIMEOUT ERR", Red}, {"120", "BCC ERR", Red}, {"130", "OTHER ERR", Red}, {"140", "非同期処理実行中！", Red}, {"200", "COMM WRITE ERR", Red}, {"201", "COMM READ ERR", Red}}
        Dim Form As Object = FormDriver.Open(Program)
        Try
            For Row As Integer = 0 To Codes.GetUpperBound(0)
                ' Setting RetVal's text alone drives RetMsg's text and both boxes' colours. An
                ' empty text empties RetMsg.
                Form.RetVal.Text = Codes(Row, 0)
                Assert.Equal(Codes(Row, 1), Form.RetMsg.Text)
                Assert.Equal(Ole(Codes(Row, 2)), Form.RetMsg.BackColor.ToArgb())
                Assert.Equal(Ole(Codes(Row, 2)), Form.RetVal.BackColor.ToArgb())
            Next
            Form.RetVal.Text = ""
            Assert.Equal("", Form.RetMsg.Text)
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub TheControlsOwnCallsConvertAndClear(ByVal Program As Integer)
        Dim Form As Object = FormDriver.Open(Program)
        Try
            Dim Control As Object = Form.PCCAx1
            Assert.Equal("41422E", Control.pcxCharAscHConv(0, "AB."))
            Assert.Equal("AB.", Control.pcxCharAscHConv(1, "41422E"))
            ' The expected "B1" equals the hex sum 41 + 42 + 2E, the codes of "AB." shown one line
            ' up.
            Assert.Equal("B1", Control.pcxDataSumCalc("AB."))
            Dim Jis As String = ChrW(27) & "$B$""" & ChrW(27) & "(B"
            Dim ShiftJis As String = ChrW(&H82) & ChrW(&HA0)
            Assert.Equal(ShiftJis, Control.pcxJISconvSJIS(0, Jis))
            Assert.Equal(Jis, Control.pcxJISconvSJIS(1, ShiftJis))
            Control.ReceiveData = "X"
            Control.PollCmdComSts = "1"
            Control.HFReceiveData = "Y"
            ' pcxResPropertyClear empties all three response properties that were set above.
            Control.pcxResPropertyClear()
            Assert.Equal(New String() {"", "", ""}, New String() {Control.ReceiveData, Control.PollCmdComSts, Control.HFReceiveData})
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub
End Class
