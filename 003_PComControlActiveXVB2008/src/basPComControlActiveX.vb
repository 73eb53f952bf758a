' Holds the numeric codes shared between the form and the PCCAx1 control: return values of the
' control's methods and the event codes delivered through pcxCommEvent. MainForm's event handler
' matches e.lEvent against the EVT_PCX values.
Option Strict Off
Option Explicit On
Module basPComControlActiveX
	'Return Value List of pcxCommEvent Function & PComControlActiveX Function
    Public Const RET_PCX_SUCCESS As Short = 0
    Public Const RET_PCX_EVENT_SUCCESS As Short = 1
    Public Const RET_PCX_ACK As Short = 2
    Public Const RET_PCX_NAK As Short = 3
    Public Const RET_PCX_RESPONSE As Short = 10
    Public Const RET_PCX_READY As Short = 11
    Public Const RET_PCX_BUSY As Short = 12
    Public Const RET_PCX_CANCELED As Short = 20
    Public Const RET_PCX_FAILURE As Short = 30

	'Return Value List of PComControlActiveX Function
    Public Const RET_PCX_ERR_PARAM As Short = 100
    Public Const RET_PCX_ERR_PORT As Short = 101
    Public Const RET_PCX_ERR_RES_TIMEOUT As Short = 110
    Public Const RET_PCX_ERR_CTS_TIMEOUT As Short = 111
    Public Const RET_PCX_ERR_DSR_TIMEOUT As Short = 112
    Public Const RET_PCX_ERR_BUSY_TIMEOUT As Short = 113
    Public Const RET_PCX_ERR_BCC_RETRY As Short = 120
    Public Const RET_PCX_ERR_BUFFEROVER As Short = 130
    Public Const RET_PCX_ERR_BUSY As Short = 140
    Public Const RET_PCX_ERR_COMM_WRITE As Short = 200
    Public Const RET_PCX_ERR_COMM_READ As Short = 201

    'Event List.
    Public Const EVT_PCX_RELEASE As Integer = 0
    ''' <summary>
    ''' Each event code is a single distinct bit from 1 to 2048, with 128 absent, so codes can be
    ''' combined in a mask.
    ''' </summary>
    Public Const EVT_PCX_RXCHAR As Integer = 1
    Public Const EVT_PCX_TXEMPTY As Integer = 2
    Public Const EVT_PCX_ERR_BUFFER_OVERFLOW As Integer = 4
    Public Const EVT_PCX_CTS As Integer = 8
    Public Const EVT_PCX_DSR As Integer = 16
    Public Const EVT_PCX_RLSD As Integer = 32
    Public Const EVT_PCX_BREAK As Integer = 64
    Public Const EVT_PCX_RING As Integer = 256
    Public Const EVT_PCX_ERR_FRAME As Integer = 512
    Public Const EVT_PCX_ERR_OVERRUN As Integer = 1024
    Public Const EVT_PCX_ERR_PARITY As Integer = 2048
    ''' <summary>
    ''' &amp;HFFFFFFFF as an Integer literal is -1, with all 32 bits set, so it covers every event
    ''' bit above.
    ''' </summary>
    Public Const EVT_PCX_ALL As Integer = &HFFFFFFFF 'mask
End Module
