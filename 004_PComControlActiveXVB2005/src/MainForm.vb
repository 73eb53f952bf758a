' Declares the form's shared state and Win32 imports for querying printer capabilities.
' DeviceCapabilities is bound twice to the same ANSI export: one overload fills a Short array and
' the other fills a two-dimensional Byte array of fixed-width names.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports System.Runtime.InteropServices

Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form

	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip

	Private Shared m_vb6FormDefInstance As MainForm
	Private Shared m_InitializingDefInstance As Boolean
	
	Public FormLoadFlag As Boolean
	
	Public ColorCode As Object
	
	'プリンタケーパビリティ定義
	Public Const DC_PAPERSIZE As Integer = 3
	Public Const DC_BINS As Integer = 6
	''' <summary>
	''' These two capability codes return ANSI name strings, so they belong with the Byte(,)
	''' overload.
	''' </summary>
	Public Const DC_BINNAMES As Integer = 12
	Public Const DC_PAPERNAMES As Integer = 16
	
    'ケーパビリティ
    Declare Function DeviceCapabilities _
             Lib "winspool.drv" Alias "DeviceCapabilitiesA" _
             (ByVal pDevice As String, _
             ByVal pPort As String, _
             ByVal fwCapability As Short, _
             <Out()> ByVal pOutput() As Short, _
             ByVal pDevMode As IntPtr) As Integer

    'ケーパビリティ
    Declare Function DeviceCapabilitiesName _
             Lib "winspool.drv" Alias "DeviceCapabilitiesA" _
             (ByVal pDevice As String, _
             ByVal pPort As String, _
             ByVal fwCapability As Short, _
             <Out()> ByVal pOutput(,) As Byte, _
             ByVal pDevMode As IntPtr) As Integer

    ''' <summary>
    ''' Passing a Byte ByRef lets the caller hand over a byte array's first element, so Length bytes
    ''' are copied from that point.
    ''' </summary>
    Declare Sub MoveMemory Lib "kernel32.dll" Alias "RtlMoveMemory" (ByRef Destination As String, ByRef Source As Byte, ByVal Length As Integer)
	
End Class
