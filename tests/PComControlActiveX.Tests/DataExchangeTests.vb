''' <summary>
''' The data exchange jobs of both programs: send, receive, command, HF, binary, buffers,
''' asynchronous calls, cancel and events, each through the form's own buttons.
''' </summary>
Public Class DataExchangeTests

    ''' <summary>
    ''' The characters 2 and 3 around AB, then an X. The tests below show the port answers this
    ''' frame with 120 BCC ERR on a send and with NAK on an HF receive.
    ''' </summary>
    Private Shared ReadOnly BadFrame As String = ChrW(2) & "AB" & ChrW(3) & "X"

    ''' <summary>
    ''' Both timer boxes get the same short time so that any wait in a test ends quickly. The call
    ''' buttons read these boxes when clicked (SendButtonsWriteTheTimersAndShowThemBack shows this
    ''' for ReceiveData), so filling them after OpenPort is enough.
    ''' </summary>
    Private Shared Function OpenWithPort(ByVal Program As Integer, ByVal Timer As String) As Object
        Dim Form As Object = FormDriver.Open(Program)
        ' The port is opened first; otherwise every later call would end with 101 PORT ERR instead
        ' of the outcome under test.
        FormDriver.Click(Form.OpenPort)
        Form.ACKTimer.Text = Timer
        Form.ResponseTimer.Text = Timer
        Return Form
    End Function

    ''' <summary>
    ''' Sends SendData as it is, without waiting for the ACK, so the answer stays in the buffer.
    ''' </summary>
    Private Shared Sub SendLeavingTheAnswer(ByVal Form As Object, ByVal Text As String, ByVal StxEtxBcc As String)
        Form.TxtSendDataWR.Text = Text
        ' An ACK check of 0 makes the send return 0 OK without reading, so the answer is still
        ' waiting for the receive call that follows.
        Form.sdACKCheck.Text = "0"
        Form.sdStxEtxBcc.Text = StxEtxBcc
        FormDriver.Click(Form.SendData)
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub SendDataShowsAckOkAndItsErrors(ByVal Program As Integer)
        ' Each program gets its own folder, so the two theory cases never count each other's log
        ' lines.
        Dim Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "pccax-send-" & Program)
        IO.Directory.CreateDirectory(Folder)
        ' File.Delete does not throw when the file is absent. Removing an old log means the count
        ' of ">" lines below covers this run only.
        IO.File.Delete(IO.Path.Combine(Folder, "PCCAx.log"))
        Dim Form As Object = OpenWithPort(Program, "200")
        Try
            Form.TxtSendDataWR.Text = "AB"
            ' With an ACK check of 1 the send waits for the answer and shows 2 ACK. The next send
            ' uses 0 and shows 0 OK while leaving its answer buffered.
            Form.sdACKCheck.Text = "1"
            FormDriver.Click(Form.SendData)
            Assert.Equal({"2", "ACK"}, FormDriver.Result(Form))
            Form.sdACKCheck.Text = "0"
            FormDriver.Click(Form.SendData)
            Assert.Equal({"0", "OK"}, FormDriver.Result(Form))

            Form.LogFlagText.Text = "1"
            Form.LogFileFolderText.Text = Folder
            FormDriver.Click(Form.SetCommand)
            ' The buffer clear drops the answer that the ACK-less send left, so it cannot be read
            ' as the reply to the bad frame.
            FormDriver.Click(Form.ComBufferClear)
            Form.TxtSendDataWR.Text = BadFrame
            Form.sdACKCheck.Text = "1"
            ' A retry count of 2 means one first try plus two retries. The log therefore holds 3
            ' lines starting with ">", as asserted below.
            Form.sdRetryCount.Text = "2"
            Form.sdStxEtxBcc.Text = "0"
            FormDriver.Click(Form.SendData)
            Assert.Equal({"120", "BCC ERR"}, FormDriver.Result(Form))
            Assert.Equal(3, Array.FindAll(IO.File.ReadAllLines(IO.Path.Combine(Folder, "PCCAx.log")), Function(Line) Line.StartsWith(">")).Length)

            Form.TxtSendDataWR.Text = "AB"
            Form.sdStxEtxBcc.Text = "1"
            ' DSR check True is written to the control when OpComSet(0) is checked. Clicking DTR
            ' off then drops DSR, as CommStatusFollowsTheLineControls shows, so the send fails
            ' with 112.
            Form.CmbDSRCheck.Text = "True"
            Form.OpComSet(0).Checked = True
            FormDriver.ClickBox(Form.ChkDTRLineControl)
            FormDriver.Click(Form.SendData)
            Assert.Equal({"112", "DSR ERR"}, FormDriver.Result(Form))

            ' DTR goes back on. Checking OpComSet(1) first fills the form from the control, so the
            ' write through OpComSet(0) changes only the TX buffer size. A 4-byte buffer makes
            ' this send give 130.
            FormDriver.ClickBox(Form.ChkDTRLineControl)
            Form.OpComSet(1).Checked = True
            Form.TxtTXBufferSize.Text = "4"
            Form.OpComSet(0).Checked = True
            FormDriver.Click(Form.SendData)
            Assert.Equal({"130", "OTHER ERR"}, FormDriver.Result(Form))
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub ReceiveDataReadsFramedAndRawResponsesAndTimesOut(ByVal Program As Integer)
        Dim Form As Object = OpenWithPort(Program, "200")
        Try
            ' The answer to "AB" is left in the buffer, then read synchronously (mode 0) with
            ' STX/ETX/BCC framing on.
            SendLeavingTheAnswer(Form, "AB", "1")
            Form.rdResponseMode.Text = "0"
            Form.rdACKResponse.Text = "1"
            Form.rdStxEtxBcc.Text = "1"
            FormDriver.Click(Form.ReceiveData)
            Assert.Equal({"10", "RESPONSE"}, FormDriver.Result(Form))
            ' Substring(1) skips the first character. The length box counts it too: 1 skipped
            ' character plus the 4 of "00AB" gives 5.
            Assert.Equal({"00AB", "5"}, New String() {Form.TxtReceiveData.Text.Substring(1), Form.TxtReceiveDataLen.Text})

            ' Sending with framing off and receiving with framing off still yields "00CD".
            SendLeavingTheAnswer(Form, "CD", "0")
            Form.rdStxEtxBcc.Text = "0"
            FormDriver.Click(Form.ReceiveData)
            Assert.Equal({"10", "RESPONSE"}, FormDriver.Result(Form))
            Assert.Equal("00CD", Form.TxtReceiveData.Text.Substring(1))

            ' Nothing is left in the buffer now, so the receive waits out the 200 ms response
            ' timer and shows 110.
            FormDriver.Click(Form.ReceiveData)
            Assert.Equal({"110", "RES TIMEOUT"}, FormDriver.Result(Form))
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub SendDataBCCRRShowsTheResponse(ByVal Program As Integer)
        Dim Form As Object = OpenWithPort(Program, "200")
        Try
            Form.TxtSendDataWR.Text = "XYZ"
            Form.sdrrResponseMode.Text = "0"
            ' The reply to "XYZ" is read as "00XYZ". The length box shows 6: one skipped leading
            ' character plus five.
            Form.sdrrRetryCount.Text = "3"
            FormDriver.Click(Form.SendDataRR)
            Assert.Equal({"10", "RESPONSE"}, FormDriver.Result(Form))
            Assert.Equal({"00XYZ", "6"}, New String() {Form.TxtReceiveData.Text.Substring(1), Form.TxtReceiveDataLen.Text})
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    ''' <summary>
    ''' Option "Non" only sends the command; the pcxReceiveResponse() option reads its response
    ''' into the poll boxes before the send's own result is shown.
    ''' </summary>
    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub SendCommandAndItsReceiveOption(ByVal Program As Integer)
        Dim Form As Object = OpenWithPort(Program, "200")
        Try
            Form.TxtSendDataWR.Text = "ST"
            Form.rrRecMode.Text = "0"
            ' Mode 0 with a timeout of 0 is used for the receive option chosen next. On the first
            ' click, before that option is picked, the send only reports ACK and TxtResDATA stays
            ' empty.
            Form.rrTimeOut.Text = "0"
            FormDriver.Click(Form.SendCommand)
            Assert.Equal({"2", "ACK"}, FormDriver.Result(Form))
            Assert.Equal("", Form.TxtResDATA.Text)

            ' Option 1 fills COMSTS, SEN, ERR and the data box from the response. RetVal still
            ' ends at 2 ACK because the send's own result is shown after the read.
            Form.OpSendCommand(1).Checked = True
            FormDriver.Click(Form.SendCommand)
            Assert.Equal({"2", "ACK"}, FormDriver.Result(Form))
            Assert.Equal({"0", "0", "0", "ST"}, New String() {Form.TxtCOMSTS.Text, Form.TxtSEN.Text, Form.TxtERR.Text, Form.TxtResDATA.Text})
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub PollingShowsReadyBusyAndTheBusyTimeout(ByVal Program As Integer)
        Dim Form As Object = OpenWithPort(Program, "200")
        Try
            Form.TxtSendDataWR.Text = "ST"
            Form.scrrRecMode.Text = "0"
            ' A busy timeout of 0 makes a single poll: a ready device gives 11 READY with COMSTS
            ' 0.
            Form.scrrBusyTimeOut.Text = "0"
            FormDriver.Click(Form.SendCommandRR)
            Assert.Equal({"11", "READY"}, FormDriver.Result(Form))
            Assert.Equal({"0", "0", "0", "ST"}, New String() {Form.TxtCOMSTS.Text, Form.TxtSEN.Text, Form.TxtERR.Text, Form.TxtResDATA.Text})

            ' After an eight-character SendDataRR, the next poll shows 12 BUSY with COMSTS 1.
            Form.TxtSendDataWR.Text = "ABCDEFGH"
            FormDriver.Click(Form.SendDataRR)
            Form.TxtSendDataWR.Text = "ST"
            FormDriver.Click(Form.SendCommandRR)
            Assert.Equal({"12", "BUSY"}, FormDriver.Result(Form))
            Assert.Equal("1", Form.TxtCOMSTS.Text)
            ' A 100 ms busy timeout runs out while the device is still busy, giving 113. The 3000
            ' ms timeout that follows lasts long enough to end at 11 READY.
            Form.scrrBusyTimeOut.Text = "100"
            FormDriver.Click(Form.SendCommandRR)
            Assert.Equal({"113", "BUSY STATUS TIMEOUT ERR"}, FormDriver.Result(Form))
            Form.scrrBusyTimeOut.Text = "3000"
            FormDriver.Click(Form.SendCommandRR)
            Assert.Equal({"11", "READY"}, FormDriver.Result(Form))

            ' SendCommand leaves the poll answer in the buffer, and ReceiveResponse then reads it
            ' as READY.
            FormDriver.Click(Form.SendCommand)
            Form.rrRecMode.Text = "0"
            Form.rrTimeOut.Text = "0"
            FormDriver.Click(Form.ReceiveResponse)
            Assert.Equal({"11", "READY"}, FormDriver.Result(Form))
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub HFCallsFillTheHFBoxesAndJudgeTheAck(ByVal Program As Integer)
        Dim Form As Object = OpenWithPort(Program, "200")
        Try
            Form.TxtSendDataWR.Text = "HF"
            FormDriver.Click(Form.SendDataHFRR)
            Assert.Equal({"10", "RESPONSE"}, FormDriver.Result(Form))
            ' LbRetValue names the call that produced the result, here the HF button's own text.
            Assert.Contains(Form.SendDataHFRR.Text, Form.LbRetValue.Text)
            ' The HF boxes split the reply into the response kind, a reserve field, the data and
            ' the data length: "HF" has 2 characters.
            Assert.Equal({"ACK", "00", "HF", "2"}, New String() {Form.rdhfResResp.Text, Form.rdhfResReserve.Text, Form.rdhfResData.Text, Form.rdhfResDataLen.Text})

            SendLeavingTheAnswer(Form, "GH", "1")
            Form.rdhfResponseMode.Text = "0"
            ' With ACK judge 1 the HF receive judges the answer. The good frame gives 10 RESPONSE;
            ' the bad frame below gives 3 NAK, and the response box shows NAK.
            Form.rdhfACKJudge.Text = "1"
            FormDriver.Click(Form.ReceiveDataHF)
            Assert.Equal({"10", "RESPONSE"}, FormDriver.Result(Form))
            Assert.Equal("GH", Form.rdhfResData.Text)

            SendLeavingTheAnswer(Form, BadFrame, "0")
            FormDriver.Click(Form.ReceiveDataHF)
            Assert.Equal({"3", "NAK"}, FormDriver.Result(Form))
            Assert.Equal("NAK", Form.rdhfResResp.Text)
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    ''' <summary>
    ''' Entries 0 and 2 empty the receive buffer, so a receive then times out; entry 1 leaves it.
    ''' The abbr. box forces entry 0 and locks the combo until it is cleared.
    ''' </summary>
    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub ComBufferClearEmptiesTheChosenBuffer(ByVal Program As Integer)
        ' A 100 ms timer keeps the two expected timeouts short.
        Dim Form As Object = OpenWithPort(Program, "100")
        Try
            ' For entries 0 and 2 the clear empties the receive buffer, so ReceiveData times out
            ' with 110. Entry 1 leaves the answer, so ReceiveData reads it with 10.
            Dim Expected() As String = {"110", "10", "110"}
            For Entry As Integer = 0 To 2
                SendLeavingTheAnswer(Form, "AB", "1")
                Form.CmbComBufferClear.SelectedIndex = Entry
                FormDriver.Click(Form.ComBufferClear)
                Assert.Equal({"0", "OK"}, FormDriver.Result(Form))
                FormDriver.Click(Form.ReceiveData)
                Assert.Equal(Expected(Entry), Form.RetVal.Text)
            Next

            ' The abbr. box selects entry 0 and disables the combo.
            FormDriver.ClickBox(Form.ChkComBufferClearabbr)
            Assert.Equal(0, Form.CmbComBufferClear.SelectedIndex)
            Assert.False(Form.CmbComBufferClear.Enabled)
            ' Setting index 1 in code still leaves the buffer empty (110 below), so while the box
            ' is checked the combo's choice is not used.
            Form.CmbComBufferClear.SelectedIndex = 1
            SendLeavingTheAnswer(Form, "AB", "1")
            FormDriver.Click(Form.ComBufferClear)
            FormDriver.Click(Form.ReceiveData)
            Assert.Equal("110", Form.RetVal.Text)
            ' Clicking the box again enables the combo.
            FormDriver.ClickBox(Form.ChkComBufferClearabbr)
            Assert.True(Form.CmbComBufferClear.Enabled)
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub BinaryCallsSendAndShowHex(ByVal Program As Integer)
        Dim Form As Object = OpenWithPort(Program, "200")
        Try
            ' "1B41" is taken as hex, so this binary send gets 2 ACK.
            Form.TxtSendDataWR.Text = "1B41"
            Form.sbcRetryCount.Text = "3"
            FormDriver.Click(Form.SendBinaryCommand)
            Assert.Equal({"2", "ACK"}, FormDriver.Result(Form))
            Form.rbrReceiveResponse.Text = "0"
            FormDriver.Click(Form.ReceiveBinaryReport)
            Assert.Equal({"10", "RESPONSE"}, FormDriver.Result(Form))
            Assert.EndsWith("30301B41", CStr(Form.TxtReceiveData.Text))
            Assert.Equal("5", Form.TxtReceiveDataLen.Text)

            Form.sbcrrReceiveResponse.Text = "0"
            ' The box is emptied first, so the EndsWith check proves that this call filled it.
            Form.TxtReceiveData.Text = ""
            FormDriver.Click(Form.SendBinaryCommandRR)
            Assert.Equal({"10", "RESPONSE"}, FormDriver.Result(Form))
            Assert.EndsWith("30301B41", CStr(Form.TxtReceiveData.Text))

            ' A binary send without a response wait shows 0 OK. The raw read after it returns the
            ' whole answer in hex.
            FormDriver.Click(Form.SendBinaryData)
            Assert.Equal({"0", "OK"}, FormDriver.Result(Form))
            FormDriver.Click(Form.ReceiveBinaryData)
            Assert.Equal({"10", "RESPONSE"}, FormDriver.Result(Form))
            Assert.StartsWith("06", CStr(Form.TxtReceiveData.Text))
            Assert.EndsWith("30301B41", CStr(Form.TxtReceiveData.Text))

            ' "XYZ" contains no hex digits, so the binary send refuses it with 100 PARAM ERR.
            Form.TxtSendDataWR.Text = "XYZ"
            FormDriver.Click(Form.SendBinaryData)
            Assert.Equal({"100", "PARAM ERR"}, FormDriver.Result(Form))
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    ''' <summary>
    ''' With response mode 1 each call shows 1 at once; its event then fills the form and shows
    ''' the result under the event's name.
    ''' </summary>
    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub AsynchronousCallsShowOneThenTheirEvent(ByVal Program As Integer)
        Dim Form As Object = OpenWithPort(Program, "200")
        Try
            ' button, its mode box, what leaves a response to read first, the event's label, the box it fills
            Dim Calls(,) As Object = {
                {Form.SendCommandRR, Form.scrrRecMode, Nothing, "pcxReceiveResponseEvent", Form.TxtResDATA},
                {Form.ReceiveResponse, Form.rrRecMode, Form.SendCommand, "pcxReceiveResponseEvent", Form.TxtResDATA},
                {Form.SendDataRR, Form.sdrrResponseMode, Nothing, "pcxReceiveDataBCCEvent", Form.TxtReceiveData},
                {Form.ReceiveData, Form.rdResponseMode, Form.SendData, "pcxReceiveDataBCCEvent", Form.TxtReceiveData},
                {Form.ReceiveDataHF, Form.rdhfResponseMode, Form.SendData, Form.ReceiveDataHF.Text, Form.rdhfResData},
                {Form.SendBinaryCommandRR, Form.sbcrrReceiveResponse, Nothing, "pcxReceiveBinaryReportEvent", Form.TxtReceiveData},
                {Form.ReceiveBinaryReport, Form.rbrReceiveResponse, Form.SendBinaryData, "pcxReceiveBinaryReportEvent", Form.TxtReceiveData}}
            ' "1B41" is checked in every row's box, whether that box shows text or hex. ACK check
            ' 0 lets SendData, used as setup, leave its answer. Both timeouts of 0 keep the poll
            ' rows from waiting.
            Form.TxtSendDataWR.Text = "1B41"
            Form.sdACKCheck.Text = "0"
            Form.rrTimeOut.Text = "0"
            Form.scrrBusyTimeOut.Text = "0"
            For Row As Integer = 0 To Calls.GetUpperBound(0)
                ' Each row starts from an empty buffer, so nothing left by the row before can
                ' satisfy it.
                FormDriver.Click(Form.ComBufferClear)
                If Calls(Row, 2) IsNot Nothing Then FormDriver.Click(Calls(Row, 2))
                ' The filled box is cleared so that the Contains check proves the event wrote it.
                Calls(Row, 4).Text = ""
                Calls(Row, 1).Text = "1"
                ' The history is taken before the click. A call first clears RetVal (entry 0 is
                ' ""), so entry 1 is the immediate "1".
                Dim History As List(Of String) = FormDriver.RetValHistory(Form)
                ' A 100 ms pump gives the call's event time to arrive and run.
                FormDriver.Click(Calls(Row, 0), 100)
                Assert.Equal("1", History(1))
                Assert.Contains(CStr(Calls(Row, 3)), CStr(Form.LbRetValue.Text))
                ' The last value the event leaves is 11 READY for the poll rows and 10 RESPONSE
                ' for the others.
                Assert.Contains(History(History.Count - 1), {"10", "11"})
                Assert.Contains("1B41", CStr(Calls(Row, 4).Text))
                ' The mode goes back to 0, so only one row's call is asynchronous at a time.
                Calls(Row, 1).Text = "0"
            Next
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    ''' <summary>
    ''' Another call while an asynchronous one still waits gives 140.
    ''' </summary>
    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub ACallWhileAnAsynchronousOneWaitsIsRefused(ByVal Program As Integer)
        Dim Form As Object = OpenWithPort(Program, "200")
        Try
            Form.TxtSendDataWR.Text = "ABCDE"
            ' An asynchronous SendCommandRR with a 3000 ms busy timeout is started after a
            ' SendDataRR, which leaves the device busy, so the call is still waiting when the
            ' OpenPort click arrives.
            FormDriver.Click(Form.SendDataRR)
            Form.TxtSendDataWR.Text = "ST"
            Form.scrrRecMode.Text = "1"
            Form.scrrBusyTimeOut.Text = "3000"
            Dim History As List(Of String) = FormDriver.RetValHistory(Form)
            ' The OpenPort click fires 100 ms into that wait, from the message loop.
            FormDriver.Later(100, Sub() Form.OpenPort.PerformClick())
            FormDriver.Click(Form.SendCommandRR, 200)
            ' The trace of RetVal values: "" (cleared), "1" (started), "" (cleared by OpenPort),
            ' "140" (refused), "11" (the event's READY).
            Assert.Equal({"", "1", "", "140", "11"}, History)
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    ''' <summary>
    ''' Each Cancel button, and CancelFlag set True, ends a wait with CANCELED; the form then
    ''' switches the cancel flag option to Read.
    ''' </summary>
    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub CancelEndsAWaitWithCanceled(ByVal Program As Integer)
        ' With 3000 ms timers, only a cancel can end these waits within the test's time.
        Dim Form As Object = OpenWithPort(Program, "3000")
        Try
            Form.rrRecMode.Text = "0"
            Form.rrTimeOut.Text = "0"
            Form.rbrReceiveResponse.Text = "0"
            Form.rdhfResponseMode.Text = "0"
            Form.rdhfACKJudge.Text = "1"
            Dim Waits(,) As Object = {{Form.ReceiveResponse, Form.rrCancel}, {Form.ReceiveDataHF, Form.rdhfCancel}, {Form.ReceiveBinaryReport, Form.rbrCancel}}
            For Row As Integer = 0 To Waits.GetUpperBound(0)
                Dim Cancel As Button = Waits(Row, 1)
                ' Option 0 is the write mode. The cancel switches it to option 1 (Read), which the
                ' loop asserts and then resets for the next row.
                Form.OpCancelFlag(0).Checked = True
                ' The cancel is armed before the click, because the click returns only when the
                ' wait has ended.
                FormDriver.Later(100, Sub() Cancel.PerformClick())
                FormDriver.Click(Waits(Row, 0))
                Assert.Equal({"20", "CANCELED"}, FormDriver.Result(Form))
                Assert.True(Form.OpCancelFlag(1).Checked)
                Assert.Equal("False", Form.LbCancelFlag.Text)
            Next

            ' Combo entry 0 writes True to CancelFlag (see CancelFlagIsSetAndRead), so the next
            ' receive ends at once with CANCELED.
            Form.OpCancelFlag(0).Checked = True
            Form.CbCancelFlag.SelectedIndex = 0
            FormDriver.Click(Form.CancelFlag)
            FormDriver.Click(Form.ReceiveData)
            Assert.Equal({"20", "CANCELED"}, FormDriver.Result(Form))
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    ''' <summary>
    ''' Box F arms the cancel timer before the call, so it ends the call's wait; box R arms it
    ''' after the call has returned, so it only sets CancelFlag later. An empty time arms nothing,
    ''' so the call waits out its own timer.
    ''' </summary>
    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub CancelTimerArmedBeforeOrAfterTheCall(ByVal Program As Integer)
        ' A 300 ms timer is the wait that the cancel timer must beat.
        Dim Form As Object = OpenWithPort(Program, "300")
        Try
            ' An empty time arms nothing: the receive waits out its 300 ms with 110, and
            ' CancelTimer stays disabled.
            Form.TxtCancelTimer.Text = ""
            Form.ChkCancelTimer(0).Checked = True
            FormDriver.Click(Form.ReceiveData)
            Assert.Equal({"110", "RES TIMEOUT"}, FormDriver.Result(Form))
            Assert.False(Form.CancelTimer.Enabled)

            ' 100 ms is less than the 300 ms wait, so the cancel ends the receive first.
            Form.TxtCancelTimer.Text = "100"
            FormDriver.Click(Form.ReceiveData)
            Assert.Equal({"20", "CANCELED"}, FormDriver.Result(Form))

            Form.ChkCancelTimer(0).Checked = False
            Form.ChkCancelTimer(1).Checked = True
            ' With box R and a pump of 0, the receive returns 110 before the armed timer fires.
            ' CancelFlag becomes True only within the next 300 ms pump, after the 100 ms cancel
            ' time.
            FormDriver.Click(Form.ReceiveData, 0)
            Assert.Equal({"110", "RES TIMEOUT"}, FormDriver.Result(Form))
            Assert.Equal("False", Form.LbCancelFlag.Text)
            FormDriver.Pump(300)
            Assert.Equal("True", Form.LbCancelFlag.Text)
            Assert.True(Form.PCCAx1.CancelFlag)
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    ''' <summary>
    ''' With EVT_PCX_RXCHAR set, each option receives what a send left in the buffer through its
    ''' own button, on the tab that holds that button; "Non" only says so.
    ''' </summary>
    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub RxcharOptionsReceiveWhatASendLeft(ByVal Program As Integer)
        Dim Form As Object = OpenWithPort(Program, "200")
        Try
            ' Box 0 is the RXCHAR event; it is the only box checked.
            FormDriver.SetEventMask(Form, 0)
            Form.TxtSendDataWR.Text = "1B41"
            Form.rdResponseMode.Text = "0"
            Form.rdhfResponseMode.Text = "0"
            Form.rbrReceiveResponse.Text = "0"
            ' Per option index, these are the tab expected to come to the front and the box
            ' expected to hold "1B41".
            Dim Tabs() As Integer = {4, 3, 3, 2, 1}
            Dim Filled() As Object = {Form.TxtReceiveData, Form.TxtReceiveData, Form.rdhfResData, Form.TxtReceiveData, Form.TxtReceiveData}
            For Choice As Integer = 0 To 4
                Form.OpEVT_RXCHAR_Return(Choice).Checked = True
                Filled(Choice).Text = ""
                ' The first three options read text frames, so a framed send feeds them. The last
                ' two read binary, so SendBinaryData feeds them.
                If Choice < 3 Then
                    SendLeavingTheAnswer(Form, "1B41", "1")
                Else
                    FormDriver.Click(Form.SendBinaryData)
                End If
                ' The pump lets the RXCHAR event run its option's receive.
                FormDriver.Pump(100)
                Assert.Equal(Tabs(Choice), Form.MainSSTab.SelectedIndex)
                If Choice = 0 Then
                    Assert.Equal({"EVT_PCX_RXCHAR"}, FormDriver.MessageBoxes)
                    ' Option 0 only shows a message and leaves the answer buffered, so it is
                    ' cleared before the next option.
                    FormDriver.Click(Form.ComBufferClear)
                Else
                    Assert.Equal({"10", "RESPONSE"}, FormDriver.Result(Form))
                    Assert.Contains("1B41", CStr(Filled(Choice).Text))
                End If
            Next
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub

    <Theory, InlineData(2008), InlineData(2005)>
    Public Sub TxemptyShowsItsMessage(ByVal Program As Integer)
        Dim Form As Object = OpenWithPort(Program, "200")
        Try
            ' Box 1 alone is checked, the TXEMPTY event, so the send's message box is the only one
            ' expected.
            FormDriver.SetEventMask(Form, 1)
            Form.sdACKCheck.Text = "1"
            Form.TxtSendDataWR.Text = "AB"
            FormDriver.Click(Form.SendData, 100)
            Assert.Equal({"EVT_PCX_TXEMPTY"}, FormDriver.MessageBoxes)
        Finally
            FormDriver.Close(Form)
        End Try
    End Sub
End Class
