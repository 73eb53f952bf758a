' Declares the form's entry point, its construction and disposal, and the WithEvents fields for
' its ActiveX control and its Windows Forms controls. Main runs the message loop on an STA thread,
' which ActiveX hosting requires. The constructor may record the instance in the shared
' m_vb6FormDefInstance field before InitializeComponent builds the controls. Dispose frees the
' components container only on an explicit dispose. The WithEvents fields let Handles clauses
' attach event handlers to each control.
Partial Class MainForm
	Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

    <System.STAThread()> _
   Public Shared Sub Main()
        ' Blocks until the form passed as MainForm closes, then Main returns and the process can
        ' end.
        System.Windows.Forms.Application.Run(MainForm)
    End Sub
    Public Sub New()
        MyBase.New()
        ' Only an instance created while m_vb6FormDefInstance is Nothing can become the default,
        ' so later instances never replace the first registered one.
        If m_vb6FormDefInstance Is Nothing Then
            ' While m_InitializingDefInstance is set, the new instance becomes the default with no
            ' further check.
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                ' Otherwise the instance registers only when the assembly's entry point is
                ' declared on this form's type. Any exception, such as one from a missing entry
                ' point, is swallowed and leaves the default unset.
                Try
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If
                Catch
                End Try
            End If
        End If
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Disposing is False when called from the finalizer. In that case managed objects must not
        ' be touched, so only the base class cleanup runs.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
            MyBase.Dispose(Disposing)
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    Public WithEvents PCCAx1 As AxPCCAXLib.AxPCCAx
    Public WithEvents CancelTimer As System.Windows.Forms.Timer
    Public WithEvents CheckHandshake As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ResponseTimer and ACKTimer are text boxes despite their names. CancelTimer is the only Timer
    ''' among these fields.
    ''' </summary>
    Public WithEvents ResponseTimer As System.Windows.Forms.TextBox
    Public WithEvents ACKTimer As System.Windows.Forms.TextBox
    Public WithEvents _Label_11 As System.Windows.Forms.Label
    Public WithEvents _Label_7 As System.Windows.Forms.Label
    Public WithEvents _Frame_6 As System.Windows.Forms.GroupBox
    Public WithEvents TxtCancelTimer As System.Windows.Forms.TextBox
    Public WithEvents _ChkCancelTimer_1 As System.Windows.Forms.CheckBox
    Public WithEvents _ChkCancelTimer_0 As System.Windows.Forms.CheckBox
    Public WithEvents ChkComBufferClearabbr As System.Windows.Forms.CheckBox
    Public WithEvents CmbComBufferClear As System.Windows.Forms.ComboBox
    Public WithEvents ComBufferClear As System.Windows.Forms.Button
    Public WithEvents CbCancelFlag As System.Windows.Forms.ComboBox
    Public WithEvents _OpCancelFlag_1 As System.Windows.Forms.RadioButton
    Public WithEvents _OpCancelFlag_0 As System.Windows.Forms.RadioButton
    Public WithEvents CancelFlag As System.Windows.Forms.Button
    Public WithEvents LbCancelFlag As System.Windows.Forms.Label
    Public WithEvents _Frame_3 As System.Windows.Forms.GroupBox
    Public WithEvents TxtReceiveDataLen As System.Windows.Forms.TextBox
    Public WithEvents TxtReceiveData As System.Windows.Forms.TextBox
    Public WithEvents _Frame_2 As System.Windows.Forms.GroupBox
    Public WithEvents TxtSendDataRD As System.Windows.Forms.TextBox
    Public WithEvents SendDataRead As System.Windows.Forms.Button
    Public WithEvents SendDataSet As System.Windows.Forms.Button
    Public WithEvents TxtSendDataWR As System.Windows.Forms.TextBox
    Public WithEvents _Frame_1 As System.Windows.Forms.GroupBox
    Public WithEvents RetMsg As System.Windows.Forms.TextBox
    Public WithEvents RetVal As System.Windows.Forms.TextBox
    Public WithEvents ClosePort As System.Windows.Forms.Button
    Public WithEvents Claimed As System.Windows.Forms.Button
    Public WithEvents ChkBreakControl As System.Windows.Forms.CheckBox
    Public WithEvents ChkRTSLineControl As System.Windows.Forms.CheckBox
    Public WithEvents Version As System.Windows.Forms.Button
    Public WithEvents CmdGetCommStatus As System.Windows.Forms.Button
    Public WithEvents ChkDTRLineControl As System.Windows.Forms.CheckBox
    Public WithEvents LbClaimed As System.Windows.Forms.Label
    Public WithEvents LbBreakControl As System.Windows.Forms.Label
    Public WithEvents LbRTSLineControl As System.Windows.Forms.Label
    Public WithEvents LbVersion As System.Windows.Forms.Label
    Public WithEvents _LbGetCommStatus_2 As System.Windows.Forms.Label
    Public WithEvents _LbGetCommStatus_1 As System.Windows.Forms.Label
    Public WithEvents _LbGetCommStatus_0 As System.Windows.Forms.Label
    Public WithEvents LbDTRLineControl As System.Windows.Forms.Label
    Public WithEvents LbResponseTimer As System.Windows.Forms.Label
    Public WithEvents _Label_3 As System.Windows.Forms.Label
    Public WithEvents LbACKTimer As System.Windows.Forms.Label
    Public WithEvents _Label_2 As System.Windows.Forms.Label
    Public WithEvents _FrameOpen_1 As System.Windows.Forms.GroupBox
    Public WithEvents _OpComSet_1 As System.Windows.Forms.RadioButton
    Public WithEvents _OpComSet_0 As System.Windows.Forms.RadioButton
#End Region 
End Class
