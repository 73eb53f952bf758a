' Designer-built partial form whose constructor registers the first qualifying instance as the
' shared default and whose Dispose releases designer components before the base form.
Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "

    Public Sub New()
        MyBase.New()
        ' Only the first qualifying instance becomes the shared default; later instances leave
        ' m_vb6FormDefInstance unchanged.
        If m_vb6FormDefInstance Is Nothing Then
            If m_InitializingDefInstance Then
                m_vb6FormDefInstance = Me
            Else
                Try
                    'For the start-up form, the first instance created is the default instance.
                    If System.Reflection.Assembly.GetExecutingAssembly.EntryPoint.DeclaringType Is Me.GetType Then
                        m_vb6FormDefInstance = Me
                    End If

                Catch
                End Try
            End If
        End If

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        ' Components are released only on an explicit Dispose call, not when called with False.
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' The base form is always disposed, whatever the Disposing flag.
        MyBase.Dispose(Disposing)
    End Sub
    'Windows フォーム デザイナで必要です。
    Public WithEvents _OpPrinterDeviceName_0 As System.Windows.Forms.RadioButton
    Public WithEvents LogFileFolderText As System.Windows.Forms.TextBox
    Public WithEvents LogFlagText As System.Windows.Forms.TextBox
    Public WithEvents WriteFileTimeOutText As System.Windows.Forms.TextBox
    Public WithEvents _OpPrinterDeviceName_1 As System.Windows.Forms.RadioButton
    Public WithEvents SendDelayTimeTxt As System.Windows.Forms.TextBox
    Public WithEvents PrintJobClear As System.Windows.Forms.Button
    Public WithEvents SetCommand As System.Windows.Forms.Button
#End Region 
End Class
