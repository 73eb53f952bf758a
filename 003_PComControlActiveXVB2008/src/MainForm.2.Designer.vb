Partial Class MainForm
	Inherits System.Windows.Forms.Form
	Public WithEvents _FrameOpen_0 As System.Windows.Forms.GroupBox
	Public WithEvents OpenPort As System.Windows.Forms.Button
	Public WithEvents GetPortNames As System.Windows.Forms.Button
	Public WithEvents TxtPortNames As System.Windows.Forms.TextBox
	Public WithEvents _Frame_0 As System.Windows.Forms.GroupBox
	Public WithEvents scrrRecMode As System.Windows.Forms.TextBox
	Public WithEvents scrrBusyTimeOut As System.Windows.Forms.TextBox
	Public WithEvents SendCommandRR As System.Windows.Forms.Button
	Public WithEvents _Label_6 As System.Windows.Forms.Label
	Public WithEvents _Frame_5 As System.Windows.Forms.GroupBox
	Public WithEvents TxtERR As System.Windows.Forms.TextBox
	Friend WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents TxtCOMSTS As System.Windows.Forms.TextBox
	Public WithEvents TxtSEN As System.Windows.Forms.TextBox
	Public WithEvents TxtResDATA As System.Windows.Forms.TextBox
	Public WithEvents lpPriPaper As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents _Label_5 As System.Windows.Forms.Label
	Public WithEvents _Label_4 As System.Windows.Forms.Label
	Public WithEvents _Frame_4 As System.Windows.Forms.GroupBox
	Public WithEvents SendCommand As System.Windows.Forms.Button
	Public WithEvents chkEventMask As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents _OpSendCommand_0 As System.Windows.Forms.RadioButton
	Public WithEvents _OpSendCommand_1 As System.Windows.Forms.RadioButton
	Public WithEvents Frame2 As System.Windows.Forms.GroupBox
	Public WithEvents chEventMask As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents rrCancel As System.Windows.Forms.Button
	Public WithEvents rrRecMode As System.Windows.Forms.TextBox
	Public WithEvents rrTimeOut As System.Windows.Forms.TextBox
	Public WithEvents OpSendCommand As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents ReceiveResponse As System.Windows.Forms.Button
	Public WithEvents _Label_9 As System.Windows.Forms.Label
	Public WithEvents Frame3 As System.Windows.Forms.GroupBox
	Public WithEvents _MainSSTab_TabPage0 As System.Windows.Forms.TabPage
	Public WithEvents OpPrinterDeviceName As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents sdrrResponseMode As System.Windows.Forms.TextBox
	Public WithEvents SendDataRR As System.Windows.Forms.Button
	Public WithEvents sdrrRetryCount As System.Windows.Forms.TextBox
	Public WithEvents OpEVT_RXCHAR_Return As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents _Label_19 As System.Windows.Forms.Label
	Public WithEvents _Label_8 As System.Windows.Forms.Label
	Public WithEvents _Frame_7 As System.Windows.Forms.GroupBox
	Public WithEvents OpComSet As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents sdStxEtxBcc As System.Windows.Forms.TextBox
	Public WithEvents sdRetryCount As System.Windows.Forms.TextBox
	Public WithEvents sdACKCheck As System.Windows.Forms.TextBox
	Public WithEvents SendData As System.Windows.Forms.Button
	Public WithEvents OpCancelFlag As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
	Public WithEvents _Label_10 As System.Windows.Forms.Label
	Public WithEvents _Frame_8 As System.Windows.Forms.GroupBox

	<System.STAThread()> _
	Public Shared Sub Main()
		System.Windows.Forms.Application.Run(New MainForm())
	End Sub

	Public WithEvents rdResponseMode As System.Windows.Forms.TextBox
	Public WithEvents ReceiveData As System.Windows.Forms.Button
	Public WithEvents LbGetCommStatus As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents rdACKResponse As System.Windows.Forms.TextBox
	Public WithEvents rdStxEtxBcc As System.Windows.Forms.TextBox
	Public WithEvents _Label_20 As System.Windows.Forms.Label
	Public WithEvents FrameOpen As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents Label As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
	Public WithEvents _Label_12 As System.Windows.Forms.Label
	Public WithEvents _Frame_9 As System.Windows.Forms.GroupBox
	Public WithEvents rdhfCancel As System.Windows.Forms.Button
	Public WithEvents Frame As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
	Public WithEvents rdhfResponseMode As System.Windows.Forms.TextBox
	Public WithEvents SendDataHFRR As System.Windows.Forms.Button
	Public WithEvents rdhfResDataLen As System.Windows.Forms.TextBox
	Public WithEvents ChkCancelTimer As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
	Public WithEvents rdhfResData As System.Windows.Forms.TextBox
	Public WithEvents rdhfResReserve As System.Windows.Forms.TextBox
	Public WithEvents rdhfResStat As System.Windows.Forms.TextBox
	Public WithEvents MainFrame As System.Windows.Forms.GroupBox
	Public WithEvents rdhfResResp As System.Windows.Forms.TextBox
	Public WithEvents rdhfACKJudge As System.Windows.Forms.TextBox
	Public WithEvents ReceiveDataHF As System.Windows.Forms.Button
End Class
