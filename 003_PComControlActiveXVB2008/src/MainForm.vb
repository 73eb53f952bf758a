' Holds the main form's shared state and its Win32 printer-query declarations. The ANSI
' DeviceCapabilities entry point is declared twice: one version fills a Short array with numbers,
' the other fills a two-dimensional Byte array with fixed-width names.
Imports System.Runtime.InteropServices

Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナ"

    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
#End Region

#Region "Default Instance"

    Private Shared m_vb6FormDefInstance As MainForm
    Private Shared m_InitializingDefInstance As Boolean

#End Region
    Public FormLoadFlag As Boolean

    Public ColorCode As Object

    Public Const DC_PAPERSIZE As Integer = 3
    Public Const DC_BINS As Integer = 6
    ''' <summary>
    ''' DC_BINS returns bin numbers into the Short buffer, while DC_BINNAMES and DC_PAPERNAMES
    ''' return fixed-width text suited to the Byte-array declaration.
    ''' </summary>
    Public Const DC_BINNAMES As Integer = 12
    Public Const DC_PAPERNAMES As Integer = 16
    ''' <summary>
    ''' With a null output buffer, DeviceCapabilities returns the entry count, so the caller can
    ''' size the array before a second call.
    ''' </summary>
    Public Declare Function DeviceCapabilities Lib "winspool.drv" Alias "DeviceCapabilitiesA" (ByVal pDevice As String, ByVal pPort As String, ByVal fwCapability As Short, ByVal pOutput() As Short, ByVal pDevMode As IntPtr) As Integer
    Public Declare Function DeviceCapabilitiesName Lib "winspool.drv" Alias "DeviceCapabilitiesA" (ByVal pDevice As String, ByVal pPort As String, ByVal fwCapability As Short, ByVal pOutput(,) As Byte, ByVal pDevMode As IntPtr) As Integer
    Public Declare Sub MoveMemory Lib "kernel32.dll" Alias "RtlMoveMemory" (ByRef Destination As String, ByRef Source As Byte, ByVal Length As Integer)

End Class
