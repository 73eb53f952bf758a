Imports Microsoft.VisualBasic.Compatibility

Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
		Me._ChkCancelTimer_1 = New System.Windows.Forms.CheckBox
		Me._ChkCancelTimer_0 = New System.Windows.Forms.CheckBox
		Me.TxtReceiveDataLen = New System.Windows.Forms.TextBox
		Me.TxtReceiveData = New System.Windows.Forms.TextBox
		Me.ClosePort = New System.Windows.Forms.Button
		Me.LbBreakControl = New System.Windows.Forms.Label
		Me.LbRTSLineControl = New System.Windows.Forms.Label
		Me.LbDTRLineControl = New System.Windows.Forms.Label
		Me.LbResponseTimer = New System.Windows.Forms.Label
		Me.LbACKTimer = New System.Windows.Forms.Label
		Me.OpenPort = New System.Windows.Forms.Button
		Me.GetPortNames = New System.Windows.Forms.Button
		Me.SendCommandRR = New System.Windows.Forms.Button
		Me.SendCommand = New System.Windows.Forms.Button
		Me._OpSendCommand_0 = New System.Windows.Forms.RadioButton
		Me._OpSendCommand_1 = New System.Windows.Forms.RadioButton
		Me.ReceiveResponse = New System.Windows.Forms.Button
		Me.SendDataRR = New System.Windows.Forms.Button
		Me.SendData = New System.Windows.Forms.Button
		Me.ReceiveData = New System.Windows.Forms.Button
		Me.rdhfResDataLen = New System.Windows.Forms.TextBox
		Me.rdhfResData = New System.Windows.Forms.TextBox
		Me.ReceiveDataHF = New System.Windows.Forms.Button
		Me.SendBinaryCommandRR = New System.Windows.Forms.Button
		Me.ReceiveBinaryReport = New System.Windows.Forms.Button
		Me.SendBinaryCommand = New System.Windows.Forms.Button
		Me.ReceiveBinaryData = New System.Windows.Forms.Button
		Me.SendBinaryData = New System.Windows.Forms.Button
		Me._OpEVT_RXCHAR_Return_1 = New System.Windows.Forms.RadioButton
		Me._OpEVT_RXCHAR_Return_2 = New System.Windows.Forms.RadioButton
		Me._OpEVT_RXCHAR_Return_3 = New System.Windows.Forms.RadioButton
		Me._OpEVT_RXCHAR_Return_4 = New System.Windows.Forms.RadioButton
		Me.chEventMaskAll = New System.Windows.Forms.CheckBox
		Me._chEventMask_2 = New System.Windows.Forms.CheckBox
		Me._chEventMask_7 = New System.Windows.Forms.CheckBox
		Me._chEventMask_4 = New System.Windows.Forms.CheckBox
		Me._chEventMask_3 = New System.Windows.Forms.CheckBox
		Me._chEventMask_10 = New System.Windows.Forms.CheckBox
		Me._chEventMask_9 = New System.Windows.Forms.CheckBox
		Me._chEventMask_8 = New System.Windows.Forms.CheckBox
		Me._chEventMask_1 = New System.Windows.Forms.CheckBox
		Me._chEventMask_0 = New System.Windows.Forms.CheckBox
		Me._chEventMask_5 = New System.Windows.Forms.CheckBox
		Me._chEventMask_6 = New System.Windows.Forms.CheckBox
		Me.PCCAx1 = New AxPCCAXLib.AxPCCAx
		Me.CancelTimer = New System.Windows.Forms.Timer(Me.components)
		Me.MainFrame = New System.Windows.Forms.GroupBox
		Me.CheckHandshake = New System.Windows.Forms.CheckBox
		Me._Frame_6 = New System.Windows.Forms.GroupBox
		Me.ResponseTimer = New System.Windows.Forms.TextBox
		Me.ACKTimer = New System.Windows.Forms.TextBox
		Me._Label_11 = New System.Windows.Forms.Label
		Me._Label_7 = New System.Windows.Forms.Label
		Me._Frame_3 = New System.Windows.Forms.GroupBox
		Me.TxtCancelTimer = New System.Windows.Forms.TextBox
		Me.ChkComBufferClearabbr = New System.Windows.Forms.CheckBox
		Me.CmbComBufferClear = New System.Windows.Forms.ComboBox
		Me.ComBufferClear = New System.Windows.Forms.Button
		Me.CbCancelFlag = New System.Windows.Forms.ComboBox
		Me._OpCancelFlag_1 = New System.Windows.Forms.RadioButton
		Me._OpCancelFlag_0 = New System.Windows.Forms.RadioButton
		Me.CancelFlag = New System.Windows.Forms.Button
		Me.LbCancelFlag = New System.Windows.Forms.Label
		Me._Frame_2 = New System.Windows.Forms.GroupBox
		Me._Frame_1 = New System.Windows.Forms.GroupBox
		Me.TxtSendDataRD = New System.Windows.Forms.TextBox
		Me.SendDataRead = New System.Windows.Forms.Button
		Me.SendDataSet = New System.Windows.Forms.Button
		Me.TxtSendDataWR = New System.Windows.Forms.TextBox
		Me.RetMsg = New System.Windows.Forms.TextBox
		Me.RetVal = New System.Windows.Forms.TextBox
		Me._FrameOpen_1 = New System.Windows.Forms.GroupBox
		Me.Claimed = New System.Windows.Forms.Button
		Me.ChkBreakControl = New System.Windows.Forms.CheckBox
		Me.ChkRTSLineControl = New System.Windows.Forms.CheckBox
		Me.Version = New System.Windows.Forms.Button
		Me.CmdGetCommStatus = New System.Windows.Forms.Button
		Me.ChkDTRLineControl = New System.Windows.Forms.CheckBox
		Me.LbClaimed = New System.Windows.Forms.Label
		Me.LbVersion = New System.Windows.Forms.Label
		Me._LbGetCommStatus_2 = New System.Windows.Forms.Label
		Me._LbGetCommStatus_1 = New System.Windows.Forms.Label
		Me._LbGetCommStatus_0 = New System.Windows.Forms.Label
		Me._Label_3 = New System.Windows.Forms.Label
		Me._Label_2 = New System.Windows.Forms.Label
		Me._FrameOpen_0 = New System.Windows.Forms.GroupBox
		Me._OpComSet_1 = New System.Windows.Forms.RadioButton
		Me._OpComSet_0 = New System.Windows.Forms.RadioButton
		Me.TxtRXBufferSize = New System.Windows.Forms.TextBox
		Me.TxtTXBufferSize = New System.Windows.Forms.TextBox
		Me.CmbPortNo = New System.Windows.Forms.ComboBox
		Me.CmbBaudRate = New System.Windows.Forms.ComboBox
		Me.CmbDataBit = New System.Windows.Forms.ComboBox
		Me.CmbParity = New System.Windows.Forms.ComboBox
		Me.CmbDSRCheck = New System.Windows.Forms.ComboBox
		Me.CmbCTSCheck = New System.Windows.Forms.ComboBox
		Me._Label_1 = New System.Windows.Forms.Label
		Me._Label_0 = New System.Windows.Forms.Label
		Me._Frame_0 = New System.Windows.Forms.GroupBox
		Me.TxtPortNames = New System.Windows.Forms.TextBox
		Me.MainSSTab = New System.Windows.Forms.TabControl
		Me._MainSSTab_TabPage0 = New System.Windows.Forms.TabPage
		Me._Frame_5 = New System.Windows.Forms.GroupBox
		Me.scrrRecMode = New System.Windows.Forms.TextBox
		Me.scrrBusyTimeOut = New System.Windows.Forms.TextBox
		Me._Label_6 = New System.Windows.Forms.Label
		Me._Frame_4 = New System.Windows.Forms.GroupBox
		Me.TxtERR = New System.Windows.Forms.TextBox
		Me.TxtCOMSTS = New System.Windows.Forms.TextBox
		Me.TxtSEN = New System.Windows.Forms.TextBox
		Me.TxtResDATA = New System.Windows.Forms.TextBox
		Me._Label_5 = New System.Windows.Forms.Label
		Me._Label_4 = New System.Windows.Forms.Label
		Me.Frame2 = New System.Windows.Forms.GroupBox
		Me.Frame3 = New System.Windows.Forms.GroupBox
		Me.rrCancel = New System.Windows.Forms.Button
		Me.rrRecMode = New System.Windows.Forms.TextBox
		Me.rrTimeOut = New System.Windows.Forms.TextBox
		Me._Label_9 = New System.Windows.Forms.Label
		Me._MainSSTab_TabPage3 = New System.Windows.Forms.TabPage
		Me._Frame_14 = New System.Windows.Forms.GroupBox
		Me._Frame_15 = New System.Windows.Forms.GroupBox
		Me._MainSSTab_TabPage2 = New System.Windows.Forms.TabPage
		Me._Frame_11 = New System.Windows.Forms.GroupBox
		Me.sbcrrReceiveResponse = New System.Windows.Forms.TextBox
		Me.sbcrrRetryCount = New System.Windows.Forms.TextBox
		Me._Label_18 = New System.Windows.Forms.Label
		Me._Label_14 = New System.Windows.Forms.Label
		Me._Frame_12 = New System.Windows.Forms.GroupBox
		Me.rbrCancel = New System.Windows.Forms.Button
		Me.rbrReceiveResponse = New System.Windows.Forms.TextBox
		Me.rbrRetryCount = New System.Windows.Forms.TextBox
		Me._Label_17 = New System.Windows.Forms.Label
		Me._Label_15 = New System.Windows.Forms.Label
		Me._Frame_13 = New System.Windows.Forms.GroupBox
		Me.sbcRetryCount = New System.Windows.Forms.TextBox
		Me._Label_16 = New System.Windows.Forms.Label
		Me._MainSSTab_TabPage1 = New System.Windows.Forms.TabPage
		Me._Frame_7 = New System.Windows.Forms.GroupBox
		Me.sdrrResponseMode = New System.Windows.Forms.TextBox
		Me.sdrrRetryCount = New System.Windows.Forms.TextBox
		Me._Label_19 = New System.Windows.Forms.Label
		Me._Label_8 = New System.Windows.Forms.Label
		Me._Frame_8 = New System.Windows.Forms.GroupBox
		Me.sdStxEtxBcc = New System.Windows.Forms.TextBox
		Me.sdRetryCount = New System.Windows.Forms.TextBox
		Me.sdACKCheck = New System.Windows.Forms.TextBox
		Me._Label_10 = New System.Windows.Forms.Label
		Me._Frame_9 = New System.Windows.Forms.GroupBox
		Me.rdResponseMode = New System.Windows.Forms.TextBox
		Me.rdACKResponse = New System.Windows.Forms.TextBox
		Me.rdStxEtxBcc = New System.Windows.Forms.TextBox
		Me._Label_20 = New System.Windows.Forms.Label
		Me._Label_12 = New System.Windows.Forms.Label
		Me._Frame_10 = New System.Windows.Forms.GroupBox
		Me.rdhfCancel = New System.Windows.Forms.Button
		Me.rdhfResponseMode = New System.Windows.Forms.TextBox
		Me.SendDataHFRR = New System.Windows.Forms.Button
		Me.rdhfResReserve = New System.Windows.Forms.TextBox
		Me.rdhfResStat = New System.Windows.Forms.TextBox
		Me.rdhfResResp = New System.Windows.Forms.TextBox
		Me.rdhfACKJudge = New System.Windows.Forms.TextBox
		Me._Label_21 = New System.Windows.Forms.Label
		Me.Label2 = New System.Windows.Forms.Label
		Me._Label_13 = New System.Windows.Forms.Label
		Me._MainSSTab_TabPage4 = New System.Windows.Forms.TabPage
		Me._Frame_16 = New System.Windows.Forms.GroupBox
		Me._chkEventMask_2 = New System.Windows.Forms.RadioButton
		Me.FrmEVT_RXCHAR_Return = New System.Windows.Forms.GroupBox
		Me._OpEVT_RXCHAR_Return_0 = New System.Windows.Forms.RadioButton
		Me.EventMask = New System.Windows.Forms.Button
		Me._chkEventMask_0 = New System.Windows.Forms.RadioButton
		Me._chkEventMask_1 = New System.Windows.Forms.RadioButton
		Me.Frame19 = New System.Windows.Forms.GroupBox
		Me.LbEventMaskRD = New System.Windows.Forms.Label
		Me._MainSSTab_TabPage5 = New System.Windows.Forms.TabPage
		Me.ReadCommand = New System.Windows.Forms.Button
		Me.SetCommand = New System.Windows.Forms.Button
		Me.LogFileFolderText = New System.Windows.Forms.TextBox
		Me.LogFlagText = New System.Windows.Forms.TextBox
		Me.WriteFileTimeOutText = New System.Windows.Forms.TextBox
		Me.SendDelayTimeTxt = New System.Windows.Forms.TextBox
		Me._Frame_17 = New System.Windows.Forms.GroupBox
		Me.PrintJobClear = New System.Windows.Forms.Button
		Me._OpPrinterDeviceName_1 = New System.Windows.Forms.RadioButton
		Me._OpPrinterDeviceName_0 = New System.Windows.Forms.RadioButton
		Me._Frame_18 = New System.Windows.Forms.GroupBox
		Me.cmdPriProperty = New System.Windows.Forms.Button
		Me.cboPriSet = New System.Windows.Forms.ComboBox
		Me.PaperList = New System.Windows.Forms.ComboBox
		Me._lpPriPaper_0 = New System.Windows.Forms.Label
		Me.cmdPrinterDeviceName = New System.Windows.Forms.Button
		Me.Label1 = New System.Windows.Forms.Label
		Me.LbPrinterDeviceName = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.SendDelayTime = New System.Windows.Forms.Label
		Me.LbRetValue = New System.Windows.Forms.Label
		Me.ChkCancelTimer = New VB6.CheckBoxArray(Me.components)
		Me.Frame = New VB6.GroupBoxArray(Me.components)
		Me.FrameOpen = New VB6.GroupBoxArray(Me.components)
		Me.Label = New VB6.LabelArray(Me.components)
		Me.LbGetCommStatus = New VB6.LabelArray(Me.components)
		Me.OpCancelFlag = New VB6.RadioButtonArray(Me.components)
		Me.OpComSet = New VB6.RadioButtonArray(Me.components)
		Me.OpEVT_RXCHAR_Return = New VB6.RadioButtonArray(Me.components)
		Me.OpPrinterDeviceName = New VB6.RadioButtonArray(Me.components)
		Me.OpSendCommand = New VB6.RadioButtonArray(Me.components)
		Me.chEventMask = New VB6.CheckBoxArray(Me.components)
		Me.chkEventMask = New VB6.RadioButtonArray(Me.components)
		Me.lpPriPaper = New VB6.LabelArray(Me.components)
		Me.Label3 = New System.Windows.Forms.Label
		CType(Me.PCCAx1, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.MainFrame.SuspendLayout()
		Me._Frame_6.SuspendLayout()
		Me._Frame_3.SuspendLayout()
		Me._Frame_2.SuspendLayout()
		Me._Frame_1.SuspendLayout()
		Me._FrameOpen_1.SuspendLayout()
		Me._FrameOpen_0.SuspendLayout()
		Me._Frame_0.SuspendLayout()
		Me.MainSSTab.SuspendLayout()
		Me._MainSSTab_TabPage0.SuspendLayout()
		Me._Frame_5.SuspendLayout()
		Me._Frame_4.SuspendLayout()
		Me.Frame2.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me._MainSSTab_TabPage3.SuspendLayout()
		Me._Frame_14.SuspendLayout()
		Me._Frame_15.SuspendLayout()
		Me._MainSSTab_TabPage2.SuspendLayout()
		Me._Frame_11.SuspendLayout()
		Me._Frame_12.SuspendLayout()
		Me._Frame_13.SuspendLayout()
		Me._MainSSTab_TabPage1.SuspendLayout()
		Me._Frame_7.SuspendLayout()
		Me._Frame_8.SuspendLayout()
		Me._Frame_9.SuspendLayout()
		Me._Frame_10.SuspendLayout()
		Me._MainSSTab_TabPage4.SuspendLayout()
		Me._Frame_16.SuspendLayout()
		Me.FrmEVT_RXCHAR_Return.SuspendLayout()
		Me.Frame19.SuspendLayout()
		Me._MainSSTab_TabPage5.SuspendLayout()
		Me._Frame_17.SuspendLayout()
		Me._Frame_18.SuspendLayout()
		CType(Me.ChkCancelTimer, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Frame, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.FrameOpen, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.Label, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.LbGetCommStatus, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpCancelFlag, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpComSet, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpEVT_RXCHAR_Return, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpPrinterDeviceName, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.OpSendCommand, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chEventMask, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.chkEventMask, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me.lpPriPaper, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.SuspendLayout()
		'
		'_ChkCancelTimer_1
		'
		Me._ChkCancelTimer_1.BackColor = System.Drawing.SystemColors.Control
		Me._ChkCancelTimer_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._ChkCancelTimer_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ChkCancelTimer.SetIndex(Me._ChkCancelTimer_1, CType(1, Short))
		Me._ChkCancelTimer_1.Location = New System.Drawing.Point(270, 22)
		Me._ChkCancelTimer_1.Name = "_ChkCancelTimer_1"
		Me._ChkCancelTimer_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ChkCancelTimer_1.Size = New System.Drawing.Size(109, 19)
		Me._ChkCancelTimer_1.TabIndex = 147
		Me._ChkCancelTimer_1.Text = "R                  ms"
		Me.ToolTip1.SetToolTip(Me._ChkCancelTimer_1, "CancelTimer After Start")
		'
		'_ChkCancelTimer_0
		'
		Me._ChkCancelTimer_0.BackColor = System.Drawing.SystemColors.Control
		Me._ChkCancelTimer_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._ChkCancelTimer_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ChkCancelTimer.SetIndex(Me._ChkCancelTimer_0, CType(0, Short))
		Me._ChkCancelTimer_0.Location = New System.Drawing.Point(270, 8)
		Me._ChkCancelTimer_0.Name = "_ChkCancelTimer_0"
		Me._ChkCancelTimer_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._ChkCancelTimer_0.Size = New System.Drawing.Size(35, 19)
		Me._ChkCancelTimer_0.TabIndex = 145
		Me._ChkCancelTimer_0.Text = "F"
		Me.ToolTip1.SetToolTip(Me._ChkCancelTimer_0, "CancelTimer Front Start")
		'
		'TxtReceiveDataLen
		'
		Me.TxtReceiveDataLen.AcceptsReturn = True
		Me.TxtReceiveDataLen.AutoSize = False
		Me.TxtReceiveDataLen.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TxtReceiveDataLen.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtReceiveDataLen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.TxtReceiveDataLen.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtReceiveDataLen.Location = New System.Drawing.Point(736, 20)
		Me.TxtReceiveDataLen.MaxLength = 0
		Me.TxtReceiveDataLen.Name = "TxtReceiveDataLen"
		Me.TxtReceiveDataLen.ReadOnly = True
		Me.TxtReceiveDataLen.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtReceiveDataLen.Size = New System.Drawing.Size(55, 22)
		Me.TxtReceiveDataLen.TabIndex = 24
		Me.TxtReceiveDataLen.Text = "TxtReceiveDataLen"
		Me.ToolTip1.SetToolTip(Me.TxtReceiveDataLen, "TxtReceiveDataLen")
		'
		'TxtReceiveData
		'
		Me.TxtReceiveData.AcceptsReturn = True
		Me.TxtReceiveData.AutoSize = False
		Me.TxtReceiveData.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		Me.TxtReceiveData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.TxtReceiveData.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TxtReceiveData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.TxtReceiveData.Location = New System.Drawing.Point(4, 20)
		Me.TxtReceiveData.MaxLength = 0
		Me.TxtReceiveData.Name = "TxtReceiveData"
		Me.TxtReceiveData.ReadOnly = True
		Me.TxtReceiveData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.TxtReceiveData.Size = New System.Drawing.Size(731, 23)
		Me.TxtReceiveData.TabIndex = 23
		Me.TxtReceiveData.Text = "TxtReceiveData"
		Me.ToolTip1.SetToolTip(Me.TxtReceiveData, "TxtReceiveData")
		'
		'ClosePort
		'
		Me.ClosePort.BackColor = System.Drawing.SystemColors.Control
		Me.ClosePort.Cursor = System.Windows.Forms.Cursors.Default
		Me.ClosePort.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ClosePort.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ClosePort.Location = New System.Drawing.Point(8, 104)
		Me.ClosePort.Name = "ClosePort"
		Me.ClosePort.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ClosePort.Size = New System.Drawing.Size(103, 23)
		Me.ClosePort.TabIndex = 3
		Me.ClosePort.Text = "pcxClosePort( )"
		Me.ToolTip1.SetToolTip(Me.ClosePort, "シリアルポートをクローズします。")
		'
		'LbBreakControl
		'
		Me.LbBreakControl.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.LbBreakControl.Cursor = System.Windows.Forms.Cursors.Default
		Me.LbBreakControl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LbBreakControl.Location = New System.Drawing.Point(232, 58)
		Me.LbBreakControl.Name = "LbBreakControl"
		Me.LbBreakControl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LbBreakControl.Size = New System.Drawing.Size(47, 15)
		Me.LbBreakControl.TabIndex = 151
		Me.LbBreakControl.Text = "False"
		Me.LbBreakControl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.ToolTip1.SetToolTip(Me.LbBreakControl, "On Click Get Value")
		'
		'LbRTSLineControl
		'
		Me.LbRTSLineControl.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.LbRTSLineControl.Cursor = System.Windows.Forms.Cursors.Default
		Me.LbRTSLineControl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LbRTSLineControl.Location = New System.Drawing.Point(232, 46)
		Me.LbRTSLineControl.Name = "LbRTSLineControl"
		Me.LbRTSLineControl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LbRTSLineControl.Size = New System.Drawing.Size(47, 15)
		Me.LbRTSLineControl.TabIndex = 149
		Me.LbRTSLineControl.Text = "True"
		Me.LbRTSLineControl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.ToolTip1.SetToolTip(Me.LbRTSLineControl, "On Click Get Value")
		'
		'LbDTRLineControl
		'
		Me.LbDTRLineControl.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.LbDTRLineControl.Cursor = System.Windows.Forms.Cursors.Default
		Me.LbDTRLineControl.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LbDTRLineControl.Location = New System.Drawing.Point(232, 34)
		Me.LbDTRLineControl.Name = "LbDTRLineControl"
		Me.LbDTRLineControl.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LbDTRLineControl.Size = New System.Drawing.Size(47, 15)
		Me.LbDTRLineControl.TabIndex = 48
		Me.LbDTRLineControl.Text = "True"
		Me.LbDTRLineControl.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.ToolTip1.SetToolTip(Me.LbDTRLineControl, "On Click Get Value")
		'
		'LbResponseTimer
		'
		Me.LbResponseTimer.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.LbResponseTimer.Cursor = System.Windows.Forms.Cursors.Default
		Me.LbResponseTimer.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LbResponseTimer.Location = New System.Drawing.Point(72, 34)
		Me.LbResponseTimer.Name = "LbResponseTimer"
		Me.LbResponseTimer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LbResponseTimer.Size = New System.Drawing.Size(47, 17)
		Me.LbResponseTimer.TabIndex = 15
		Me.LbResponseTimer.Text = "Lb3000"
		Me.LbResponseTimer.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.ToolTip1.SetToolTip(Me.LbResponseTimer, "On Click Get Value")
		'
		'LbACKTimer
		'
		Me.LbACKTimer.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.LbACKTimer.Cursor = System.Windows.Forms.Cursors.Default
		Me.LbACKTimer.ForeColor = System.Drawing.SystemColors.ControlText
		Me.LbACKTimer.Location = New System.Drawing.Point(50, 14)
		Me.LbACKTimer.Name = "LbACKTimer"
		Me.LbACKTimer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.LbACKTimer.Size = New System.Drawing.Size(47, 17)
		Me.LbACKTimer.TabIndex = 14
		Me.LbACKTimer.Text = "Lb1000"
		Me.LbACKTimer.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.ToolTip1.SetToolTip(Me.LbACKTimer, "On Click Get Value")
		'
		'OpenPort
		'
		Me.OpenPort.BackColor = System.Drawing.SystemColors.Control
		Me.OpenPort.Cursor = System.Windows.Forms.Cursors.Default
		Me.OpenPort.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.OpenPort.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpenPort.Location = New System.Drawing.Point(8, 50)
		Me.OpenPort.Name = "OpenPort"
		Me.OpenPort.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.OpenPort.Size = New System.Drawing.Size(103, 23)
		Me.OpenPort.TabIndex = 2
		Me.OpenPort.Text = "pcxOpenPort( )"
		Me.ToolTip1.SetToolTip(Me.OpenPort, "シリアルポートをオープンします。")
		'
		'GetPortNames
		'
		Me.GetPortNames.BackColor = System.Drawing.SystemColors.Control
		Me.GetPortNames.Cursor = System.Windows.Forms.Cursors.Default
		Me.GetPortNames.ForeColor = System.Drawing.SystemColors.ControlText
		Me.GetPortNames.Location = New System.Drawing.Point(4, 14)
		Me.GetPortNames.Name = "GetPortNames"
		Me.GetPortNames.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.GetPortNames.Size = New System.Drawing.Size(107, 19)
		Me.GetPortNames.TabIndex = 0
		Me.GetPortNames.Text = "GetPortNames"
		Me.ToolTip1.SetToolTip(Me.GetPortNames, "利用可能なシリアルポート名をレジストリから取得し、CSV形式で返します。")
		'
		'SendCommandRR
		'
		Me.SendCommandRR.BackColor = System.Drawing.SystemColors.Control
		Me.SendCommandRR.Cursor = System.Windows.Forms.Cursors.Default
		Me.SendCommandRR.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SendCommandRR.Location = New System.Drawing.Point(8, 20)
		Me.SendCommandRR.Name = "SendCommandRR"
		Me.SendCommandRR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SendCommandRR.Size = New System.Drawing.Size(177, 23)
		Me.SendCommandRR.TabIndex = 37
		Me.SendCommandRR.Text = "pcxSendCommandRR( )"
		Me.ToolTip1.SetToolTip(Me.SendCommandRR, "Polling コマンド送受信関数  ")
		'
		'SendCommand
		'
		Me.SendCommand.BackColor = System.Drawing.SystemColors.Control
		Me.SendCommand.Cursor = System.Windows.Forms.Cursors.Default
		Me.SendCommand.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SendCommand.Location = New System.Drawing.Point(11, 18)
		Me.SendCommand.Name = "SendCommand"
		Me.SendCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SendCommand.Size = New System.Drawing.Size(177, 23)
		Me.SendCommand.TabIndex = 68
		Me.SendCommand.Text = "pcxSendCommand( )"
		Me.ToolTip1.SetToolTip(Me.SendCommand, "4.3." & ChrW(&HE009) & "コマンド送信関数  ")
		'
		'_OpSendCommand_0
		'
		Me._OpSendCommand_0.BackColor = System.Drawing.SystemColors.Control
		Me._OpSendCommand_0.Checked = True
		Me._OpSendCommand_0.Cursor = System.Windows.Forms.Cursors.Default
		Me._OpSendCommand_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OpSendCommand_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpSendCommand.SetIndex(Me._OpSendCommand_0, CType(0, Short))
		Me._OpSendCommand_0.Location = New System.Drawing.Point(210, 22)
		Me._OpSendCommand_0.Name = "_OpSendCommand_0"
		Me._OpSendCommand_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OpSendCommand_0.Size = New System.Drawing.Size(39, 15)
		Me._OpSendCommand_0.TabIndex = 67
		Me._OpSendCommand_0.TabStop = True
		Me._OpSendCommand_0.Text = "Non"
		Me.ToolTip1.SetToolTip(Me._OpSendCommand_0, "Response関数を指定しません。")
		'
		'_OpSendCommand_1
		'
		Me._OpSendCommand_1.BackColor = System.Drawing.SystemColors.Control
		Me._OpSendCommand_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._OpSendCommand_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OpSendCommand_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpSendCommand.SetIndex(Me._OpSendCommand_1, CType(1, Short))
		Me._OpSendCommand_1.Location = New System.Drawing.Point(258, 22)
		Me._OpSendCommand_1.Name = "_OpSendCommand_1"
		Me._OpSendCommand_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OpSendCommand_1.Size = New System.Drawing.Size(139, 15)
		Me._OpSendCommand_1.TabIndex = 66
		Me._OpSendCommand_1.TabStop = True
		Me._OpSendCommand_1.Text = "pcxReceiveResponse()"
		Me.ToolTip1.SetToolTip(Me._OpSendCommand_1, "crwSendCommand関数の後に""ReceiveResponse関数")
		'
		'ReceiveResponse
		'
		Me.ReceiveResponse.BackColor = System.Drawing.SystemColors.Control
		Me.ReceiveResponse.Cursor = System.Windows.Forms.Cursors.Default
		Me.ReceiveResponse.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ReceiveResponse.Location = New System.Drawing.Point(11, 22)
		Me.ReceiveResponse.Name = "ReceiveResponse"
		Me.ReceiveResponse.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ReceiveResponse.Size = New System.Drawing.Size(177, 23)
		Me.ReceiveResponse.TabIndex = 70
		Me.ReceiveResponse.Text = "pcxReceiveResponse( )"
		Me.ToolTip1.SetToolTip(Me.ReceiveResponse, "Pollingコマンド受信関数")
		'
		'SendDataRR
		'
		Me.SendDataRR.BackColor = System.Drawing.SystemColors.Control
		Me.SendDataRR.Cursor = System.Windows.Forms.Cursors.Default
		Me.SendDataRR.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SendDataRR.Location = New System.Drawing.Point(8, 20)
		Me.SendDataRR.Name = "SendDataRR"
		Me.SendDataRR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SendDataRR.Size = New System.Drawing.Size(177, 23)
		Me.SendDataRR.TabIndex = 76
		Me.SendDataRR.Text = "pcxSendDataBCCRR( )"
		Me.ToolTip1.SetToolTip(Me.SendDataRR, "Polling コマンド送受信関数  ")
		'
		'SendData
		'
		Me.SendData.BackColor = System.Drawing.SystemColors.Control
		Me.SendData.Cursor = System.Windows.Forms.Cursors.Default
		Me.SendData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SendData.Location = New System.Drawing.Point(8, 18)
		Me.SendData.Name = "SendData"
		Me.SendData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SendData.Size = New System.Drawing.Size(177, 23)
		Me.SendData.TabIndex = 79
		Me.SendData.Text = "pcxSendData( )"
		Me.ToolTip1.SetToolTip(Me.SendData, "Polling コマンド送受信関数  ")
		'
		'ReceiveData
		'
		Me.ReceiveData.BackColor = System.Drawing.SystemColors.Control
		Me.ReceiveData.Cursor = System.Windows.Forms.Cursors.Default
		Me.ReceiveData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ReceiveData.Location = New System.Drawing.Point(8, 20)
		Me.ReceiveData.Name = "ReceiveData"
		Me.ReceiveData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ReceiveData.Size = New System.Drawing.Size(177, 23)
		Me.ReceiveData.TabIndex = 92
		Me.ReceiveData.Text = "pcxReceiveData( )"
		Me.ToolTip1.SetToolTip(Me.ReceiveData, "Polling コマンド送受信関数  ")
		'
		'rdhfResDataLen
		'
		Me.rdhfResDataLen.AcceptsReturn = True
		Me.rdhfResDataLen.AutoSize = False
		Me.rdhfResDataLen.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.rdhfResDataLen.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.rdhfResDataLen.ForeColor = System.Drawing.SystemColors.WindowText
		Me.rdhfResDataLen.Location = New System.Drawing.Point(723, 56)
		Me.rdhfResDataLen.MaxLength = 0
		Me.rdhfResDataLen.Name = "rdhfResDataLen"
		Me.rdhfResDataLen.ReadOnly = True
		Me.rdhfResDataLen.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rdhfResDataLen.Size = New System.Drawing.Size(41, 18)
		Me.rdhfResDataLen.TabIndex = 102
		Me.rdhfResDataLen.Text = ""
		Me.ToolTip1.SetToolTip(Me.rdhfResDataLen, "ResDataLen")
		'
		'rdhfResData
		'
		Me.rdhfResData.AcceptsReturn = True
		Me.rdhfResData.AutoSize = False
		Me.rdhfResData.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		Me.rdhfResData.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.rdhfResData.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.rdhfResData.ForeColor = System.Drawing.SystemColors.WindowText
		Me.rdhfResData.Location = New System.Drawing.Point(152, 56)
		Me.rdhfResData.MaxLength = 0
		Me.rdhfResData.Name = "rdhfResData"
		Me.rdhfResData.ReadOnly = True
		Me.rdhfResData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.rdhfResData.Size = New System.Drawing.Size(571, 18)
		Me.rdhfResData.TabIndex = 101
		Me.rdhfResData.Text = "rdhfResData"
		Me.ToolTip1.SetToolTip(Me.rdhfResData, "rdhfResData")
		'
		'ReceiveDataHF
		'
		Me.ReceiveDataHF.BackColor = System.Drawing.SystemColors.Control
		Me.ReceiveDataHF.Cursor = System.Windows.Forms.Cursors.Default
		Me.ReceiveDataHF.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ReceiveDataHF.Location = New System.Drawing.Point(8, 20)
		Me.ReceiveDataHF.Name = "ReceiveDataHF"
		Me.ReceiveDataHF.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ReceiveDataHF.Size = New System.Drawing.Size(177, 23)
		Me.ReceiveDataHF.TabIndex = 95
		Me.ReceiveDataHF.Text = "pcxReceiveDataHF( )"
		Me.ToolTip1.SetToolTip(Me.ReceiveDataHF, "Polling コマンド送受信関数  ")
		'
		'SendBinaryCommandRR
		'
		Me.SendBinaryCommandRR.BackColor = System.Drawing.SystemColors.Control
		Me.SendBinaryCommandRR.Cursor = System.Windows.Forms.Cursors.Default
		Me.SendBinaryCommandRR.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SendBinaryCommandRR.Location = New System.Drawing.Point(8, 22)
		Me.SendBinaryCommandRR.Name = "SendBinaryCommandRR"
		Me.SendBinaryCommandRR.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SendBinaryCommandRR.Size = New System.Drawing.Size(205, 23)
		Me.SendBinaryCommandRR.TabIndex = 105
		Me.SendBinaryCommandRR.Text = "pcxSendBinaryCommandRR( )"
		Me.ToolTip1.SetToolTip(Me.SendBinaryCommandRR, "Polling コマンド送受信関数  ")
		'
		'ReceiveBinaryReport
		'
		Me.ReceiveBinaryReport.BackColor = System.Drawing.SystemColors.Control
		Me.ReceiveBinaryReport.Cursor = System.Windows.Forms.Cursors.Default
		Me.ReceiveBinaryReport.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ReceiveBinaryReport.Location = New System.Drawing.Point(8, 20)
		Me.ReceiveBinaryReport.Name = "ReceiveBinaryReport"
		Me.ReceiveBinaryReport.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ReceiveBinaryReport.Size = New System.Drawing.Size(205, 23)
		Me.ReceiveBinaryReport.TabIndex = 109
		Me.ReceiveBinaryReport.Text = "pcxReceiveBinaryReport( )"
		Me.ToolTip1.SetToolTip(Me.ReceiveBinaryReport, "Polling コマンド送受信関数  ")
		'
		'SendBinaryCommand
		'
		Me.SendBinaryCommand.BackColor = System.Drawing.SystemColors.Control
		Me.SendBinaryCommand.Cursor = System.Windows.Forms.Cursors.Default
		Me.SendBinaryCommand.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SendBinaryCommand.Location = New System.Drawing.Point(8, 20)
		Me.SendBinaryCommand.Name = "SendBinaryCommand"
		Me.SendBinaryCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SendBinaryCommand.Size = New System.Drawing.Size(205, 23)
		Me.SendBinaryCommand.TabIndex = 114
		Me.SendBinaryCommand.Text = "pcxSendBinaryCommand( )"
		Me.ToolTip1.SetToolTip(Me.SendBinaryCommand, "Polling コマンド送受信関数  ")
		'
		'ReceiveBinaryData
		'
		Me.ReceiveBinaryData.BackColor = System.Drawing.SystemColors.Control
		Me.ReceiveBinaryData.Cursor = System.Windows.Forms.Cursors.Default
		Me.ReceiveBinaryData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.ReceiveBinaryData.Location = New System.Drawing.Point(8, 20)
		Me.ReceiveBinaryData.Name = "ReceiveBinaryData"
		Me.ReceiveBinaryData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ReceiveBinaryData.Size = New System.Drawing.Size(205, 23)
		Me.ReceiveBinaryData.TabIndex = 117
		Me.ReceiveBinaryData.Text = "pcxReceiveBinaryData( )"
		Me.ToolTip1.SetToolTip(Me.ReceiveBinaryData, "Polling コマンド送受信関数  ")
		'
		'SendBinaryData
		'
		Me.SendBinaryData.BackColor = System.Drawing.SystemColors.Control
		Me.SendBinaryData.Cursor = System.Windows.Forms.Cursors.Default
		Me.SendBinaryData.ForeColor = System.Drawing.SystemColors.ControlText
		Me.SendBinaryData.Location = New System.Drawing.Point(8, 20)
		Me.SendBinaryData.Name = "SendBinaryData"
		Me.SendBinaryData.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.SendBinaryData.Size = New System.Drawing.Size(205, 23)
		Me.SendBinaryData.TabIndex = 119
		Me.SendBinaryData.Text = "pcxSendBinaryData( )"
		Me.ToolTip1.SetToolTip(Me.SendBinaryData, "Polling コマンド送受信関数  ")
		'
		'_OpEVT_RXCHAR_Return_1
		'
		Me._OpEVT_RXCHAR_Return_1.BackColor = System.Drawing.SystemColors.Control
		Me._OpEVT_RXCHAR_Return_1.Cursor = System.Windows.Forms.Cursors.Default
		Me._OpEVT_RXCHAR_Return_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OpEVT_RXCHAR_Return_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpEVT_RXCHAR_Return.SetIndex(Me._OpEVT_RXCHAR_Return_1, CType(1, Short))
		Me._OpEVT_RXCHAR_Return_1.Location = New System.Drawing.Point(60, 16)
		Me._OpEVT_RXCHAR_Return_1.Name = "_OpEVT_RXCHAR_Return_1"
		Me._OpEVT_RXCHAR_Return_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OpEVT_RXCHAR_Return_1.Size = New System.Drawing.Size(143, 14)
		Me._OpEVT_RXCHAR_Return_1.TabIndex = 142
		Me._OpEVT_RXCHAR_Return_1.TabStop = True
		Me._OpEVT_RXCHAR_Return_1.Text = "pcxReceiveData"
		Me.ToolTip1.SetToolTip(Me._OpEVT_RXCHAR_Return_1, "pcxReceiveData")
		'
		'_OpEVT_RXCHAR_Return_2
		'
		Me._OpEVT_RXCHAR_Return_2.BackColor = System.Drawing.SystemColors.Control
		Me._OpEVT_RXCHAR_Return_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._OpEVT_RXCHAR_Return_2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OpEVT_RXCHAR_Return_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpEVT_RXCHAR_Return.SetIndex(Me._OpEVT_RXCHAR_Return_2, CType(2, Short))
		Me._OpEVT_RXCHAR_Return_2.Location = New System.Drawing.Point(60, 30)
		Me._OpEVT_RXCHAR_Return_2.Name = "_OpEVT_RXCHAR_Return_2"
		Me._OpEVT_RXCHAR_Return_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OpEVT_RXCHAR_Return_2.Size = New System.Drawing.Size(143, 14)
		Me._OpEVT_RXCHAR_Return_2.TabIndex = 141
		Me._OpEVT_RXCHAR_Return_2.TabStop = True
		Me._OpEVT_RXCHAR_Return_2.Text = "pcxReceiveDataHF"
		Me.ToolTip1.SetToolTip(Me._OpEVT_RXCHAR_Return_2, "pcxReceiveDataBCCHF")
		'
		'_OpEVT_RXCHAR_Return_3
		'
		Me._OpEVT_RXCHAR_Return_3.BackColor = System.Drawing.SystemColors.Control
		Me._OpEVT_RXCHAR_Return_3.Cursor = System.Windows.Forms.Cursors.Default
		Me._OpEVT_RXCHAR_Return_3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OpEVT_RXCHAR_Return_3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpEVT_RXCHAR_Return.SetIndex(Me._OpEVT_RXCHAR_Return_3, CType(3, Short))
		Me._OpEVT_RXCHAR_Return_3.Location = New System.Drawing.Point(60, 44)
		Me._OpEVT_RXCHAR_Return_3.Name = "_OpEVT_RXCHAR_Return_3"
		Me._OpEVT_RXCHAR_Return_3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OpEVT_RXCHAR_Return_3.Size = New System.Drawing.Size(143, 14)
		Me._OpEVT_RXCHAR_Return_3.TabIndex = 140
		Me._OpEVT_RXCHAR_Return_3.TabStop = True
		Me._OpEVT_RXCHAR_Return_3.Text = "pcxReceiveBinaryReport"
		Me.ToolTip1.SetToolTip(Me._OpEVT_RXCHAR_Return_3, "pcxReceiveBinaryReport")
		'
		'_OpEVT_RXCHAR_Return_4
		'
		Me._OpEVT_RXCHAR_Return_4.BackColor = System.Drawing.SystemColors.Control
		Me._OpEVT_RXCHAR_Return_4.Cursor = System.Windows.Forms.Cursors.Default
		Me._OpEVT_RXCHAR_Return_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._OpEVT_RXCHAR_Return_4.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpEVT_RXCHAR_Return.SetIndex(Me._OpEVT_RXCHAR_Return_4, CType(4, Short))
		Me._OpEVT_RXCHAR_Return_4.Location = New System.Drawing.Point(60, 58)
		Me._OpEVT_RXCHAR_Return_4.Name = "_OpEVT_RXCHAR_Return_4"
		Me._OpEVT_RXCHAR_Return_4.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._OpEVT_RXCHAR_Return_4.Size = New System.Drawing.Size(143, 14)
		Me._OpEVT_RXCHAR_Return_4.TabIndex = 139
		Me._OpEVT_RXCHAR_Return_4.TabStop = True
		Me._OpEVT_RXCHAR_Return_4.Text = "pcxReceiveBinaryData"
		Me.ToolTip1.SetToolTip(Me._OpEVT_RXCHAR_Return_4, "pcxReceiveBinaryData")
		'
		'chEventMaskAll
		'
		Me.chEventMaskAll.BackColor = System.Drawing.SystemColors.Control
		Me.chEventMaskAll.Cursor = System.Windows.Forms.Cursors.Default
		Me.chEventMaskAll.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chEventMaskAll.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chEventMaskAll.Location = New System.Drawing.Point(200, 86)
		Me.chEventMaskAll.Name = "chEventMaskAll"
		Me.chEventMaskAll.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.chEventMaskAll.Size = New System.Drawing.Size(137, 14)
		Me.chEventMaskAll.TabIndex = 136
		Me.chEventMaskAll.Text = "EVT_PCX_ALL"
		Me.ToolTip1.SetToolTip(Me.chEventMaskAll, "ALLイベント[0xFFFFFFFF]")
		'
		'_chEventMask_2
		'
		Me._chEventMask_2.BackColor = System.Drawing.SystemColors.Control
		Me._chEventMask_2.Cursor = System.Windows.Forms.Cursors.Default
		Me._chEventMask_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me._chEventMask_2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chEventMask.SetIndex(Me._chEventMask_2, CType(2, Short))
		Me._chEventMask_2.Location = New System.Drawing.Point(8, 44)
		Me._chEventMask_2.Name = "_chEventMask_2"
		Me._chEventMask_2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me._chEventMask_2.Size = New System.Drawing.Size(187, 14)
		Me._chEventMask_2.TabIndex = 135
		Me._chEventMask_2.Text = "EVT_PCX_ERR_BUFFER_OVERFLOW"
		InitializeComponentPart2()
		InitializeComponentPart3()
		InitializeComponentPart4()
		InitializeComponentPart5()
	End Sub
#End Region

End Class
