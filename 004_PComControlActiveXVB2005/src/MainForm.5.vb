Option Strict Off
Option Explicit On
Imports AxPCCAXLib
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	'--------------------------------------------------------------------------------
	'    Component  : PCCAx
	'    Page       : MainForm
	'--------------------------------------------------------------------------------

#Region "Windows Form Designer generated code "
	''' <summary>
	''' Returns the single shared form and builds a new one whenever the cached one is missing or
	''' disposed. The flag is True only while that constructor call runs.
	''' </summary>
	Public Shared Property [DefInstance]() As MainForm
		Get
			' OrElse stops the IsDisposed check from running on Nothing.
			If m_vb6FormDefInstance Is Nothing OrElse m_vb6FormDefInstance.IsDisposed Then
				m_InitializingDefInstance = True
				m_vb6FormDefInstance = New MainForm()
				m_InitializingDefInstance = False
			End If
			Return m_vb6FormDefInstance
		End Get
		Set(ByVal Value As MainForm)
			m_vb6FormDefInstance = Value
		End Set
	End Property
#End Region

	'
	'cancel flag
    Private Sub CancelFlag_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelFlag.Click
		Dim index As Short

		'disable cancel flag button
		CancelFlag.Enabled = False

		' Item 0 writes the flag and item 1 only reads it. If neither is checked, nothing is sent
		' and the button is simply re-enabled.
		If OpCancelFlag.Item(0).Checked = True Then
			'Cancel flag set
			PCCAx1.CancelFlag = CBool(CbCancelFlag.Text)
            ' The label shows the value read back from the control, not the combo text, so it
            ' reflects what the component actually accepted.
            LbCancelFlag.Text = PCCAx1.CancelFlag
        ElseIf OpCancelFlag.Item(1).Checked = True Then
            'Cancel flag read
            LbCancelFlag.Text = PCCAx1.CancelFlag
            ' Matches by string, so combo items must read exactly like CStr of the flag ("True" or
            ' "False"). If nothing matches, the current selection is left as it is.
            For index = 0 To CbCancelFlag.Items.Count - 1
                If CStr(CbCancelFlag.Items(index)) = CStr(PCCAx1.CancelFlag) Then
                    CbCancelFlag.SelectedIndex = index
                    Exit For
                End If
            Next
        End If

		'enable cancel flag button
		CancelFlag.Enabled = True

	End Sub

	'
	Private Sub CancelTimer_Tick(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CancelTimer.Tick

		'disable the cancel timer
		CancelTimer.Enabled = False

		'set the cancel flag value
		Me.OpCancelFlag.Item(0).Checked = True
		' The value written is CBool of item 0's text, so the combo's item order decides what the
		' timer sets. The timer is disabled first, so each arming fires only once.
		Me.CbCancelFlag.SelectedIndex = 0

		'call CancelFlag_Click event
		Call CancelFlag_Click(Me.CancelFlag, New System.EventArgs())

	End Sub

	'
    Private Sub CbCancelFlag_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CbCancelFlag.SelectedIndexChanged
        ToolTip1.SetToolTip(CbCancelFlag, CbCancelFlag.Text)
    End Sub

    ''' <summary>
    ''' Rebuilds the paper list for the chosen printer, replacing whatever was listed before.
    ''' </summary>
    Private Sub cboPriSet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboPriSet.SelectedIndexChanged
        Dim PamterPrinter As String
        Dim CompPrinter As String
        Dim PrInstPrinter As String

        PamterPrinter = cboPriSet.Text

        '進入到printer設定後會檢查DefPrinter(0)再檢查cboPriSet.Text是否有存在
        For Each CompPrinter In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            ' Plain "=" is a binary compare here, so the combo text must match the installed
            ' printer name character for character. If no name matches, PrInstPrinter stays
            ' Nothing.
            If CompPrinter = PamterPrinter Then
                PrInstPrinter = PamterPrinter
            End If
        Next

        'PaperList new obj
        PaperList.Items.Clear()
        Dim PrInst As New System.Drawing.Printing.PrintDocument
        ' If the name is Nothing, PrinterSettings uses the default printer, so the list then shows
        ' the default printer's paper sizes.
        PrInst.PrinterSettings.PrinterName = PrInstPrinter

        'and cboPriSet pictured with Listbox
        Dim sizes As System.Drawing.Printing.PaperSize
        For Each sizes In PrInst.PrinterSettings.PaperSizes
            PaperList.Items.Add(sizes.PaperName)
        Next
        ' Requires the printer to report at least one paper size, since index 0 must exist.
        PaperList.SelectedIndex = 0


    End Sub


	'
	Private Sub CheckHandshake_CheckStateChanged(ByVal eventSender As _
					System.Object, ByVal eventArgs As System.EventArgs) Handles CheckHandshake.CheckStateChanged
		If Me.CheckHandshake.CheckState = System.Windows.Forms.CheckState.Checked Then
			'Handshake control set
			PCCAx1.AutoHandshake = True
		Else
			'Handshake control clear
			PCCAx1.AutoHandshake = False
		End If
	End Sub

	'
    Private Sub ChkBreakControl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ChkBreakControl.MouseUp
        ' By MouseUp the click has already toggled the box, so CheckState is the new state. A
        ' keyboard toggle raises no MouseUp and does not reach this code.
        If Me.ChkBreakControl.CheckState = System.Windows.Forms.CheckState.Checked Then
            'Break control set
            PCCAx1.BreakControl = True
        Else
            'Break control clear
            PCCAx1.BreakControl = False
        End If

        'Read Break control
        Me.LbBreakControl.Text = PCCAx1.BreakControl

    End Sub

	'
    Private Sub ChkComBufferClearabbr_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ChkComBufferClearabbr.CheckStateChanged
        ' The short form always clears with mode 0, so the combo is pinned to item 0 and locked to
        ' match.
        If Me.ChkComBufferClearabbr.CheckState = System.Windows.Forms.CheckState.Checked Then
            Me.CmbComBufferClear.SelectedIndex = 0
            Me.CmbComBufferClear.Enabled = False
        Else
            Me.CmbComBufferClear.Enabled = True
        End If

    End Sub

	'
    Private Sub ChkDTRLineControl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ChkDTRLineControl.MouseUp
        If Me.ChkDTRLineControl.CheckState = System.Windows.Forms.CheckState.Checked Then
            '
            'DTR line control setting
            PCCAx1.DTRLineControl = True
        Else
            '
            'DTR line control clear
            PCCAx1.DTRLineControl = False
        End If

        '
        'Read DTR line control
        Me.LbDTRLineControl.Text = PCCAx1.DTRLineControl

    End Sub

	'
    Private Sub ChkRTSLineControl_MouseUp(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.MouseEventArgs) Handles ChkRTSLineControl.MouseUp
        If Me.ChkRTSLineControl.CheckState = System.Windows.Forms.CheckState.Checked Then
            '
            'RTS line control setting
            PCCAx1.RTSLineControl = True
        Else
            '
            'RTS line control clear
            PCCAx1.RTSLineControl = False
        End If

        '
        'Read RTS line control
        Me.LbRTSLineControl.Text = PCCAx1.RTSLineControl
    End Sub

	'
    Private Sub Claimed_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Claimed.Click

        '
        'disable Claimed button
        Me.Claimed.Enabled = False

        '
        'read the Claimed flag
        Me.LbClaimed.Text = "Port:" & CStr(PCCAx1.PortNo) & " = " & CStr(PCCAx1.Claimed)

        '
        'enable Claimed button
        Me.Claimed.Enabled = True

    End Sub

	'
    Private Sub ClosePort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ClosePort.Click
        ' RetMsgInitialize runs before the call so a result left from an earlier command is not
        ' shown next to this one.
        Dim lRet As Integer

        '
        'initialize Returned message
        Call RetMsgInitialize()

        '
        'disable the Close Port button
        ClosePort.Enabled = False

        '
        'execute the close port
        lRet = PCCAx1.pcxClosePort()

        '
        'enable the Close Port button
        ClosePort.Enabled = True

        '
        'display the result
        DisplayResult(lRet, ClosePort.Text)

    End Sub


    Private Sub CmbComBufferClear_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmbComBufferClear.SelectedIndexChanged
        ToolTip1.SetToolTip(CmbComBufferClear, CmbComBufferClear.Text)
    End Sub

	'
    Private Sub CmdGetCommStatus_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CmdGetCommStatus.Click
        ' Status is positional: character 1 is DSR, 2 is CTS and 3 is RLSD, each "0" or "1". Each
        ' character is compared to a number, so it must be numeric. An empty or non-digit
        ' character fails the conversion.
        Dim Status As String

        'disable the GetCommStatus button
        CmdGetCommStatus.Enabled = False

        'execute the Get Comm Status

        Status = PCCAx1.GetCommStatus

        'enable Get Comm Status button
        CmdGetCommStatus.Enabled = True

        'convert DSR, CTS, RLSD control "0","1"
        If Mid(Status, 1, 1) = 1 Then
            LbGetCommStatus.Item(0).Text = "1 = DSR_ON"
        Else
            LbGetCommStatus.Item(0).Text = "0 = DSR_OFF"
        End If
        '
        If Mid(Status, 2, 1) = 1 Then
            LbGetCommStatus.Item(1).Text = "1 = CTS_ON"
        Else
            LbGetCommStatus.Item(1).Text = "0 = CTS_OFF"
        End If
        '
        If Mid(Status, 3, 1) = 1 Then
            LbGetCommStatus.Item(2).Text = "1 = RLSD_ON"
        Else
            LbGetCommStatus.Item(2).Text = "0 = RLSD_OFF"
        End If

    End Sub

    'Option & Check Combine utilizing
    Private Sub cmdPrinterDeviceName_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPrinterDeviceName.Click
        ' Item 0 writes the combo's printer name and item 1 only reads it back.
        If OpPrinterDeviceName(0).Checked = True Then
            '
            'Set the PrinterDeviceName property value
            PCCAx1.PrinterDeviceName = cboPriSet.Text
            LbPrinterDeviceName.Text = PCCAx1.PrinterDeviceName
            ' After a write the option flips to read, so the next click does not send the name
            ' again.
            OpPrinterDeviceName(1).Checked = True
        Else
            '
            'Read the PrinterDeviceName property value
            LbPrinterDeviceName.Text = PCCAx1.PrinterDeviceName
        End If
    End Sub

    Private Sub cmdPriProperty_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdPriProperty.Click
        ' The shell call takes an ANSI string, so the name is encoded with the system code page
        ' and ends in a null byte to terminate it.
        Dim printerNameBytes As Byte() = System.Text.Encoding.Default.GetBytes(Me.cboPriSet.Text & vbNullChar)
        Dim action As PRINTACTION_ENUM = PRINTACTION_ENUM.PRINTACTION_PROPERTIES
        Dim result As Integer
        ' The first byte is passed so the call receives the start of the buffer. The final 1
        ' requests a modal properties dialog, so the call returns only when the dialog closes.
        result = SHInvokePrinterCommand(Me.Handle.ToInt32, action, printerNameBytes(0), Nothing, 1)
    End Sub


    'Clear the communication buffer
    Private Sub ComBufferClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ComBufferClear.Click
        Dim lRet As Integer

        '
        'Call Initialization
        RetMsgInitialize()

        '
        'Disable the button
        Me.ComBufferClear.Enabled = False

        'Method:Setting execute result
        If Me.ChkComBufferClearabbr.CheckState = System.Windows.Forms.CheckState.Checked Then
            lRet = PCCAx1.pcxComBufferClear(0)
        Else
            ' The first character of the selected item is passed as the clear mode, so every item
            ' text must start with its mode code. For example, an item starting with "2" passes 2.
            lRet = PCCAx1.pcxComBufferClear(Microsoft.VisualBasic.Left(Me.CmbComBufferClear.Text, 1))
        End If

        '
        'Enable the button
        Me.ComBufferClear.Enabled = True

        '
        'Display the method execute result
        Call DisplayResult(lRet, Me.ComBufferClear.Text)

    End Sub

	'
    Private Sub EventMask_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles EventMask.Click
        ' Option 0 builds and writes a mask, 1 reads it and 2 writes zero.
        Dim EventMask As Integer

        '0:Set
        '1:Get
        '2:Clear
        If chkEventMask.Item(0).Checked = True Then
            'Set all event mask bits
            If Me.chEventMaskAll.CheckState = System.Windows.Forms.CheckState.Checked Then
                ' EVT_PCX_ALL is -1, with all 32 bits set, so every event is enabled, including
                ' bits that have no checkbox.
                EventMask = EVT_PCX_ALL
            Else
                ' Each box adds its own distinct power of two, so the sum equals a bitwise OR. For
                ' example, boxes 0, 3 and 7 give 1 + 8 + 256 = 265, which reads back as "x109".
                EventMask = 0

                'set each event bit based on current setting
                If chEventMask.Item(0).CheckState = System.Windows.Forms.CheckState.Checked Then
                    EventMask = EventMask + EVT_PCX_RXCHAR
                End If
                '
                If chEventMask.Item(1).CheckState = System.Windows.Forms.CheckState.Checked Then
                    EventMask = EventMask + EVT_PCX_TXEMPTY
                End If
                '
                If chEventMask.Item(2).CheckState = System.Windows.Forms.CheckState.Checked Then
                    EventMask = EventMask + EVT_PCX_ERR_BUFFER_OVERFLOW
                End If
                '
                If chEventMask.Item(3).CheckState = System.Windows.Forms.CheckState.Checked Then
                    EventMask = EventMask + EVT_PCX_CTS
                End If
                '
                If chEventMask.Item(4).CheckState = System.Windows.Forms.CheckState.Checked Then
                    EventMask = EventMask + EVT_PCX_DSR
                End If
                '
                If chEventMask.Item(5).CheckState = System.Windows.Forms.CheckState.Checked Then
                    EventMask = EventMask + EVT_PCX_RLSD
                End If
                '
                If chEventMask.Item(6).CheckState = System.Windows.Forms.CheckState.Checked Then
                    EventMask = EventMask + EVT_PCX_BREAK
                End If
                '
                If chEventMask.Item(7).CheckState = System.Windows.Forms.CheckState.Checked Then
                    ' No box adds 128, so that bit is set only by the all-events option.
                    EventMask = EventMask + EVT_PCX_RING
                End If
                '
                If chEventMask.Item(8).CheckState = System.Windows.Forms.CheckState.Checked Then
                    EventMask = EventMask + EVT_PCX_ERR_FRAME
                End If
                '
                If chEventMask.Item(9).CheckState = System.Windows.Forms.CheckState.Checked Then
                    EventMask = EventMask + EVT_PCX_ERR_OVERRUN
                End If
                '
                If chEventMask.Item(10).CheckState = System.Windows.Forms.CheckState.Checked Then
                    EventMask = EventMask + EVT_PCX_ERR_PARITY
                End If
            End If

            '
            'Set the EventMask value
            PCCAx1.EventMask = EventMask
        ElseIf chkEventMask.Item(1).Checked = True Then
            'Read EventMask value
            LbEventMaskRD.Text = "x" + Hex(PCCAx1.EventMask)
        ElseIf chkEventMask.Item(2).Checked = True Then
            'Clear EventMask value
            PCCAx1.EventMask = 0
        End If

    End Sub

	'
    Private Sub MainForm_Closing(ByVal eventSender As System.Object, ByVal eventArgs As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Dim lRet As Integer

        'if the Port is claimed, then close it at the form close
        If PCCAx1.Claimed = True Then
            'close
            lRet = PCCAx1.pcxClosePort()

            'display the command result
            DisplayResult(lRet, ClosePort.Text)
        End If
    End Sub

	'
    Private Sub LbCancelFlag_Change() Handles LbCancelFlag.TextChanged
        With LbCancelFlag
            If .Text = "True" Then
                ' OLE colors keep blue in the high byte, so &H8080FF is red 255, green 128, blue
                ' 128.
                .BackColor = System.Drawing.ColorTranslator.FromOle(&H8080FF) 'RGB(255, 128, 128)
            Else
                .BackColor = System.Drawing.ColorTranslator.FromOle(&HE0E0E0) 'RGB(224, 224, 224)
            End If
        End With


    End Sub

	'
    Private Sub LbRTSLineControl_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles LbRTSLineControl.Click
        '
        'Read RTS line control
        Me.LbRTSLineControl.Text = PCCAx1.RTSLineControl
    End Sub

	'
    Private Sub OpenPort_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpenPort.Click
        Dim lRet As Integer

        '
        'Call Initialization
        Call RetMsgInitialize()

        '
        'Disable Open Port button
        Me.OpenPort.Enabled = False

        '
        'execute the method 
        lRet = PCCAx1.pcxOpenPort()

        '
        'Enable Open Port button
        Me.OpenPort.Enabled = True

        '
        'Display open port result
        Call DisplayResult(lRet, OpenPort.Text)
    End Sub

	'
	Private Sub PCCAx1_pcxResponseEvent(ByVal lResponse As Integer)
        With PCCAx1
            '
            'Read Poll command result
            TxtCOMSTS.Text = .PollCmdComSts
            TxtSEN.Text = .PollCmdSen
            TxtERR.Text = .PollCmdErr
            TxtResDATA.Text = .PollCmdResData
        End With

		'Display return value
        Call DisplayResult(lResponse, "pcxResponseEvent")
	End Sub

    ''' <summary>
    ''' Fills the same receive boxes as the ReceiveBinaryReport button, so whichever result arrives
    ''' last is the one shown.
    ''' </summary>
    Private Sub PCCAx1_pcxReceiveBinaryReportEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxPCCAXLib._DPCCAxEvents_pcxReceiveBinaryReportEventEvent) Handles PCCAx1.pcxReceiveBinaryReportEvent
        Dim lBinaryReport As Integer = eventArgs.lBinaryReport

        '
        'Read Received data
        Me.TxtReceiveData.Text = PCCAx1.ReceiveData
        Me.TxtReceiveDataLen.Text = PCCAx1.ReceiveDataLen

        '
        'Display the return value
        Call DisplayResult(lBinaryReport, "pcxReceiveBinaryReportEvent")

    End Sub

    Private Sub PCCAx1_pcxReceiveDataBCCEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxPCCAXLib._DPCCAxEvents_pcxReceiveDataBCCEventEvent) Handles PCCAx1.pcxReceiveDataBCCEvent
        Dim lResponse As Integer = eventArgs.lResponse

        '
        'Read Received data
        Me.TxtReceiveData.Text = PCCAx1.ReceiveData
        Me.TxtReceiveDataLen.Text = PCCAx1.ReceiveDataLen


        '
        'Display the method return value
        Call DisplayResult(lResponse, "pcxReceiveDataBCCEvent")

    End Sub

    'pcxReceiveDataHF event
    Private Sub PCCAx1_pcxReceiveDataHFEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxPCCAXLib._DPCCAxEvents_pcxReceiveDataHFEventEvent) Handles PCCAx1.pcxReceiveDataHFEvent
        ' The result is labelled with the ReceiveDataHF button text, so it reads the same as a
        ' result from the button.
        Dim lResponse As Integer = eventArgs.lResponse

        '
        'Read Receive reserve command
        Me.rdhfResReserve.Text = PCCAx1.HFReceiveReserve

        '
        'Read Receive data command
        Me.rdhfResResp.Text = PCCAx1.HFReceiveResp
        Me.rdhfResStat.Text = PCCAx1.HFReceiveStat
        Me.rdhfResData.Text = PCCAx1.HFReceiveData
        Me.rdhfResDataLen.Text = PCCAx1.HFReceiveDataLen

        '
        'Display the method return value
        Call DisplayResult(lResponse, ReceiveDataHF.Text)

    End Sub

    Private Sub PCCAx1_pcxReceiveResponseEvent(ByVal eventSender As System.Object, ByVal eventArgs As AxPCCAXLib._DPCCAxEvents_pcxReceiveResponseEventEvent) Handles PCCAx1.pcxReceiveResponseEvent
        Dim lResponse As Integer = eventArgs.lResponse

        '
        'Read Poll command result
        TxtCOMSTS.Text = PCCAx1.PollCmdComSts
        TxtSEN.Text = PCCAx1.PollCmdSen
        TxtResDATA.Text = PCCAx1.PollCmdResData
        TxtERR.Text = PCCAx1.PollCmdErr

        '
        'Display return value
        Call DisplayResult(lResponse, "pcxReceiveResponseEvent")

    End Sub

	'
    Private Sub PrintJobClear_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PrintJobClear.Click
        Dim lRet As Integer

        '
        'initialize Returned message
        Call RetMsgInitialize()

        '
        'disable the Print Job Clear button
        Me.PrintJobClear.Enabled = False

        '
        'execute the print job clear
        lRet = PCCAx1.pcxPrintJobClear()

        '
        'enable the Print Job Clear button
        Me.PrintJobClear.Enabled = True

        '
        'display the result
        Call DisplayResult(lRet, PrintJobClear.Text)

    End Sub

    Private Sub rbrCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbrCancel.Click
        '
        'Cancel flag set
        Me.PCCAx1.CancelFlag = 1
    End Sub

    Private Sub rdhfCancel_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rdhfCancel.Click
        '
        'Cancel flag set
        Me.PCCAx1.CancelFlag = 1

    End Sub

    Private Sub rdhfResData_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rdhfResData.TextChanged
        ToolTip1.SetToolTip(rdhfResData, rdhfResData.Text)
    End Sub

    Private Sub rdhfResDataLen_TextChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rdhfResDataLen.TextChanged
        ToolTip1.SetToolTip(rdhfResDataLen, rdhfResDataLen.Text)
    End Sub

    ''' <summary>
    ''' Only reads the properties. Editing these boxes does not change the component.
    ''' </summary>
    Private Sub ReadCommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReadCommand.Click
        '
        'Read the SendDelayTime property value
        Me.SendDelayTimeTxt.Text = PCCAx1.SendDelayTime

        '
        'Read the WriteFileTimeOut property value
        Me.WriteFileTimeOutText.Text = PCCAx1.WriteFileTimeOut

        '
        'Read the LogFlag property value
        Me.LogFlagText.Text = PCCAx1.LogFlag

        '
        'Read the LogFileFolder property value
        Me.LogFileFolderText.Text = PCCAx1.LogFileFolder
    End Sub

    Private Sub ReceiveBinaryData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReceiveBinaryData.Click
        Dim lRet As Integer

        '
        'Call Initialization
        Call RetMsgInitialize()

        With PCCAx1
            '
            'Disable Receive Binary Data button
            Me.ReceiveBinaryData.Enabled = False
            '
            'Set the ResponseTimer property value
            .ResponseTimer = CInt(Me.ResponseTimer.Text)
            ' CInt rounds fractional text (2.5 becomes 2) and throws on empty or non-numeric text,
            ' before the port is touched.
            Call LbResponseTimer_Click(Me.LbResponseTimer, New System.EventArgs())

            '
            'Execute the method
            lRet = .pcxReceiveBinaryData()

            '
            'Enable Receive Binary Data button
            Me.ReceiveBinaryData.Enabled = True

            '
            'Read Received data
            Me.TxtReceiveData.Text = .ReceiveData
            Me.TxtReceiveDataLen.Text = .ReceiveDataLen
        End With

        '
        'Display return value
        Call DisplayResult(CShort(lRet), ReceiveBinaryData.Text)

    End Sub

    '
    Private Sub ReceiveBinaryReport_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReceiveBinaryReport.Click
        Dim lRet As Integer

        '
        'Call Initialization
        Call RetMsgInitialize()

        With PCCAx1
            '
            'Disable Receive Binary Report button
            Me.ReceiveBinaryReport.Enabled = False
            '
            'Set the ACKTimer property value
            .ACKTimer = CInt(Me.ACKTimer.Text)
            ' ACKTimer is set before ResponseTimer, and both are read from the text boxes on every
            ' click, so edits take effect on the next call.
            Call LbACKTimer_Click(Me.LbACKTimer, New System.EventArgs())
            '
            'Set the ResponseTimer property value
            .ResponseTimer = CInt(Me.ResponseTimer.Text)
            Call LbResponseTimer_Click(Me.LbResponseTimer, New System.EventArgs())
            '
            'Use the SetCancelTimer procedure to start the CancelTimer control.
            If ChkCancelTimer.Item(0).CheckState = System.Windows.Forms.CheckState.Checked Then
                ' Item 0 starts the cancel timer before the receive call and item 1 after it. If
                ' both are checked, SetCancelTimer is called twice.
                SetCancelTimer()
            End If
            '
            'Execute the method
            lRet = .pcxReceiveBinaryReport(rbrReceiveResponse.Text, rbrRetryCount.Text)
            '
            'Use the SetCancelTimer procedure to start the CancelTimer control.
            If ChkCancelTimer.Item(1).CheckState = System.Windows.Forms.CheckState.Checked Then
                SetCancelTimer()
            End If
            '
            'Enable Receive Binary Report button
            Me.ReceiveBinaryReport.Enabled = True
            '
            'Read Received data
            Me.TxtReceiveData.Text = .ReceiveData
            Me.TxtReceiveDataLen.Text = .ReceiveDataLen
        End With

        '
        'Display the result 
        Call DisplayResult(CShort(lRet), ReceiveBinaryReport.Text)


    End Sub

	'
    Private Sub ReceiveData_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReceiveData.Click
        Dim lRet As Integer

        '
        'Call Initialization
        Call RetMsgInitialize()

        With PCCAx1
            '
            'Disable the ReceiveData button
            Me.ReceiveData.Enabled = False
            '
            'Set the ACKTimer property value
            .ACKTimer = CInt(Me.ACKTimer.Text)
            Call LbACKTimer_Click(Me.LbACKTimer, New System.EventArgs())
            '
            'Set the ResponseTimer property value
            .ResponseTimer = CInt(Me.ResponseTimer.Text)
            Call LbResponseTimer_Click(Me.LbResponseTimer, New System.EventArgs())
            '
            'Call the SetCancelTimer procedure
            If Me.ChkCancelTimer.Item(0).CheckState = System.Windows.Forms.CheckState.Checked Then
                SetCancelTimer()
            End If
            '
            'Execute the method
            lRet = .pcxReceiveData(rdResponseMode.Text, rdACKResponse.Text, rdStxEtxBcc.Text)
            '
            'Call the SetCancelTimer procedure
            If Me.ChkCancelTimer.Item(1).CheckState = System.Windows.Forms.CheckState.Checked Then
                SetCancelTimer()
            End If
            '
            'Enable the ReceiveData button
            Me.ReceiveData.Enabled = True
            '
            'Read received data
            Me.TxtReceiveData.Text = .ReceiveData
            Me.TxtReceiveDataLen.Text = .ReceiveDataLen
        End With

        '
        'Display the result
        Call DisplayResult(CShort(lRet), Me.ReceiveData.Text)
    End Sub

	'
    Private Sub ReceiveDataHF_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReceiveDataHF.Click
        Dim lRet As Integer

        '
        'Call Initialization
        Call RetMsgInitialize()

        With PCCAx1
            '
            'Disable the ReceiveDataHF button
            Me.ReceiveDataHF.Enabled = False
            '
            'Set the ResponseTimer property value
            .ResponseTimer = CInt(Me.ResponseTimer.Text)
            Call LbResponseTimer_Click(Me.LbResponseTimer, New System.EventArgs())
            '
            'Call the SetCancelTimer procedure
            If Me.ChkCancelTimer.Item(0).CheckState = System.Windows.Forms.CheckState.Checked Then
                SetCancelTimer()
            End If
            '
            'Execute the method
            lRet = .pcxReceiveDataHF(Me.rdhfResponseMode.Text, Me.rdhfACKJudge.Text)
            '
            'Call the SetCancelTimer procedure
            If Me.ChkCancelTimer.Item(1).CheckState = System.Windows.Forms.CheckState.Checked Then
                SetCancelTimer()
            End If
            '
            'Enable the button
            Me.ReceiveDataHF.Enabled = True
            '
            'Read the command executed result
            Me.rdhfResReserve.Text = .HFReceiveReserve
            Me.rdhfResResp.Text = .HFReceiveResp
            Me.rdhfResStat.Text = .HFReceiveStat
            Me.rdhfResData.Text = .HFReceiveData
            Me.rdhfResDataLen.Text = .HFReceiveDataLen
        End With

        '
        'Display the result
        Call DisplayResult(CShort(lRet), ReceiveDataHF.Text)

    End Sub

    'Receive Response 
    Private Sub ReceiveResponse_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ReceiveResponse.Click
        Dim lRet As Integer

        '
        'Initialize method return value field
        Call RetMsgInitialize()

        With PCCAx1
            '
            'disable the ReceiveResponse button
            Me.ReceiveResponse.Enabled = False

            '
            'Set ACKTimer property value
            .ACKTimer = CInt(Me.ACKTimer.Text)
            ' This path sets only ACKTimer. ResponseTimer keeps whatever value an earlier call
            ' gave it.
            Call LbACKTimer_Click(Me.LbACKTimer, New System.EventArgs())

            'cancel flag start
            If Me.ChkCancelTimer.Item(0).CheckState = System.Windows.Forms.CheckState.Checked Then
                SetCancelTimer()
            End If

            'execute the pcxReceiveResponse method
            lRet = .pcxReceiveResponse(rrRecMode.Text, rrTimeOut.Text)

            'cancel flag end
            If Me.ChkCancelTimer.Item(1).CheckState = System.Windows.Forms.CheckState.Checked Then
                SetCancelTimer()
            End If

            'enable the ReceiveResponse button
            Me.ReceiveResponse.Enabled = True

            'Display poll command result
            Me.TxtCOMSTS.Text = .PollCmdComSts
            Me.TxtSEN.Text = .PollCmdSen
            Me.TxtERR.Text = .PollCmdErr
            Me.TxtResDATA.Text = .PollCmdResData
        End With

        '
        'Display pcxReceiveResponse return value
        Call DisplayResult(CShort(lRet), ReceiveResponse.Text)
    End Sub


End Class
