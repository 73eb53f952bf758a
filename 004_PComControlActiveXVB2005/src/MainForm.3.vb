Partial Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Windows 窗体设计器生成的代码 "
    ''' <summary>
    ''' Declaring these fields WithEvents lets Handles clauses bind to the controls they hold.
    ''' Assigning a new control to a field detaches those handlers from the old control and attaches
    ''' them to the new one. While a field is Nothing, no handler for it runs.
    ''' </summary>
    Public WithEvents TxtRXBufferSize As System.Windows.Forms.TextBox
    Public WithEvents TxtTXBufferSize As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Handles clause names its field, so renaming or removing a field here breaks every handler
    ''' that refers to it.
    ''' </summary>
    Public WithEvents CmbPortNo As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' For each of these ComboBox fields, SelectedIndex is -1 and SelectedItem is Nothing while no
    ''' entry is chosen, so code that reads the selection must handle that case.
    ''' </summary>
    Public WithEvents CmbBaudRate As System.Windows.Forms.ComboBox
    Public WithEvents CmbDataBit As System.Windows.Forms.ComboBox
    Public WithEvents CmbParity As System.Windows.Forms.ComboBox
    Public WithEvents CmbDSRCheck As System.Windows.Forms.ComboBox
    Public WithEvents CmbCTSCheck As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Labels declared WithEvents still raise events such as Click, so a handler can bind to them
    ''' by name exactly as they stand, underscore prefix included.
    ''' </summary>
    Public WithEvents _Label_1 As System.Windows.Forms.Label
    Public WithEvents _Label_0 As System.Windows.Forms.Label
    ''' <summary>
    ''' These fields are Public, so code outside the form can read them or replace the controls.
    ''' Narrowing their access can break that code.
    ''' </summary>
    Public WithEvents _FrameOpen_0 As System.Windows.Forms.GroupBox
    Public WithEvents OpenPort As System.Windows.Forms.Button
    Public WithEvents GetPortNames As System.Windows.Forms.Button
    ''' <summary>
    ''' Reading Text or any other member through a field that is still Nothing throws
    ''' NullReferenceException, so the field must hold a control before any code uses it.
    ''' </summary>
    Public WithEvents TxtPortNames As System.Windows.Forms.TextBox
    Public WithEvents _Frame_0 As System.Windows.Forms.GroupBox
    Public WithEvents scrrRecMode As System.Windows.Forms.TextBox
    Public WithEvents scrrBusyTimeOut As System.Windows.Forms.TextBox
    Public WithEvents SendCommandRR As System.Windows.Forms.Button
    Public WithEvents _Label_6 As System.Windows.Forms.Label
    Public WithEvents _Frame_5 As System.Windows.Forms.GroupBox
    Public WithEvents TxtERR As System.Windows.Forms.TextBox
    Public WithEvents TxtCOMSTS As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These result boxes are TextBox fields, so a user can edit what they show unless ReadOnly is
    ''' set to True.
    ''' </summary>
    Public WithEvents TxtSEN As System.Windows.Forms.TextBox
    Public WithEvents TxtResDATA As System.Windows.Forms.TextBox
    Public WithEvents _Label_5 As System.Windows.Forms.Label
    Public WithEvents _Label_4 As System.Windows.Forms.Label
    Public WithEvents _Frame_4 As System.Windows.Forms.GroupBox
    Public WithEvents SendCommand As System.Windows.Forms.Button
    ''' <summary>
    ''' When both radio buttons sit in the same container, WinForms unchecks one as the other is
    ''' checked, so at most one of the pair is checked at a time.
    ''' </summary>
    Public WithEvents _OpSendCommand_0 As System.Windows.Forms.RadioButton
    Public WithEvents _OpSendCommand_1 As System.Windows.Forms.RadioButton
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents rrCancel As System.Windows.Forms.Button
    Public WithEvents rrRecMode As System.Windows.Forms.TextBox
    Public WithEvents rrTimeOut As System.Windows.Forms.TextBox
    Public WithEvents ReceiveResponse As System.Windows.Forms.Button
    Public WithEvents _Label_9 As System.Windows.Forms.Label
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A WithEvents field acts as a property, so passing it ByRef copies the value in and writes it
    ''' back afterwards. If the method assigns a new control, that control replaces the one on the
    ''' field, and the handlers move with it.
    ''' </summary>
    Public WithEvents _MainSSTab_TabPage0 As System.Windows.Forms.TabPage
    Public WithEvents sdrrResponseMode As System.Windows.Forms.TextBox
    Public WithEvents SendDataRR As System.Windows.Forms.Button
    Public WithEvents sdrrRetryCount As System.Windows.Forms.TextBox
    Public WithEvents _Label_19 As System.Windows.Forms.Label
    Public WithEvents _Label_8 As System.Windows.Forms.Label
    Public WithEvents _Frame_7 As System.Windows.Forms.GroupBox
    Public WithEvents sdStxEtxBcc As System.Windows.Forms.TextBox
    Public WithEvents sdRetryCount As System.Windows.Forms.TextBox
    Public WithEvents sdACKCheck As System.Windows.Forms.TextBox
    Public WithEvents SendData As System.Windows.Forms.Button
    Public WithEvents _Label_10 As System.Windows.Forms.Label
    Public WithEvents _Frame_8 As System.Windows.Forms.GroupBox
    Public WithEvents rdResponseMode As System.Windows.Forms.TextBox
    Public WithEvents ReceiveData As System.Windows.Forms.Button
    Public WithEvents rdACKResponse As System.Windows.Forms.TextBox
    Public WithEvents rdStxEtxBcc As System.Windows.Forms.TextBox
    Public WithEvents _Label_20 As System.Windows.Forms.Label
    Public WithEvents _Label_12 As System.Windows.Forms.Label
    Public WithEvents _Frame_9 As System.Windows.Forms.GroupBox
    Public WithEvents rdhfCancel As System.Windows.Forms.Button
    Public WithEvents rdhfResponseMode As System.Windows.Forms.TextBox
    Public WithEvents SendDataHFRR As System.Windows.Forms.Button
    Public WithEvents rdhfResDataLen As System.Windows.Forms.TextBox
    ''' <summary>
    ''' MaxLength limits only what a user types, so text set from code through Text is not cut at
    ''' that limit.
    ''' </summary>
    Public WithEvents rdhfResData As System.Windows.Forms.TextBox
    Public WithEvents rdhfResReserve As System.Windows.Forms.TextBox
    Public WithEvents rdhfResStat As System.Windows.Forms.TextBox
    Public WithEvents rdhfResResp As System.Windows.Forms.TextBox
    Public WithEvents rdhfACKJudge As System.Windows.Forms.TextBox
    Public WithEvents ReceiveDataHF As System.Windows.Forms.Button
    Public WithEvents _Label_21 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents _Label_13 As System.Windows.Forms.Label
    Public WithEvents _Frame_10 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Controls on a TabPage that is not selected are not shown, yet their fields stay assigned and
    ''' their properties can still be read and set from code.
    ''' </summary>
    Public WithEvents _MainSSTab_TabPage1 As System.Windows.Forms.TabPage
#End Region
End Class
