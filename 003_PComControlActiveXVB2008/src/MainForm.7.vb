' Drives a test form for the communication control PCCAx1. Each send button copies timer and count
' values from text boxes into the control and pushes the text in TxtSendDataWR through
' SendDataSet_Click. It then calls one pcx send method, copies any response properties back into
' text boxes, and passes the return code to DisplayResult. RetVal_TextChanged turns a numeric code
' shown in RetVal into a label and colour. MainForm_Load fills the form from the control's current
' properties and fixed defaults, lists printers, and sets the title and size. Several Click
' handlers are also called directly as ordinary methods to refresh labels from the control.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Imports System.Drawing.Printing
Imports System.Reflection

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Maps the code in RetVal to a caption in RetMsg and paints both boxes one colour. FromOle
    ''' reads the value as BGR, so &amp;HC000 is green, &amp;HFF is red, &amp;HFF80FF is pink,
    ''' &amp;H80FFFF is light yellow and &amp;HFFBF00 is a light blue.
    ''' </summary>
    Private Sub RetVal_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles RetVal.TextChanged

        ' "TRUE", "FALSE" and empty text are not codes, so they only clear RetMsg and leave both
        ' colours as they were.
        If RetVal.Text <> "TRUE" And RetVal.Text <> "FALSE" And RetVal.Text <> "" Then
            ' Val parses only leading numeric text: "-3abc" gives -3, and "abc" gives 0, which
            ' falls to whichever case equals 0 or else to Case Else.
            Select Case Val(RetVal.Text)
                Case RET_PCX_SUCCESS
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HC000)
                    RetMsg.Text = "OK"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HC000)
                Case RET_PCX_EVENT_SUCCESS
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFBF00)
                    RetMsg.Text = "OK"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFBF00)
                Case RET_PCX_ACK
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HC000)
                    RetMsg.Text = "ACK"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HC000)
                Case RET_PCX_RESPONSE
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HC000)
                    RetMsg.Text = "RESPONSE"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HC000)
                Case RET_PCX_FAILURE
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HC000)
                    RetMsg.Text = "FAILURE"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HC000)
                Case RET_PCX_NAK
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HC000)
                    RetMsg.Text = "NAK"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HC000)
                Case RET_PCX_READY
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HC000)
                    RetMsg.Text = "READY"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HC000)
                Case RET_PCX_BUSY
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF80FF)
                    RetMsg.Text = "BUSY"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF80FF)
                Case RET_PCX_CANCELED
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FFFF)
                    RetMsg.Text = "CANCELED"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&H80FFFF)
                    ' Selecting option 1 and replaying CancelFlag_Click repeats the same pair of
                    ' steps MainForm_Load uses to put the cancel setting into its initial state.
                    OpCancelFlag.Item(1).Checked = True
                    CancelFlag_Click(CancelFlag, New System.EventArgs())
                Case RET_PCX_ERR_PARAM
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                    RetMsg.Text = "PARAM ERR"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                Case RET_PCX_ERR_PORT
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                    RetMsg.Text = "PORT ERR"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                Case RET_PCX_ERR_RES_TIMEOUT
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                    RetMsg.Text = "RES TIMEOUT"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                Case RET_PCX_ERR_CTS_TIMEOUT
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                    RetMsg.Text = "CTS TIMEOUT"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                Case RET_PCX_ERR_DSR_TIMEOUT
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                    RetMsg.Text = "DSR ERR"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                Case RET_PCX_ERR_BUSY_TIMEOUT
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                    RetMsg.Text = "BUSY STATUS TIMEOUT ERR"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                Case RET_PCX_ERR_BCC_RETRY
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                    RetMsg.Text = "BCC ERR"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                Case RET_PCX_ERR_COMM_WRITE
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                    RetMsg.Text = "COMM WRITE ERR"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                Case RET_PCX_ERR_COMM_READ
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                    RetMsg.Text = "COMM READ ERR"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                Case RET_PCX_ERR_BUSY
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                    ' The caption reads "asynchronous processing in progress!", in the same
                    ' Japanese as the file's own comments.
                    RetMsg.Text = "非同期処理実行中！"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                ' Every code not listed above, including ones the control may add later, is shown
                ' in red as "OTHER ERR".
                Case Else
                    RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
                    RetMsg.Text = "OTHER ERR"
                    RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HFF)
            End Select
        Else
            RetMsg.Text = ""
        End If

        ' Pumps pending window messages so the new text and colours are painted at once, even when
        ' this handler runs in the middle of a longer synchronous sequence.
        System.Windows.Forms.Application.DoEvents()
    End Sub

    Private Sub rrCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rrCancel.Click
        ' Sets the control's cancel property directly to True, without going through OpCancelFlag
        ' or CancelFlag_Click.
        PCCAx1.CancelFlag = True
    End Sub

    ''' <summary>
    ''' Follows the pattern shared by all the send handlers. It disables its own button, writes the
    ''' ACK timer and refreshes its label, then pushes the send data. It calls the pcx method
    ''' between the two optional SetCancelTimer calls (checkbox 0 before, checkbox 1 after) and
    ''' re-enables the button.
    ''' </summary>
    Private Sub SendBinaryCommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendBinaryCommand.Click
        '===データ送信
        RetMsgInitialize()
        Dim retCode As Integer
        With PCCAx1
            SendBinaryCommand.Enabled = False
            ' ACKTimer and sbcRetryCount must hold numeric text, because CInt throws otherwise and
            ' the button would be left disabled.
            .ACKTimer = CInt(ACKTimer.Text)
            ' Reading the property back into the label shows the value the control now holds, not
            ' just the text that was typed.
            LbACKTimer_Click(LbACKTimer, New System.EventArgs())
            ' The send data must be copied into the control before the send call, or the previous
            ' SendData value would be sent.
            SendDataSet_Click(SendDataSet, New System.EventArgs())
            If ChkCancelTimer.Item(0).CheckState = System.Windows.Forms.CheckState.Checked Then SetCancelTimer()
            retCode = .pcxSendBinaryCommand(CInt(sbcRetryCount.Text))
            If ChkCancelTimer.Item(1).CheckState = System.Windows.Forms.CheckState.Checked Then SetCancelTimer()
            SendBinaryCommand.Enabled = True
        End With
        ' The code and the button caption are passed on only after the button is enabled again.
        DisplayResult(retCode, SendBinaryCommand.Text)
    End Sub

    ''' <summary>
    ''' Like SendBinaryCommand_Click, but also sets ResponseTimer and afterwards copies the received
    ''' data and its length into the shared receive boxes.
    ''' </summary>
    Private Sub SendBinaryCommandRR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendBinaryCommandRR.Click
        '===データ送信
        RetMsgInitialize()
        Dim retCode As Integer
        With PCCAx1
            SendBinaryCommandRR.Enabled = False
            .ACKTimer = CInt(ACKTimer.Text)
            LbACKTimer_Click(LbACKTimer, New System.EventArgs())
            .ResponseTimer = CInt(ResponseTimer.Text)
            LbResponseTimer_Click(LbResponseTimer, New System.EventArgs())
            SendDataSet_Click(SendDataSet, New System.EventArgs())
            If ChkCancelTimer.Item(0).CheckState = System.Windows.Forms.CheckState.Checked Then SetCancelTimer()
            ' sbcrrReceiveResponse and sbcrrRetryCount are converted with CInt, so both must be
            ' numeric.
            retCode = .pcxSendBinaryCommandRR(CInt(sbcrrReceiveResponse.Text), CInt(sbcrrRetryCount.Text))
            If ChkCancelTimer.Item(1).CheckState = System.Windows.Forms.CheckState.Checked Then SetCancelTimer()
            SendBinaryCommandRR.Enabled = True
            ' TxtReceiveData and TxtReceiveDataLen are also filled by SendDataRR_Click, so they
            ' show whichever of the two ran last.
            TxtReceiveData.Text = .ReceiveData
            TxtReceiveDataLen.Text = CStr(.ReceiveDataLen)
        End With
        DisplayResult(retCode, SendBinaryCommandRR.Text)

    End Sub

    ''' <summary>
    ''' No ACK timer is written here; the control keeps whatever value it already holds.
    ''' </summary>
    Private Sub SendBinaryData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendBinaryData.Click
        '===データ送信
        RetMsgInitialize()
        Dim retCode As Integer
        With PCCAx1
            SendBinaryData.Enabled = False
            SendDataSet_Click(SendDataSet, New System.EventArgs())
            If ChkCancelTimer.Item(0).CheckState = System.Windows.Forms.CheckState.Checked Then SetCancelTimer()
            retCode = .pcxSendBinaryData()
            If ChkCancelTimer.Item(1).CheckState = System.Windows.Forms.CheckState.Checked Then SetCancelTimer()
            SendBinaryData.Enabled = True
        End With
        DisplayResult(retCode, SendBinaryData.Text)

    End Sub
    ''' <summary>
    ''' Optionally follows the send with a separate response read. Option 1 of OpSendCommand enables
    ''' it, while MainForm_Load selects option 0.
    ''' </summary>
    Private Sub SendCommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendCommand.Click
        '===データ送信
        RetMsgInitialize()
        Dim retCode As Integer
        With PCCAx1
            SendCommand.Enabled = False
            .ACKTimer = CInt(ACKTimer.Text)
            LbACKTimer_Click(LbACKTimer, New System.EventArgs())
            SendDataSet_Click(SendDataSet, New System.EventArgs())
            If ChkCancelTimer.Item(0).CheckState = System.Windows.Forms.CheckState.Checked Then SetCancelTimer()
            retCode = .pcxSendCommand()
            If ChkCancelTimer.Item(1).CheckState = System.Windows.Forms.CheckState.Checked Then SetCancelTimer()
            SendCommand.Enabled = True
            ' The response read runs before DisplayResult, so its own output appears before this
            ' command's code is shown.
            If OpSendCommand.Item(1).Checked = True Then ReceiveResponse_Click(ReceiveResponse, New System.EventArgs())
        End With
        DisplayResult(retCode, SendCommand.Text)

    End Sub

    ''' <summary>
    ''' After the call, the four poll result properties are copied into their boxes, even when
    ''' retCode reports an error.
    ''' </summary>
    Private Sub SendCommandRR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendCommandRR.Click
        '===データ送信
        RetMsgInitialize()
        Dim retCode As Integer
        With PCCAx1
            SendCommandRR.Enabled = False
            .ACKTimer = CInt(ACKTimer.Text)
            LbACKTimer_Click(LbACKTimer, New System.EventArgs())
            SendDataSet_Click(SendDataSet, New System.EventArgs())
            If ChkCancelTimer.Item(0).CheckState = System.Windows.Forms.CheckState.Checked Then SetCancelTimer()
            ' scrrRecMode and scrrBusyTimeOut start as "1" and "5000" from MainForm_Load.
            retCode = .pcxSendCommandRR(CInt(scrrRecMode.Text), CInt(scrrBusyTimeOut.Text))
            If ChkCancelTimer.Item(1).CheckState = System.Windows.Forms.CheckState.Checked Then SetCancelTimer()
            SendCommandRR.Enabled = True
            TxtCOMSTS.Text = .PollCmdComSts
            TxtSEN.Text = .PollCmdSen
            TxtERR.Text = .PollCmdErr
            TxtResDATA.Text = .PollCmdResData
        End With
        DisplayResult(retCode, SendCommandRR.Text)

    End Sub

    ''' <summary>
    ''' Converts the three sd boxes with CInt, so all must be numeric. MainForm_Load starts them at
    ''' 0, 3 and 1.
    ''' </summary>
    Private Sub SendData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendData.Click
        '===データ送信
        RetMsgInitialize()
        Dim retCode As Integer
        With PCCAx1
            SendData.Enabled = False
            .ACKTimer = CInt(ACKTimer.Text)
            LbACKTimer_Click(LbACKTimer, New System.EventArgs())
            SendDataSet_Click(SendDataSet, New System.EventArgs())
            If ChkCancelTimer.Item(0).CheckState = System.Windows.Forms.CheckState.Checked Then SetCancelTimer()
            retCode = .pcxSendData(CInt(sdACKCheck.Text), CInt(sdRetryCount.Text), CInt(sdStxEtxBcc.Text))
            If ChkCancelTimer.Item(1).CheckState = System.Windows.Forms.CheckState.Checked Then SetCancelTimer()
            SendData.Enabled = True
        End With
        DisplayResult(retCode, SendData.Text)

    End Sub
    ''' <summary>
    ''' Writes both timers, then calls pcxSendDataHFRR with the fixed arguments 0 and 1. No text box
    ''' is read for them.
    ''' </summary>
    Private Sub SendDataHFRR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendDataHFRR.Click
        '===データ送信
        RetMsgInitialize()
        Dim retCode As Integer
        With PCCAx1
            SendDataHFRR.Enabled = False
            .ACKTimer = CInt(ACKTimer.Text)
            LbACKTimer_Click(LbACKTimer, New System.EventArgs())
            .ResponseTimer = CInt(ResponseTimer.Text)
            LbResponseTimer_Click(LbResponseTimer, New System.EventArgs())
            SendDataSet_Click(SendDataSet, New System.EventArgs())
            If ChkCancelTimer.Item(0).CheckState = System.Windows.Forms.CheckState.Checked Then SetCancelTimer()
            retCode = .pcxSendDataHFRR(0, 1)
            If ChkCancelTimer.Item(1).CheckState = System.Windows.Forms.CheckState.Checked Then SetCancelTimer()
            SendDataHFRR.Enabled = True
            ' The five HF result properties are copied back into the rdhfRes boxes that
            ' MainForm_Load clears.
            rdhfResReserve.Text = .HFReceiveReserve
            rdhfResResp.Text = .HFReceiveResp
            rdhfResStat.Text = .HFReceiveStat
            rdhfResData.Text = .HFReceiveData
            rdhfResDataLen.Text = CStr(.HFReceiveDataLen)
        End With
        DisplayResult(retCode, SendDataHFRR.Text)

    End Sub
    ''' <summary>
    ''' Shows the control's current SendData without changing it, for example to check what the last
    ''' SendDataSet stored.
    ''' </summary>
    Private Sub SendDataRead_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendDataRead.Click
        '===送信データ取得
        SendDataRead.Enabled = False
        TxtSendDataRD.Text = PCCAx1.SendData
        SendDataRead.Enabled = True
    End Sub

    ''' <summary>
    ''' Calls pcxSendDataBCCRR using the response mode and retry count boxes (the retry count
    ''' defaults to "3"), then fills the shared receive boxes.
    ''' </summary>
    Private Sub SendDataRR_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendDataRR.Click
        '===データ送信
        RetMsgInitialize()
        Dim retCode As Integer
        With PCCAx1
            SendDataRR.Enabled = False
            .ACKTimer = CInt(ACKTimer.Text)
            LbACKTimer_Click(LbACKTimer, New System.EventArgs())
            .ResponseTimer = CInt(ResponseTimer.Text)
            LbResponseTimer_Click(LbResponseTimer, New System.EventArgs())
            SendDataSet_Click(SendDataSet, New System.EventArgs())
            If ChkCancelTimer.Item(0).CheckState = System.Windows.Forms.CheckState.Checked Then SetCancelTimer()
            retCode = .pcxSendDataBCCRR(CInt(sdrrResponseMode.Text), CInt(sdrrRetryCount.Text))
            If ChkCancelTimer.Item(1).CheckState = System.Windows.Forms.CheckState.Checked Then SetCancelTimer()
            SendDataRR.Enabled = True
            TxtReceiveData.Text = .ReceiveData
            TxtReceiveDataLen.Text = CStr(.ReceiveDataLen)
        End With
        DisplayResult(retCode, SendDataRR.Text)

    End Sub
    ''' <summary>
    ''' Writes the typed text into the control, then reads it back so TxtSendDataRD and its tooltip
    ''' show the stored value. The send handlers call this before every send that uses data.
    ''' </summary>
    Private Sub SendDataSet_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SendDataSet.Click
        '===送信データ設定
        SendDataSet.Enabled = False
        PCCAx1.SendData = TxtSendDataWR.Text
        TxtSendDataRD.Text = PCCAx1.SendData
        ToolTip1.SetToolTip(TxtSendDataRD, PCCAx1.SendData)
        SendDataSet.Enabled = True
    End Sub
    ''' <summary>
    ''' CInt(Val(...)) tolerates loose input. "12abc" becomes 12, "abc" becomes 0, and "2.5" becomes
    ''' 2 because CInt rounds halves to even.
    ''' </summary>
    Private Sub SetCommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SetCommand.Click
        '===パラメータ設定
        PCCAx1.SendDelayTime = CInt(Val(SendDelayTimeTxt.Text))
        PCCAx1.WriteFileTimeOut = CInt(Val(WriteFileTimeOutText.Text))
        PCCAx1.LogFlag = CInt(Val(LogFlagText.Text))
        ' The folder text is passed through unchanged, including an empty string.
        PCCAx1.LogFileFolder = LogFileFolderText.Text


    End Sub

    Private Sub TxtReceiveData_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtReceiveData.TextChanged
        ' The tooltips repeat each box's full text so values too long for the box can be read by
        ' hovering.
        ToolTip1.SetToolTip(TxtReceiveData, TxtReceiveData.Text)
    End Sub
    Private Sub TxtReceiveDataLen_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtReceiveDataLen.TextChanged
        ToolTip1.SetToolTip(TxtReceiveDataLen, TxtReceiveDataLen.Text)
    End Sub

    Private Sub TxtSendDataWR_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TxtSendDataWR.TextChanged
        '===送信データ参照
        ToolTip1.SetToolTip(TxtSendDataWR, TxtSendDataWR.Text)
    End Sub
    ''' <summary>
    ''' MainForm_Load calls this as well, and the title bar reads PCCAx1.Version again separately.
    ''' </summary>
    Private Sub Version_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Version.Click
        '===バージョン取得
        Version.Enabled = False
        LbVersion.Text = PCCAx1.Version
        Version.Enabled = True
    End Sub
    ''' <summary>
    ''' Loads the form's initial state in order: refresh the labels from the control, then clear or
    ''' default the input boxes. Next it copies control properties into editable boxes, lists
    ''' printers, and sets the title and size.
    ''' </summary>
    Private Sub MainForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        ' Stays True for the whole load and is cleared at the end. Any handler fired by the
        ' assignments below runs while it is True.
        FormLoadFlag = True

        ' Invoked with option 1 as the sender, so whatever that handler does is applied for that
        ' option before the other settings are read.
        OpComSet_CheckedChanged(OpComSet.Item(1), New System.EventArgs())
        LbACKTimer_Click(LbACKTimer, New System.EventArgs())
        LbResponseTimer_Click(LbResponseTimer, New System.EventArgs())
        Version_Click(Version, New System.EventArgs())
        Claimed_Click(Claimed, New System.EventArgs())
        CmdGetCommStatus_Click(CmdGetCommStatus, New System.EventArgs())
        TxtPortNames.Text = ""
        TxtSendDataWR.Text = ""
        TxtSendDataRD.Text = ""
        TxtReceiveData.Text = ""
        TxtReceiveDataLen.Text = ""
        OpCancelFlag.Item(1).Checked = True
        CancelFlag_Click(CancelFlag, New System.EventArgs())
        CmbComBufferClear.SelectedIndex = 0
        TxtCOMSTS.Text = ""
        TxtSEN.Text = ""
        TxtERR.Text = ""
        TxtResDATA.Text = ""
        ' The editable timer boxes start from the control's own values, so the first send writes
        ' back what the control already had unless the user edits them.
        ACKTimer.Text = CStr(PCCAx1.ACKTimer)
        ResponseTimer.Text = CStr(PCCAx1.ResponseTimer)
        ' These defaults make the first clicks of each send button pass numeric text to CInt.
        scrrRecMode.Text = "1"
        scrrBusyTimeOut.Text = "5000"
        OpSendCommand.Item(0).Checked = True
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
        CbCancelFlag.SelectedIndex = 1
        CheckHandshake.CheckState = System.Windows.Forms.CheckState.Checked

        ' Runs RetMsgInitialize again after the earlier handler calls, so the result area starts
        ' fresh.
        RetMsgInitialize()
        SendDelayTimeTxt.Text = CStr(PCCAx1.SendDelayTime)
        WriteFileTimeOutText.Text = CStr(PCCAx1.WriteFileTimeOut)
        LogFlagText.Text = CStr(PCCAx1.LogFlag)
        LogFileFolderText.Text = CStr(PCCAx1.LogFileFolder)


        'プリンタリストBOX設定-----
        On Error Resume Next
        ' From the On Error Resume Next above to the end of the procedure, a failing statement is
        ' skipped. A missing printer, an empty printer list or a version lookup error does not
        ' stop the load.
        cboPriSet.Items.Clear()

        Dim p_PrinterName As String
        For Each p_PrinterName In PrinterSettings.InstalledPrinters
            cboPriSet.Items.Add(p_PrinterName)
        Next p_PrinterName

        'デフォルトプリンタを指定
        Dim myPrinter As New Printing.PrintDocument()
        Dim strName As String = "ABCD Printer"
        ' Assigning a name that is not installed is not rejected here. IsDefaultPrinter below is
        ' True only when that exact name is the system default.
        myPrinter.PrinterSettings.PrinterName = strName
        cboPriSet.Text = myPrinter.PrinterSettings.PrinterName
        'デフォルトプリンタか確認 
        If myPrinter.PrinterSettings.IsDefaultPrinter = True Then
            'デフォルトプリンタなら名前を表示
            cboPriSet.Text = myPrinter.PrinterSettings.PrinterName
        Else
            ' A new PrintDocument starts with the system default printer, so the box falls back to
            ' the default printer's name.
            myPrinter = New Printing.PrintDocument()
            cboPriSet.Text = myPrinter.PrinterSettings.PrinterName
        End If

        ' Called directly so its work runs for the printer chosen above, whether or not setting
        ' Text raised the event.
        cboPriSet_SelectedIndexChanged(cboPriSet, New System.EventArgs())

        '----end

        Me.Text = "PComControlActiveX Test Program VB.NET(2008) Ver:" & _
                  FileVersionInfo.GetVersionInfo(Assembly.GetExecutingAssembly.Location).FileMajorPart & "." & _
                  FileVersionInfo.GetVersionInfo(Assembly.GetExecutingAssembly.Location).FileMinorPart & "." & _
                  FileVersionInfo.GetVersionInfo(Assembly.GetExecutingAssembly.Location).FileBuildPart & _
                  " [ OCX Ver:" & PCCAx1.Version & " ]"
        ' Converts twips to pixels. At 96 DPI one pixel is 15 twips, so the height is 10845 / 15 =
        ' 723 pixels and the width is 12315 / 15 = 821 pixels.
        Me.Height = VB6.TwipsToPixelsY(10845)
        Me.Width = VB6.TwipsToPixelsX(12315)

        ' Cleared only after every default is set, so later user edits run their handlers with the
        ' flag False.
        FormLoadFlag = False

    End Sub
    ''' <summary>
    ''' Shows the control's port list as one string, disabling the button while it is read.
    ''' </summary>
    Private Sub GetPortNames_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GetPortNames.Click
        GetPortNames.Enabled = False
        TxtPortNames.Text = PCCAx1.GetPortNames
        GetPortNames.Enabled = True
    End Sub
    ''' <summary>
    ''' Called after every ACKTimer write and at load, so the label always shows the control's
    ''' current value rather than the edit box.
    ''' </summary>
    Private Sub LbACKTimer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LbACKTimer.Click
        LbACKTimer.Text = CStr(PCCAx1.ACKTimer)
    End Sub
    ''' <summary>
    ''' Shows the DTR setting read from the control, converted with CStr.
    ''' </summary>
    Private Sub LbDTRLineControl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LbDTRLineControl.Click
        '===DTR制御取得
        LbDTRLineControl.Text = CStr(PCCAx1.DTRLineControl)
    End Sub
    ''' <summary>
    ''' Called after each ResponseTimer write and at load, in the same way as LbACKTimer_Click.
    ''' </summary>
    Private Sub LbResponseTimer_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LbResponseTimer.Click
        '===R/R時の送信後応答タイマー値取得
        LbResponseTimer.Text = CStr(PCCAx1.ResponseTimer)
    End Sub
End Class
