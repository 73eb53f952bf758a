' Connects the controls of the main form to the communication component PCCAx1: each handler reads
' values from text boxes, combo boxes and option buttons, writes them to the component's
' properties or methods, then shows what the component returns. The command buttons share one
' order of steps: clear the previous message with RetMsgInitialize, disable the button, call the
' pcx method, re-enable the button, and pass the integer result to DisplayResult with the button's
' caption. The receive buttons first push the timer values into the component and then refresh the
' timer labels. They may call SetCancelTimer before or after the receive call, and finally copy
' the received fields into text boxes; the component's event handlers copy the same fields.
' CancelTimer, the cancel buttons and CancelFlag_Click all work on the component's single
' CancelFlag property.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Drawing.Printing


Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Option 0 writes the combo's text to the component, converted with CBool, and echoes back the
    ''' value the component now holds; option 1 only reads the flag and selects the combo entry
    ''' whose text matches it. If neither option is checked nothing happens, and if no entry matches
    ''' the selection is left unchanged. The button is disabled for the duration and re-enabled at
    ''' the end.
    ''' </summary>
    Private Sub CancelFlag_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelFlag.Click
        Dim i As Short
        CancelFlag.Enabled = False
        If OpCancelFlag(0).Checked = True Then
            ' CBool accepts "True"/"False" or numeric text; any other text raises an exception
            ' here.
            PCCAx1.CancelFlag = CBool(CbCancelFlag.Text)
            LbCancelFlag.Text = CStr(PCCAx1.CancelFlag)
        ElseIf OpCancelFlag(1).Checked = True Then
            LbCancelFlag.Text = CStr(PCCAx1.CancelFlag)
            For i = 0 To CbCancelFlag.Items.Count - 1
                ' Items are matched by string form, so a flag of True matches an item whose text
                ' is exactly "True".
                If CStr(CbCancelFlag.Items(i)) = CStr(PCCAx1.CancelFlag) Then
                    CbCancelFlag.SelectedIndex = i
                    Exit For
                End If
            Next
        End If
        CancelFlag.Enabled = True
    End Sub
    ''' <summary>
    ''' The timer disables itself first, so each arming produces a single tick; it then forces write
    ''' mode with the first combo entry and reuses the click handler to send that value to the
    ''' component.
    ''' </summary>
    Private Sub CancelTimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelTimer.Tick
        CancelTimer.Enabled = False
        OpCancelFlag(0).Checked = True
        CbCancelFlag.SelectedIndex = 0
        CancelFlag_Click(CancelFlag, New System.EventArgs())
    End Sub
    Private Sub CbCancelFlag_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CbCancelFlag.SelectedIndexChanged
        ToolTip1.SetToolTip(CbCancelFlag, CbCancelFlag.Text)
    End Sub
    ''' <summary>
    ''' Rebuilds the paper list for the printer chosen in cboPriSet by asking a PrintDocument for
    ''' that printer's paper sizes.
    ''' </summary>
    Private Sub cboPriSet_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cboPriSet.SelectedIndexChanged
        Dim PrinterName As String
        Dim Doc As PrintDocument
        Dim Paper As PaperSize
        Dim SelectedName As String = cboPriSet.Text
        Dim TargetName As String = Nothing

        ' TargetName is set only when the combo text exactly matches an installed printer name;
        ' otherwise it stays Nothing and Nothing is what gets assigned to PrinterName.
        For Each PrinterName In PrinterSettings.InstalledPrinters
            If PrinterName = SelectedName Then TargetName = SelectedName
        Next
        PaperList.Items.Clear()
        Doc = New PrintDocument()
        Doc.PrinterSettings.PrinterName = TargetName
        For Each Paper In Doc.PrinterSettings.PaperSizes
            PaperList.Items.Add(Paper.PaperName)
        Next
        ' This needs at least one paper size in the list; with an empty list, setting index 0
        ' raises an exception.
        PaperList.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' The component is written on every state change; nothing is read back or shown.
    ''' </summary>
    Private Sub CheckHandshake_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CheckHandshake.CheckStateChanged
        ' An indeterminate state turns handshake off.
        If CheckHandshake.CheckState = CheckState.Checked Then
            PCCAx1.AutoHandshake = True
        Else
            PCCAx1.AutoHandshake = False
        End If
    End Sub
    ''' <summary>
    ''' Handled on MouseUp rather than on a state change, so only a mouse click writes BreakControl;
    ''' the label then shows the value read back from the component, converted to text because
    ''' Option Strict is Off.
    ''' </summary>
    Private Sub ChkBreakControl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ChkBreakControl.MouseUp
        If ChkBreakControl.CheckState = CheckState.Checked Then
            PCCAx1.BreakControl = True
        Else
            PCCAx1.BreakControl = False
        End If
        LbBreakControl.Text = PCCAx1.BreakControl
    End Sub
    ''' <summary>
    ''' When checked, the combo is reset to its first entry and locked, and ComBufferClear_Click
    ''' passes 0 instead of reading the combo.
    ''' </summary>
    Private Sub ChkComBufferClearabbr_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkComBufferClearabbr.CheckStateChanged
        If ChkComBufferClearabbr.CheckState = CheckState.Checked Then
            CmbComBufferClear.SelectedIndex = 0
            CmbComBufferClear.Enabled = False
        Else
            CmbComBufferClear.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Same pattern as the break control: MouseUp writes DTRLineControl, then the label shows the
    ''' value read back.
    ''' </summary>
    Private Sub ChkDTRLineControl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ChkDTRLineControl.MouseUp
        If ChkDTRLineControl.CheckState = CheckState.Checked Then
            PCCAx1.DTRLineControl = True
        Else
            PCCAx1.DTRLineControl = False
        End If
        LbDTRLineControl.Text = PCCAx1.DTRLineControl
    End Sub
    ''' <summary>
    ''' Same pattern for RTSLineControl; LbRTSLineControl_Click can refresh the label later without
    ''' writing.
    ''' </summary>
    Private Sub ChkRTSLineControl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ChkRTSLineControl.MouseUp
        If ChkRTSLineControl.CheckState = CheckState.Checked Then
            PCCAx1.RTSLineControl = True
        Else
            PCCAx1.RTSLineControl = False
        End If
        LbRTSLineControl.Text = PCCAx1.RTSLineControl
    End Sub
    Private Sub Claimed_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles Claimed.Click
        Claimed.Enabled = False
        ' Reads the port number and claimed state from the component, e.g. "Port:1 = True".
        LbClaimed.Text = "Port:" & PCCAx1.PortNo & " = " & PCCAx1.Claimed
        Claimed.Enabled = True
    End Sub
    Private Sub ClosePort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClosePort.Click
        Dim Result As Integer
        ' The previous result message is cleared before the call, so DisplayResult shows only this
        ' call's outcome.
        RetMsgInitialize()
        ClosePort.Enabled = False
        Result = PCCAx1.pcxClosePort()
        ClosePort.Enabled = True
        DisplayResult(Result, ClosePort.Text)
    End Sub
    Private Sub CmbComBufferClear_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbComBufferClear.SelectedIndexChanged
        ToolTip1.SetToolTip(CmbComBufferClear, CmbComBufferClear.Text)
    End Sub
    ''' <summary>
    ''' GetCommStatus returns a string whose first three characters hold the DSR, CTS and RLSD
    ''' states, in that order.
    ''' </summary>
    Private Sub CmdGetCommStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdGetCommStatus.Click
        Dim bitCommStatus As String

        CmdGetCommStatus.Enabled = False
        bitCommStatus = PCCAx1.GetCommStatus
        CmdGetCommStatus.Enabled = True
        ' With Option Strict Off each character is compared numerically with 1; for "101" this
        ' gives DSR_ON, CTS_OFF and RLSD_ON.
        If Mid(bitCommStatus, 1, 1) = 1 Then
            LbGetCommStatus(0).Text = "1 = DSR_ON"
        Else
            LbGetCommStatus(0).Text = "0 = DSR_OFF"
        End If
        If Mid(bitCommStatus, 2, 1) = 1 Then
            LbGetCommStatus(1).Text = "1 = CTS_ON"
        Else
            LbGetCommStatus(1).Text = "0 = CTS_OFF"
        End If
        If Mid(bitCommStatus, 3, 1) = 1 Then
            LbGetCommStatus(2).Text = "1 = RLSD_ON"
        Else
            LbGetCommStatus(2).Text = "0 = RLSD_OFF"
        End If
    End Sub
    Private Sub cmdPrinterDeviceName_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrinterDeviceName.Click
        ' Option 0 writes the printer name from cboPriSet, shows the read-back, then switches to
        ' option 1 so the next click only reads; any other option state just reads.
        If OpPrinterDeviceName(0).Checked = True Then
            PCCAx1.PrinterDeviceName = cboPriSet.Text
            LbPrinterDeviceName.Text = PCCAx1.PrinterDeviceName
            OpPrinterDeviceName(1).Checked = True
        Else
            LbPrinterDeviceName.Text = PCCAx1.PrinterDeviceName
        End If
    End Sub
    Private Sub cmdPriProperty_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPriProperty.Click
        ' Encoding.Default gives the system ANSI code-page bytes of the name, ended by a null byte,
        ' so even an empty name gives Pri(0).
        Dim Pri() As Byte = System.Text.Encoding.Default.GetBytes(cboPriSet.Text & vbNullChar)
        Call SHInvokePrinterCommand(Me.Handle.ToInt32(), PRINTACTION_ENUM.PRINTACTION_PROPERTIES, Pri(0), Nothing, 1)
    End Sub
    Private Sub ComBufferClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComBufferClear.Click
        Dim Result As Integer
        RetMsgInitialize()
        ComBufferClear.Enabled = False
        ' With the abbreviation box checked, the argument is 0; otherwise it is the first
        ' character of the combo text as an integer, e.g. "2 ..." gives 2. A non-digit first
        ' character raises an exception.
        If (ChkComBufferClearabbr.CheckState = CheckState.Checked) Then
            Result = PCCAx1.pcxComBufferClear(0)
        Else
            Result = PCCAx1.pcxComBufferClear(CInt(VB.Left(CmbComBufferClear.Text, 1)))
        End If
        ComBufferClear.Enabled = True
        DisplayResult(Result, ComBufferClear.Text)
    End Sub
    ''' <summary>
    ''' The first option button of chkEventMask writes a mask, the second reads the current mask
    ''' into LbEventMaskRD, and the third clears it to 0.
    ''' </summary>
    Private Sub EventMask_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EventMask.Click
        Dim Mask As Integer
        If chkEventMask(0).Checked = True Then
            If chEventMaskAll.CheckState = CheckState.Checked Then
                ' EVT_PCX_ALL is -1 and sets every bit of the 32-bit mask, so all events are enabled,
                ' including bits that have no box.
                Mask = EVT_PCX_ALL
            Else
                ' The mask is the sum of the constants for the checked boxes; with no box checked
                ' it stays 0.
                Mask = 0
                If chEventMask(0).CheckState = CheckState.Checked Then Mask = Mask + EVT_PCX_RXCHAR
                If chEventMask(1).CheckState = CheckState.Checked Then Mask = Mask + EVT_PCX_TXEMPTY
                If chEventMask(2).CheckState = CheckState.Checked Then Mask = Mask + EVT_PCX_ERR_BUFFER_OVERFLOW
                If chEventMask(3).CheckState = CheckState.Checked Then Mask = Mask + EVT_PCX_CTS
                If chEventMask(4).CheckState = CheckState.Checked Then Mask = Mask + EVT_PCX_DSR
                If chEventMask(5).CheckState = CheckState.Checked Then Mask = Mask + EVT_PCX_RLSD
                If chEventMask(6).CheckState = CheckState.Checked Then Mask = Mask + EVT_PCX_BREAK
                If chEventMask(7).CheckState = CheckState.Checked Then Mask = Mask + EVT_PCX_RING
                If chEventMask(8).CheckState = CheckState.Checked Then Mask = Mask + EVT_PCX_ERR_FRAME
                If chEventMask(9).CheckState = CheckState.Checked Then Mask = Mask + EVT_PCX_ERR_OVERRUN
                If chEventMask(10).CheckState = CheckState.Checked Then Mask = Mask + EVT_PCX_ERR_PARITY
            End If
            PCCAx1.EventMask = Mask
        ElseIf chkEventMask(1).Checked = True Then
            ' Shown as hexadecimal with an "x" prefix, e.g. a mask of 65 shows "x41" and -1 shows
            ' "xFFFFFFFF".
            LbEventMaskRD.Text = "x" & Hex(PCCAx1.EventMask)
        ElseIf chkEventMask(2).Checked = True Then
            PCCAx1.EventMask = 0
        End If
    End Sub
    Private Sub MainForm_Closing(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' The port is closed only if the component reports it as claimed.
        If PCCAx1.Claimed = True Then
            ' The close result is shown with the close button's caption; eventArgs.Cancel is not
            ' set, so the form closes whatever the result.
            DisplayResult(PCCAx1.pcxClosePort(), ClosePort.Text)
        End If
    End Sub
    ''' <summary>
    ''' Colours the label by its text: exactly "True" gives the OLE colour &amp;H8080FF, a light red
    ''' because OLE colours are stored as blue-green-red; any other text gives light grey.
    ''' </summary>
    Private Sub LbCancelFlag_Change() Handles LbCancelFlag.TextChanged
        With LbCancelFlag
            If .Text = "True" Then
                .BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF)
            Else
                .BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0)
            End If
        End With
    End Sub
    Private Sub LbRTSLineControl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LbRTSLineControl.Click
        ' A click only refreshes the label from the component and does not write anything.
        LbRTSLineControl.Text = PCCAx1.RTSLineControl
    End Sub
    Private Sub OpenPort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpenPort.Click
        Dim Result As Integer
        RetMsgInitialize()
        OpenPort.Enabled = False
        Result = PCCAx1.pcxOpenPort()
        OpenPort.Enabled = True
        DisplayResult(Result, OpenPort.Text)
    End Sub
    ''' <summary>
    ''' Has no Handles clause, so the component's events do not reach it through this declaration;
    ''' it copies the same four poll fields as pcxReceiveResponseEvent.
    ''' </summary>
    Private Sub PCCAx1_pcxResponseEvent(ByVal lResponse As Integer)
        With PCCAx1
            TxtCOMSTS.Text = .PollCmdComSts
            TxtSEN.Text = .PollCmdSen
            TxtERR.Text = .PollCmdErr
            TxtResDATA.Text = .PollCmdResData
        End With
        DisplayResult(lResponse, "pcxResponseEvent")

    End Sub
    ''' <summary>
    ''' Component event handlers copy the received data and length, then report the event's code
    ''' labelled with the event name.
    ''' </summary>
    Private Sub PCCAx1_pcxReceiveBinaryReportEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxPCCAXLib._DPCCAxEvents_pcxReceiveBinaryReportEventEvent) Handles PCCAx1.pcxReceiveBinaryReportEvent
        With PCCAx1
            TxtReceiveData.Text = .ReceiveData
            TxtReceiveDataLen.Text = .ReceiveDataLen
        End With
        DisplayResult(eventArgs.lBinaryReport, "pcxReceiveBinaryReportEvent")
    End Sub
    Private Sub PCCAx1_pcxReceiveDataBCCEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxPCCAXLib._DPCCAxEvents_pcxReceiveDataBCCEventEvent) Handles PCCAx1.pcxReceiveDataBCCEvent
        With PCCAx1
            TxtReceiveData.Text = .ReceiveData
            TxtReceiveDataLen.Text = .ReceiveDataLen
        End With
        DisplayResult(eventArgs.lResponse, "pcxReceiveDataBCCEvent")
    End Sub
    ''' <summary>
    ''' Copies the five HF fields into the same boxes that ReceiveDataHF_Click fills, labelling the
    ''' result with that button's caption.
    ''' </summary>
    Private Sub PCCAx1_pcxReceiveDataHFEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxPCCAXLib._DPCCAxEvents_pcxReceiveDataHFEventEvent) Handles PCCAx1.pcxReceiveDataHFEvent
        With PCCAx1
            rdhfResReserve.Text = .HFReceiveReserve
            rdhfResResp.Text = .HFReceiveResp
            rdhfResStat.Text = .HFReceiveStat
            rdhfResData.Text = .HFReceiveData
            rdhfResDataLen.Text = .HFReceiveDataLen
        End With
        DisplayResult(eventArgs.lResponse, ReceiveDataHF.Text)
    End Sub
    ''' <summary>
    ''' Fills the same poll text boxes as ReceiveResponse_Click, so either path leaves the last
    ''' received response on screen.
    ''' </summary>
    Private Sub PCCAx1_pcxReceiveResponseEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxPCCAXLib._DPCCAxEvents_pcxReceiveResponseEventEvent) Handles PCCAx1.pcxReceiveResponseEvent
        With PCCAx1
            TxtCOMSTS.Text = .PollCmdComSts
            TxtSEN.Text = .PollCmdSen
            TxtResDATA.Text = .PollCmdResData
            TxtERR.Text = .PollCmdErr
        End With
        DisplayResult(eventArgs.lResponse, "pcxReceiveResponseEvent")
    End Sub
    Private Sub PrintJobClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PrintJobClear.Click
        Dim Result As Integer
        RetMsgInitialize()
        PrintJobClear.Enabled = False
        Result = PCCAx1.pcxPrintJobClear()
        PrintJobClear.Enabled = True
        DisplayResult(Result, PrintJobClear.Text)
    End Sub
    Private Sub rbrCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbrCancel.Click
        ' Sets the component's cancel flag directly; nothing here sets it back to False, which is
        ' left to CancelFlag_Click.
        PCCAx1.CancelFlag = True
    End Sub
    Private Sub rdhfCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rdhfCancel.Click
        ' Same direct cancel for the HF receive screen.
        PCCAx1.CancelFlag = True
    End Sub
    Private Sub rdhfResData_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rdhfResData.TextChanged
        ToolTip1.SetToolTip(rdhfResData, rdhfResData.Text)
    End Sub
    Private Sub rdhfResDataLen_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rdhfResDataLen.TextChanged
        ToolTip1.SetToolTip(rdhfResDataLen, rdhfResDataLen.Text)
    End Sub
    Private Sub ReadCommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReadCommand.Click
        ' Reads four settings from the component into text boxes; nothing is written.
        SendDelayTimeTxt.Text = PCCAx1.SendDelayTime
        WriteFileTimeOutText.Text = PCCAx1.WriteFileTimeOut
        LogFlagText.Text = PCCAx1.LogFlag
        LogFileFolderText.Text = PCCAx1.LogFileFolder
    End Sub
    Private Sub ReceiveBinaryData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReceiveBinaryData.Click
        Dim Result As Integer
        RetMsgInitialize()
        With PCCAx1
            ReceiveBinaryData.Enabled = False
            ' Only the response timer is set for binary data; the text box must hold an integer or
            ' CInt raises an exception.
            .ResponseTimer = CInt(ResponseTimer.Text)
            ' The label's click handler is run directly, as a click would run it, so the label
            ' reflects the new timer value.
            LbResponseTimer_Click(LbResponseTimer, New System.EventArgs())
            Result = .pcxReceiveBinaryData()
            ReceiveBinaryData.Enabled = True
            TxtReceiveData.Text = .ReceiveData
            TxtReceiveDataLen.Text = .ReceiveDataLen
        End With
        DisplayResult(Result, ReceiveBinaryData.Text)
    End Sub
    Private Sub ReceiveBinaryReport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReceiveBinaryReport.Click
        Dim Result As Integer
        RetMsgInitialize()
        With PCCAx1
            ReceiveBinaryReport.Enabled = False
            .ACKTimer = CInt(ACKTimer.Text)
            LbACKTimer_Click(LbACKTimer, New System.EventArgs())
            .ResponseTimer = CInt(ResponseTimer.Text)
            LbResponseTimer_Click(LbResponseTimer, New System.EventArgs())
            ' SetCancelTimer runs before the receive call when box 0 is checked and after it when
            ' box 1 is checked; both can apply on one click.
            If ChkCancelTimer(0).CheckState = CheckState.Checked Then
                SetCancelTimer()
            End If
            ' The response mode and retry count come from text boxes and must parse as integers.
            Result = .pcxReceiveBinaryReport(CInt(rbrReceiveResponse.Text), CInt(rbrRetryCount.Text))
            If ChkCancelTimer(1).CheckState = CheckState.Checked Then
                SetCancelTimer()
            End If
            ReceiveBinaryReport.Enabled = True
            TxtReceiveData.Text = .ReceiveData
            TxtReceiveDataLen.Text = .ReceiveDataLen
        End With
        DisplayResult(Result, ReceiveBinaryReport.Text)
    End Sub
    Private Sub ReceiveData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReceiveData.Click
        Dim Result As Integer
        RetMsgInitialize()
        With PCCAx1
            ReceiveData.Enabled = False
            ' Plain receive sets both the ACK timer and the response timer before the call.
            .ACKTimer = CInt(ACKTimer.Text)
            LbACKTimer_Click(LbACKTimer, New System.EventArgs())
            .ResponseTimer = CInt(ResponseTimer.Text)
            LbResponseTimer_Click(LbResponseTimer, New System.EventArgs())
            If ChkCancelTimer(0).CheckState = CheckState.Checked Then
                SetCancelTimer()
            End If
            ' The three arguments (response mode, ACK response, STX/ETX/BCC setting) are parsed
            ' from text boxes as integers.
            Result = .pcxReceiveData(CInt(rdResponseMode.Text), CInt(rdACKResponse.Text), CInt(rdStxEtxBcc.Text))
            If ChkCancelTimer(1).CheckState = CheckState.Checked Then
                SetCancelTimer()
            End If
            ReceiveData.Enabled = True
            TxtReceiveData.Text = .ReceiveData
            TxtReceiveDataLen.Text = .ReceiveDataLen
        End With
        DisplayResult(Result, ReceiveData.Text)
    End Sub
    Private Sub ReceiveDataHF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReceiveDataHF.Click
        Dim Result As Integer
        RetMsgInitialize()
        With PCCAx1
            ReceiveDataHF.Enabled = False
            ' HF receive sets only the response timer; the ACK timer is left as it was.
            .ResponseTimer = CInt(ResponseTimer.Text)
            LbResponseTimer_Click(LbResponseTimer, New System.EventArgs())
            If ChkCancelTimer(0).CheckState = CheckState.Checked Then
                SetCancelTimer()
            End If
            ' The received fields are read from the component's HF properties after the call
            ' rather than from a return value.
            Result = .pcxReceiveDataHF(CInt(rdhfResponseMode.Text), CInt(rdhfACKJudge.Text))
            If ChkCancelTimer(1).CheckState = CheckState.Checked Then
                SetCancelTimer()
            End If
            ReceiveDataHF.Enabled = True
            rdhfResReserve.Text = .HFReceiveReserve
            rdhfResResp.Text = .HFReceiveResp
            rdhfResStat.Text = .HFReceiveStat
            rdhfResData.Text = .HFReceiveData
            rdhfResDataLen.Text = .HFReceiveDataLen
        End With
        DisplayResult(Result, ReceiveDataHF.Text)
    End Sub
    Private Sub ReceiveResponse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReceiveResponse.Click
        Dim Result As Integer
        RetMsgInitialize()
        With PCCAx1
            ReceiveResponse.Enabled = False
            ' Receiving a response sets only the ACK timer; the wait limit is passed as the
            ' rrTimeOut argument instead.
            .ACKTimer = CInt(ACKTimer.Text)
            LbACKTimer_Click(LbACKTimer, New System.EventArgs())
            If ChkCancelTimer(0).CheckState = CheckState.Checked Then
                SetCancelTimer()
            End If
            Result = .pcxReceiveResponse(CInt(rrRecMode.Text), CInt(rrTimeOut.Text))
            If ChkCancelTimer(1).CheckState = CheckState.Checked Then
                SetCancelTimer()
            End If
            ReceiveResponse.Enabled = True

            '               Receives the poll command data.
            TxtCOMSTS.Text = .PollCmdComSts
            TxtSEN.Text = .PollCmdSen
            TxtERR.Text = .PollCmdErr
            TxtResDATA.Text = .PollCmdResData
        End With
        DisplayResult(Result, ReceiveResponse.Text)
    End Sub
#Region "Upgrade Support "
    ''' <summary>
    ''' Returns one shared form instance, creating a new one when none exists or the last was
    ''' disposed; m_InitializingDefInstance is True only while that constructor runs.
    ''' </summary>
    Public Shared Property DefInstance() As MainForm
        Get
            If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
                m_InitializingDefInstance = True
                m_vb6FormDefInstance = New MainForm()
                m_InitializingDefInstance = False
            End If
            DefInstance = m_vb6FormDefInstance
        End Get
        Set(ByVal Value As MainForm)
            ' Replaces the shared instance without disposing or closing the previous one.
            m_vb6FormDefInstance = Value
        End Set
    End Property
#End Region 
End Class
