' Declares the form's control fields: text boxes, buttons, labels, group boxes, tab pages, radio
' buttons, check boxes and combo boxes. Every field is Public, so any code holding a MainForm
' reference can read or replace these controls. Every field is also WithEvents, so procedures in
' this class can bind to their events with Handles clauses. None has an initializer, so each is
' Nothing until a control instance is assigned to it.
Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Because of WithEvents, assigning a new TextBox here moves any Handles-bound handlers from
    ''' the old instance to the new one, and assigning Nothing detaches them.
    ''' </summary>
    Public WithEvents sbcrrReceiveResponse As System.Windows.Forms.TextBox
    Public WithEvents sbcrrRetryCount As System.Windows.Forms.TextBox
    Public WithEvents SendBinaryCommandRR As System.Windows.Forms.Button
    Public WithEvents _Label_18 As System.Windows.Forms.Label
    Public WithEvents _Label_14 As System.Windows.Forms.Label
    ''' <summary>
    ''' A GroupBox is a container, so controls added to it move, hide and disable together with it.
    ''' </summary>
    Public WithEvents _Frame_11 As System.Windows.Forms.GroupBox
    Public WithEvents rbrCancel As System.Windows.Forms.Button
    Public WithEvents rbrReceiveResponse As System.Windows.Forms.TextBox
    Public WithEvents rbrRetryCount As System.Windows.Forms.TextBox
    Public WithEvents ReceiveBinaryReport As System.Windows.Forms.Button
    Public WithEvents _Label_17 As System.Windows.Forms.Label
    Public WithEvents _Label_15 As System.Windows.Forms.Label
    Public WithEvents _Frame_12 As System.Windows.Forms.GroupBox
    Public WithEvents SendBinaryCommand As System.Windows.Forms.Button
    Public WithEvents sbcRetryCount As System.Windows.Forms.TextBox
    Public WithEvents _Label_16 As System.Windows.Forms.Label
    Public WithEvents _Frame_13 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A TabPage's child controls are shown only while that page is the selected tab of its
    ''' TabControl, though they can still be read and changed in code while hidden.
    ''' </summary>
    Public WithEvents _MainSSTab_TabPage2 As System.Windows.Forms.TabPage
    Public WithEvents ReceiveBinaryData As System.Windows.Forms.Button
    Public WithEvents _Frame_14 As System.Windows.Forms.GroupBox
    Public WithEvents SendBinaryData As System.Windows.Forms.Button
    Public WithEvents _Frame_15 As System.Windows.Forms.GroupBox
    Public WithEvents _MainSSTab_TabPage3 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' In Windows Forms, radio buttons that share a parent container exclude each other
    ''' automatically, so these buttons exclude one another only when they are added to the same
    ''' container.
    ''' </summary>
    Public WithEvents _chkEventMask_2 As System.Windows.Forms.RadioButton
    Public WithEvents _OpEVT_RXCHAR_Return_0 As System.Windows.Forms.RadioButton
    Public WithEvents _OpEVT_RXCHAR_Return_1 As System.Windows.Forms.RadioButton
    Public WithEvents _OpEVT_RXCHAR_Return_2 As System.Windows.Forms.RadioButton
    Public WithEvents _OpEVT_RXCHAR_Return_3 As System.Windows.Forms.RadioButton
    Public WithEvents _OpEVT_RXCHAR_Return_4 As System.Windows.Forms.RadioButton
    Public WithEvents FrmEVT_RXCHAR_Return As System.Windows.Forms.GroupBox
    Public WithEvents EventMask As System.Windows.Forms.Button
    Public WithEvents _chkEventMask_0 As System.Windows.Forms.RadioButton
    Public WithEvents _chkEventMask_1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Check boxes toggle independently of each other, so keeping this box consistent with the
    ''' others below needs explicit handler code.
    ''' </summary>
    Public WithEvents chEventMaskAll As System.Windows.Forms.CheckBox
    Public WithEvents _chEventMask_2 As System.Windows.Forms.CheckBox
    Public WithEvents _chEventMask_7 As System.Windows.Forms.CheckBox
    Public WithEvents _chEventMask_4 As System.Windows.Forms.CheckBox
    Public WithEvents _chEventMask_3 As System.Windows.Forms.CheckBox
    Public WithEvents _chEventMask_10 As System.Windows.Forms.CheckBox
    Public WithEvents _chEventMask_9 As System.Windows.Forms.CheckBox
    Public WithEvents _chEventMask_8 As System.Windows.Forms.CheckBox
    Public WithEvents _chEventMask_1 As System.Windows.Forms.CheckBox
    Public WithEvents _chEventMask_0 As System.Windows.Forms.CheckBox
    Public WithEvents _chEventMask_5 As System.Windows.Forms.CheckBox
    Public WithEvents _chEventMask_6 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Radio buttons placed inside this GroupBox form their own exclusive set, separate from radio
    ''' buttons in other containers.
    ''' </summary>
    Public WithEvents Frame19 As System.Windows.Forms.GroupBox
    Public WithEvents LbEventMaskRD As System.Windows.Forms.Label
    Public WithEvents _Frame_16 As System.Windows.Forms.GroupBox
    Public WithEvents _MainSSTab_TabPage4 As System.Windows.Forms.TabPage
    Public WithEvents ReadCommand As System.Windows.Forms.Button
    Public WithEvents SetCommand As System.Windows.Forms.Button
    ''' <summary>
    ''' TextBox.Text is always a String, so a numeric use of these four boxes must parse it and
    ''' handle empty or non-numeric input.
    ''' </summary>
    Public WithEvents LogFileFolderText As System.Windows.Forms.TextBox
    Public WithEvents LogFlagText As System.Windows.Forms.TextBox
    Public WithEvents WriteFileTimeOutText As System.Windows.Forms.TextBox
    Public WithEvents SendDelayTimeTxt As System.Windows.Forms.TextBox
    Public WithEvents PrintJobClear As System.Windows.Forms.Button
    Public WithEvents _OpPrinterDeviceName_1 As System.Windows.Forms.RadioButton
    Public WithEvents _OpPrinterDeviceName_0 As System.Windows.Forms.RadioButton
    Public WithEvents cmdPriProperty As System.Windows.Forms.Button
    ''' <summary>
    ''' A ComboBox reports SelectedIndex as -1 when nothing is selected, so code reading these two
    ''' lists must allow for that case.
    ''' </summary>
    Public WithEvents cboPriSet As System.Windows.Forms.ComboBox
    Public WithEvents PaperList As System.Windows.Forms.ComboBox
    Public WithEvents _lpPriPaper_0 As System.Windows.Forms.Label
    Public WithEvents _Frame_18 As System.Windows.Forms.GroupBox
    Public WithEvents cmdPrinterDeviceName As System.Windows.Forms.Button
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents LbPrinterDeviceName As System.Windows.Forms.Label
    Public WithEvents _Frame_17 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' These labels are declared WithEvents like every other field, which lets their Click and
    ''' similar events be handled even though labels are usually display-only.
    ''' </summary>
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
End Class
