Partial Class MainForm
    Inherits System.Windows.Forms.Form

    Public WithEvents SendDelayTime As System.Windows.Forms.Label
    Public WithEvents _MainSSTab_TabPage5 As System.Windows.Forms.TabPage
    Public WithEvents MainSSTab As System.Windows.Forms.TabControl
    Public WithEvents LbRetValue As System.Windows.Forms.Label
    Public WithEvents MainFrame As System.Windows.Forms.GroupBox
    Public WithEvents ChkCancelTimer As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents Frame As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents FrameOpen As Microsoft.VisualBasic.Compatibility.VB6.GroupBoxArray
    Public WithEvents Label As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents LbGetCommStatus As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Public WithEvents OpCancelFlag As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents OpComSet As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents OpEVT_RXCHAR_Return As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents OpPrinterDeviceName As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents OpSendCommand As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents chEventMask As Microsoft.VisualBasic.Compatibility.VB6.CheckBoxArray
    Public WithEvents chkEventMask As Microsoft.VisualBasic.Compatibility.VB6.RadioButtonArray
    Public WithEvents lpPriPaper As Microsoft.VisualBasic.Compatibility.VB6.LabelArray
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
