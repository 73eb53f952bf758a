' Drives a communication control, PCCAx1, from a test form: each send button copies timer and data
' fields into the control's properties, calls one pcx method, copies any reply properties back
' into text boxes and passes the return code to DisplayResult. RetVal_TextChanged turns a numeric
' return code into a colored status label, and a canceled result sets the cancel option again
' through CancelFlag_Click. MainForm_Load fills every field from the control or from fixed
' defaults, fills the printer list and sets the caption and size, with FormLoadFlag set while it
' runs. Option Strict Off lets text box strings pass straight into the control's properties and
' method arguments.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Imports System.Drawing.Printing
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Maps the numeric code shown in RetVal to a caption and background color in RetMsg, and
    ''' colors RetVal the same way. It runs on every text change, so a code written by any handler
    ''' is shown at once.
    ''' </summary>
    Private Sub RetVal_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RetVal.TextChanged
        ' Only numeric-looking text is mapped; "TRUE", "FALSE" and an empty box all fall to the
        ' Else branch, which blanks RetMsg and leaves both colors as they were.
        If (RetVal.Text <> "TRUE") And (RetVal.Text <> "FALSE") And (RetVal.Text <> "") Then
            ' Val reads only the leading numeric part of the text, so "12 abc" is matched as 12
            ' and text with no leading digits is matched as 0.
            Select Case VB.Val(RetVal.Text)
                Case RET_PCX_SUCCESS
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 192, 0))
                    RetMsg.Text = "OK"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 192, 0))
                Case RET_PCX_EVENT_SUCCESS
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 191, 255))
                    RetMsg.Text = "OK"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 191, 255))
                Case RET_PCX_ACK
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 192, 0))
                    RetMsg.Text = "ACK"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 192, 0))
                Case RET_PCX_RESPONSE
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 192, 0))
                    RetMsg.Text = "RESPONSE"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 192, 0))
                Case RET_PCX_FAILURE
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 192, 0))
                    RetMsg.Text = "FAILURE"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 192, 0))
                Case RET_PCX_NAK
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 192, 0))
                    RetMsg.Text = "NAK"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 192, 0))
                Case RET_PCX_READY
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 192, 0))
                    RetMsg.Text = "READY"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(0, 192, 0))
                Case RET_PCX_BUSY
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 128, 255))
                    RetMsg.Text = "BUSY"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 128, 255))
                ' A canceled result is the only case that changes form state as well as the
                ' display.
                Case RET_PCX_CANCELED
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 255, 128))
                    RetMsg.Text = "CANCELED"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 255, 128))
                    'キャンセル禁止フラグをONにする
                    OpCancelFlag(1).Checked = True
                    ' The click handler is called directly with the CancelFlag button as sender,
                    ' so it acts on the option just checked, as MainForm_Load does.
                    Call CancelFlag_Click(CancelFlag, New System.EventArgs())
                Case RET_PCX_ERR_PARAM
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                    RetMsg.Text = "PARAM ERR"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                Case RET_PCX_ERR_PORT
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                    RetMsg.Text = "PORT ERR"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                Case RET_PCX_ERR_RES_TIMEOUT
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                    RetMsg.Text = "RES TIMEOUT"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                Case RET_PCX_ERR_CTS_TIMEOUT
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                    RetMsg.Text = "CTS TIMEOUT"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                Case RET_PCX_ERR_DSR_TIMEOUT
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                    RetMsg.Text = "DSR ERR"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                Case RET_PCX_ERR_BUSY_TIMEOUT
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                    RetMsg.Text = "BUSY STATUS TIMEOUT ERR"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                Case RET_PCX_ERR_BCC_RETRY
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                    RetMsg.Text = "BCC ERR"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                Case RET_PCX_ERR_COMM_WRITE
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                    RetMsg.Text = "COMM WRITE ERR"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                Case RET_PCX_ERR_COMM_READ
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                    RetMsg.Text = "COMM READ ERR"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                Case RET_PCX_ERR_BUSY
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                    RetMsg.Text = "非同期処理実行中！"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                ' Any code not listed above, including codes added to the control later, is shown
                ' in red as a generic error.
                Case Else
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
                    RetMsg.Text = "OTHER ERR"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(RGB(255, 0, 0))
            End Select
        Else
            RetMsg.Text = ""
        End If
        ' Pumps pending window messages so the new caption and colors are painted even when a long
        ' blocking call follows.
        System.Windows.Forms.Application.DoEvents()
    End Sub
    ''' <summary>
    ''' Only sets the control's CancelFlag property. Like any click, it is handled only when the UI
    ''' thread processes window messages.
    ''' </summary>
    Private Sub rrCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rrCancel.Click
        PCCAx1.CancelFlag = True
    End Sub
    ''' <summary>
    ''' Sends the data in TxtSendDataWR with pcxSendBinaryCommand, using sbcRetryCount as its
    ''' argument. The send handlers that follow use the same order: clear the message, push timers,
    ''' push the data, optionally set the cancel timer, call, optionally set it again, re-enable and
    ''' report.
    ''' </summary>
    Private Sub SendBinaryCommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendBinaryCommand.Click
        Dim lRet As Integer
        Call RetMsgInitialize()
        With PCCAx1
            ' The button stays disabled until the call returns, so it cannot be clicked again
            ' while the call runs.
            SendBinaryCommand.Enabled = False
            .ACKTimer = ACKTimer.Text
            ' Reads ACKTimer back into its label, so the label shows the value the control
            ' actually kept rather than the text that was typed.
            Call LbACKTimer_Click(LbACKTimer, New System.EventArgs())
            ' The data must reach the control's SendData before the send call, because the pcx
            ' methods take no data argument.
            Call SendDataSet_Click(SendDataSet, New System.EventArgs())
            ' ChkCancelTimer(0) sets the cancel timer before the call, and ChkCancelTimer(1) sets
            ' it again after the call returns. Either, both or neither may be checked.
            If ChkCancelTimer(0).CheckState = CheckState.Checked Then
                Call SetCancelTimer()
            End If
            ' The retry text is converted implicitly; text that cannot be converted raises an
            ' error here, and the button then stays disabled.
            lRet = .pcxSendBinaryCommand(sbcRetryCount.Text)
            If ChkCancelTimer(1).CheckState = CheckState.Checked Then
                Call SetCancelTimer()
            End If
            SendBinaryCommand.Enabled = True
        End With
        ' DisplayResult gets the return code and the button caption, so the report names the
        ' operation that produced it.
        Call DisplayResult(lRet, SendBinaryCommand.Text)
    End Sub
    ''' <summary>
    ''' Like SendBinaryCommand_Click, but it also pushes ResponseTimer and reads the reply into
    ''' TxtReceiveData and TxtReceiveDataLen.
    ''' </summary>
    Private Sub SendBinaryCommandRR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendBinaryCommandRR.Click
        Dim lRet As Integer
        Call RetMsgInitialize()
        With PCCAx1
            SendBinaryCommandRR.Enabled = False
            .ACKTimer = ACKTimer.Text
            Call LbACKTimer_Click(LbACKTimer, New System.EventArgs())
            .ResponseTimer = ResponseTimer.Text
            Call LbResponseTimer_Click(LbResponseTimer, New System.EventArgs())
            Call SendDataSet_Click(SendDataSet, New System.EventArgs())
            If ChkCancelTimer(0).CheckState = CheckState.Checked Then
                Call SetCancelTimer()
            End If
            ' Takes the response and retry arguments from sbcrrReceiveResponse and
            ' sbcrrRetryCount.
            lRet = .pcxSendBinaryCommandRR(sbcrrReceiveResponse.Text, sbcrrRetryCount.Text)
            If ChkCancelTimer(1).CheckState = CheckState.Checked Then
                Call SetCancelTimer()
            End If
            SendBinaryCommandRR.Enabled = True
            ' The receive fields are read only after the call returns; they hold whatever the
            ' control stored for this call.
            TxtReceiveData.Text = .ReceiveData
            TxtReceiveDataLen.Text = .ReceiveDataLen
        End With
        Call DisplayResult(lRet, SendBinaryCommandRR.Text)
    End Sub
    ''' <summary>
    ''' Sends SendData with pcxSendBinaryData. This is the only send here that pushes no timer
    ''' first, so the control keeps whatever ACKTimer it already had.
    ''' </summary>
    Private Sub SendBinaryData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendBinaryData.Click
        Dim lRet As Integer
        Call RetMsgInitialize()
        With PCCAx1
            SendBinaryData.Enabled = False
            Call SendDataSet_Click(SendDataSet, New System.EventArgs())
            If ChkCancelTimer(0).CheckState = CheckState.Checked Then
                Call SetCancelTimer()
            End If
            lRet = .pcxSendBinaryData()
            If ChkCancelTimer(1).CheckState = CheckState.Checked Then
                Call SetCancelTimer()
            End If
            SendBinaryData.Enabled = True
        End With
        Call DisplayResult(lRet, SendBinaryData.Text)
    End Sub
    ''' <summary>
    ''' Sends SendData with pcxSendCommand, then, when OpSendCommand(1) is checked, runs the
    ''' receive-response handler straight away.
    ''' </summary>
    Private Sub SendCommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendCommand.Click
        Dim lRet As Integer
        Call RetMsgInitialize()
        With PCCAx1
            SendCommand.Enabled = False
            .ACKTimer = ACKTimer.Text
            Call LbACKTimer_Click(LbACKTimer, New System.EventArgs())
            Call SendDataSet_Click(SendDataSet, New System.EventArgs())
            If ChkCancelTimer(0).CheckState = CheckState.Checked Then
                Call SetCancelTimer()
            End If
            lRet = .pcxSendCommand()
            If ChkCancelTimer(1).CheckState = CheckState.Checked Then
                Call SetCancelTimer()
            End If
            SendCommand.Enabled = True
            If OpSendCommand(1).Checked = True Then
                ' This runs before DisplayResult, and the report below still shows the send's own
                ' lRet under SendCommand's caption.
                Call ReceiveResponse_Click(ReceiveResponse, New System.EventArgs())
            End If
        End With
        Call DisplayResult(lRet, SendCommand.Text)
    End Sub
    ''' <summary>
    ''' Sends a command with pcxSendCommandRR, using scrrRecMode and scrrBusyTimeOut, whose defaults
    ''' MainForm_Load sets to "1" and "5000".
    ''' </summary>
    Private Sub SendCommandRR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendCommandRR.Click
        Dim lRet As Integer
        Call RetMsgInitialize()
        With PCCAx1
            SendCommandRR.Enabled = False
            .ACKTimer = ACKTimer.Text
            Call LbACKTimer_Click(LbACKTimer, New System.EventArgs())
            Call SendDataSet_Click(SendDataSet, New System.EventArgs())
            If ChkCancelTimer(0).CheckState = CheckState.Checked Then
                Call SetCancelTimer()
            End If
            lRet = .pcxSendCommandRR(scrrRecMode.Text, scrrBusyTimeOut.Text)
            If ChkCancelTimer(1).CheckState = CheckState.Checked Then
                Call SetCancelTimer()
            End If
            SendCommandRR.Enabled = True
            ' Copies the four poll results into their boxes; MainForm_Load blanks these same boxes
            ' at start.
            TxtCOMSTS.Text = .PollCmdComSts
            TxtSEN.Text = .PollCmdSen
            TxtERR.Text = .PollCmdErr
            TxtResDATA.Text = .PollCmdResData
        End With
        Call DisplayResult(lRet, SendCommandRR.Text)
    End Sub
    ''' <summary>
    ''' Sends SendData with pcxSendData, passing the ACK-check, retry and framing fields, which
    ''' MainForm_Load sets to "0", "3" and "1".
    ''' </summary>
    Private Sub SendData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendData.Click
        Dim lRet As Integer
        Call RetMsgInitialize()
        With PCCAx1
            SendData.Enabled = False
            .ACKTimer = ACKTimer.Text
            Call LbACKTimer_Click(LbACKTimer, New System.EventArgs())
            Call SendDataSet_Click(SendDataSet, New System.EventArgs())
            If ChkCancelTimer(0).CheckState = CheckState.Checked Then
                Call SetCancelTimer()
            End If
            lRet = .pcxSendData(sdACKCheck.Text, sdRetryCount.Text, sdStxEtxBcc.Text)
            If ChkCancelTimer(1).CheckState = CheckState.Checked Then
                Call SetCancelTimer()
            End If
            SendData.Enabled = True
        End With
        Call DisplayResult(lRet, SendData.Text)
    End Sub
    Private Sub SendDataHFRR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendDataHFRR.Click
        Dim lRet As Integer
        Call RetMsgInitialize()
        With PCCAx1
            ' Its results fill the same rdhf fields that ReceiveDataHF uses.
            SendDataHFRR.Enabled = False
            .ACKTimer = ACKTimer.Text
            Call LbACKTimer_Click(LbACKTimer, New System.EventArgs())
            .ResponseTimer = ResponseTimer.Text
            Call LbResponseTimer_Click(LbResponseTimer, New System.EventArgs())
            Call SendDataSet_Click(SendDataSet, New System.EventArgs())
            If ChkCancelTimer(0).CheckState = CheckState.Checked Then
                Call SetCancelTimer()
            End If
            ' Unlike the other sends, this one passes fixed arguments rather than reading them
            ' from form fields.
            lRet = .pcxSendDataHFRR(0, 1)
            If ChkCancelTimer(1).CheckState = CheckState.Checked Then
                Call SetCancelTimer()
            End If
            SendDataHFRR.Enabled = True
            rdhfResReserve.Text = .HFReceiveReserve
            rdhfResResp.Text = .HFReceiveResp
            rdhfResStat.Text = .HFReceiveStat
            rdhfResData.Text = .HFReceiveData
            rdhfResDataLen.Text = .HFReceiveDataLen
        End With
        Call DisplayResult(lRet, SendDataHFRR.Text)
    End Sub
    ''' <summary>
    ''' Only reads SendData back from the control, without writing it first.
    ''' </summary>
    Private Sub SendDataRead_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendDataRead.Click
        SendDataRead.Enabled = False
        TxtSendDataRD.Text = PCCAx1.SendData
        SendDataRead.Enabled = True

    End Sub
    ''' <summary>
    ''' Calls pcxSendDataBCCRR with sdrrResponseMode and sdrrRetryCount and shows the reply in the
    ''' same receive fields as SendBinaryCommandRR_Click.
    ''' </summary>
    Private Sub SendDataRR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendDataRR.Click
        Dim lRet As Integer
        Call RetMsgInitialize()
        With PCCAx1
            SendDataRR.Enabled = False
            .ACKTimer = ACKTimer.Text
            Call LbACKTimer_Click(LbACKTimer, New System.EventArgs())
            .ResponseTimer = ResponseTimer.Text
            Call LbResponseTimer_Click(LbResponseTimer, New System.EventArgs())
            Call SendDataSet_Click(SendDataSet, New System.EventArgs())
            If ChkCancelTimer(0).CheckState = CheckState.Checked Then
                Call SetCancelTimer()
            End If
            lRet = .pcxSendDataBCCRR(sdrrResponseMode.Text, sdrrRetryCount.Text)
            If ChkCancelTimer(1).CheckState = CheckState.Checked Then
                Call SetCancelTimer()
            End If
            SendDataRR.Enabled = True
            TxtReceiveData.Text = .ReceiveData
            TxtReceiveDataLen.Text = .ReceiveDataLen
        End With
        Call DisplayResult(lRet, SendDataRR.Text)
    End Sub
    ''' <summary>
    ''' Every send handler except SendBinaryData_Click also calls this directly before its send, so
    ''' the data box and the control's SendData match.
    ''' </summary>
    Private Sub SendDataSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendDataSet.Click
        SendDataSet.Enabled = False
        PCCAx1.SendData = TxtSendDataWR.Text
        ' Reading the property back shows what the control holds after the assignment, not just
        ' what was typed.
        TxtSendDataRD.Text = PCCAx1.SendData
        ' The tooltip shows the full value, which may be too long to see in the box itself.
        ToolTip1.SetToolTip(TxtSendDataRD, PCCAx1.SendData)
        SendDataSet.Enabled = True
    End Sub
    ''' <summary>
    ''' Pushes the four setting fields into the control; nothing calls this, so these settings
    ''' change only when the button is clicked.
    ''' </summary>
    Private Sub SetCommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SetCommand.Click
        ' Val then CInt turns text into a whole number without raising an error: "abc" becomes 0,
        ' "250ms" becomes 250, and "2.5" rounds to 2 by banker's rounding.
        PCCAx1.SendDelayTime = CInt(Val(SendDelayTimeTxt.Text))
        PCCAx1.WriteFileTimeOut = CInt(Val(WriteFileTimeOutText.Text))
        PCCAx1.LogFlag = CInt(Val(LogFlagText.Text))
        PCCAx1.LogFileFolder = LogFileFolderText.Text
    End Sub

    ''' <summary>
    ''' These three handlers keep each box's tooltip equal to its text, so long values can be read
    ''' by hovering.
    ''' </summary>
    Private Sub TxtReceiveData_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtReceiveData.TextChanged
        ToolTip1.SetToolTip(TxtReceiveData, TxtReceiveData.Text)
    End Sub
    Private Sub TxtReceiveDataLen_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtReceiveDataLen.TextChanged
        ToolTip1.SetToolTip(TxtReceiveDataLen, TxtReceiveDataLen.Text)
    End Sub
    Private Sub TxtSendDataWR_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtSendDataWR.TextChanged
        ToolTip1.SetToolTip(TxtSendDataWR, TxtSendDataWR.Text)
    End Sub
    ''' <summary>
    ''' Shows the control's Version; MainForm_Load also calls it and puts the same value in the
    ''' caption.
    ''' </summary>
    Private Sub Version_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Version.Click
        Version.Enabled = False
        LbVersion.Text = PCCAx1.Version
        Version.Enabled = True
    End Sub


    ''' <summary>
    ''' Sets up the form from the control's current state and fixed defaults. The order matters: the
    ''' label refreshes read the control, and the text assignments below fire TextChanged handlers.
    ''' </summary>
    Private Sub MainForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Stays True until the last line of this handler, so any handler triggered by the calls
        ' and assignments below sees it set.
        FormLoadFlag = True
        ' Runs the COM-setting handler as if OpComSet(1) had changed.
        Call OpComSet_CheckedChanged(OpComSet(1), New System.EventArgs())
        Call LbACKTimer_Click(LbACKTimer, New System.EventArgs())
        Call LbResponseTimer_Click(LbResponseTimer, New System.EventArgs())
        Call Version_Click(Version, New System.EventArgs())
        Call Claimed_Click(Claimed, New System.EventArgs())
        Call CmdGetCommStatus_Click(CmdGetCommStatus, New System.EventArgs())
        TxtPortNames.Text = ""
        TxtSendDataWR.Text = ""
        TxtSendDataRD.Text = ""
        TxtReceiveData.Text = ""
        TxtReceiveDataLen.Text = ""
        OpCancelFlag(1).Checked = True
        Call CancelFlag_Click(CancelFlag, New System.EventArgs())
        CmbComBufferClear.SelectedIndex = 0 'NONE
        TxtCOMSTS.Text = ""
        TxtSEN.Text = ""
        TxtERR.Text = ""
        TxtResDATA.Text = ""
        ' The timer boxes start from the control's own values, so a first send with no edits
        ' pushes back the same timers.
        ACKTimer.Text = PCCAx1.ACKTimer
        ResponseTimer.Text = PCCAx1.ResponseTimer
        ' Defaults for the send and receive argument fields. Retry counts start at 3, and the two
        ' timeout fields start at 5000 and 10000.
        scrrRecMode.Text = "1"
        scrrBusyTimeOut.Text = "5000"
        OpSendCommand(0).Checked = True
        rrRecMode.Text = "0"
        rrTimeOut.Text = "10000"
        sdrrRetryCount.Text = "3"
        sdACKCheck.Text = "0"
        sdRetryCount.Text = "3"
        sdStxEtxBcc.Text = "1"
        rdACKResponse.Text = "1"
        rdStxEtxBcc.Text = "1"
        rdhfACKJudge.Text = "1"
        rdhfResReserve.Text = ""
        rdhfResResp.Text = ""
        rdhfResStat.Text = ""
        rdhfResData.Text = ""
        rdhfResDataLen.Text = ""
        sbcrrRetryCount.Text = "3"
        sbcRetryCount.Text = "3"
        rbrRetryCount.Text = "3"

        CbCancelFlag.SelectedIndex = 1 'TRUE
        CheckHandshake.CheckState = CheckState.Checked  'ハンドシェイクをする。
        ' Clears the result display once all fields are set.
        Call RetMsgInitialize()
        ' The setting boxes start from the control's values, so clicking SetCommand without edits
        ' writes them back unchanged.
        SendDelayTimeTxt.Text = PCCAx1.SendDelayTime
        WriteFileTimeOutText.Text = PCCAx1.WriteFileTimeOut
        LogFlagText.Text = PCCAx1.LogFlag
        LogFileFolderText.Text = PCCAx1.LogFileFolder
        ' From here to the end of the handler, any runtime error skips to the next statement. A
        ' failing printer lookup therefore cannot stop the load, and FormLoadFlag is still
        ' cleared.
        On Error Resume Next
        cboPriSet.Items.Clear()

        ' Lists every installed printer name in the combo box.
        For Each PrinterName As String In PrinterSettings.InstalledPrinters
            cboPriSet.Items.Add(PrinterName)
        Next
        Dim PrinterDoc As New PrintDocument
        Dim FixedPrinterName As String
        ' Picks a fixed printer name first. Assigning a name that is not installed leaves
        ' PrinterSettings pointing at a printer that does not exist, and that printer is then not
        ' the default.
        FixedPrinterName = "ABCD Printer"
        PrinterDoc.PrinterSettings.PrinterName = FixedPrinterName
        cboPriSet.Text = PrinterDoc.PrinterSettings.PrinterName

        'プリンタをデフォルトプリンタにする
        If PrinterDoc.PrinterSettings.IsDefaultPrinter Then
            cboPriSet.Text = PrinterDoc.PrinterSettings.PrinterName
        Else
            ' A new PrintDocument starts with the system default printer, so the combo box shows
            ' the default whenever the fixed printer is not the default.
            PrinterDoc = New PrintDocument
            cboPriSet.Text = PrinterDoc.PrinterSettings.PrinterName
        End If
        Call cboPriSet_SelectedIndexChanged(cboPriSet, New System.EventArgs()) 'プリンタ名表示(ｶﾚﾝﾄプリンタ)
        ' The caption joins the assembly's file major, minor and build parts with dots, for
        ' example 1.2.3, then the control's Version in brackets.
        Me.Text = "PComControlActiveX Test Program VB.NET(2008) Ver:" & Diagnostics.FileVersionInfo.GetVersionInfo(Reflection.Assembly.GetExecutingAssembly.Location).FileMajorPart & "." & Diagnostics.FileVersionInfo.GetVersionInfo(Reflection.Assembly.GetExecutingAssembly.Location).FileMinorPart & "." & Diagnostics.FileVersionInfo.GetVersionInfo(Reflection.Assembly.GetExecutingAssembly.Location).FileBuildPart & " [ OCX Ver:" & PCCAx1.Version & " ]"

        'VB2008用
        Me.Height = VB6.TwipsToPixelsY(10845)
        ' At 96 DPI, with 15 twips per pixel, these sizes come to 723 by 821 pixels, and the pixel
        ' size grows with higher DPI settings.
        Me.Width = VB6.TwipsToPixelsX(12315)
        ' Cleared last, so handlers fired after this point see a normal, non-load state.
        FormLoadFlag = False
    End Sub
    ''' <summary>
    ''' Shows whatever port list the control returns, in its own format.
    ''' </summary>
    Private Sub GetPortNames_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GetPortNames.Click
        GetPortNames.Enabled = False
        TxtPortNames.Text = PCCAx1.GetPortNames
        GetPortNames.Enabled = True
    End Sub

    ''' <summary>
    ''' The three label handlers each read one control property into their own label. The send
    ''' handlers call the ACK and response ones after writing the timers to show the stored value.
    ''' </summary>
    Private Sub LbACKTimer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LbACKTimer.Click
        LbACKTimer.Text = PCCAx1.ACKTimer
    End Sub
    Private Sub LbDTRLineControl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LbDTRLineControl.Click
        LbDTRLineControl.Text = PCCAx1.DTRLineControl
    End Sub
    Private Sub LbResponseTimer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LbResponseTimer.Click
        LbResponseTimer.Text = PCCAx1.ResponseTimer
    End Sub
End Class
