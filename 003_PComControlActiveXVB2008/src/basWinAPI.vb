' Declares Win32 printer and memory functions for calling from Visual Basic, along with the
' printer-action codes and a device-capability code they take. The A aliases select the ANSI entry
' points, so String arguments are passed as ANSI text, and window and printer handles are declared
' as 32-bit Integer. A handle obtained from OpenPrinter is the one to pass to PrinterProperties
' and then release with ClosePrinter.
Option Strict Off
Option Explicit On
Module basWinAPI
	
	'''''''''''''''''''''''''' Enums ''''''''''''''''''''''''''
	'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	
    Public Enum PRINTACTION_ENUM
        ''' <summary>
        ''' These values are the uAction argument of SHInvokePrinterCommand.
        ''' </summary>
        PRINTACTION_OPEN = 0
        PRINTACTION_PROPERTIES = 1
        PRINTACTION_NETINSTALL = 2
        PRINTACTION_NETINSTALLLINK = 3
        PRINTACTION_TESTPAGE = 4
        PRINTACTION_OPENNETPRN = 5
        PRINTACTION_DOCUMENTDEFAULTS = 6
        PRINTACTION_SERVERPROPERTIES = 7
    End Enum
	
	''''''''''''''''''''''' Constants '''''''''''''''''''''''''''
	'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	
	Public Const DC_PAPERNAMES As Short = 16
	
	'''''''''''''''''''''' DLL Functions ''''''''''''''''''''''''
	'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
	
    Public Declare Function PrinterProperties Lib "winspool.drv" (ByVal hwnd As Integer, ByVal hPrinter As Integer) As Integer

    ''' <summary>
    ''' phPrinter is ByRef, so the function writes the new printer handle into the caller's
    ''' variable.
    ''' </summary>
    Public Declare Function OpenPrinter Lib "winspool.drv" Alias "OpenPrinterA" (ByVal pPrinterName As String, ByRef phPrinter As Integer, ByVal pDefault As IntPtr) As Integer
    Public Declare Function ClosePrinter Lib "winspool.drv" (ByVal hPrinter As Integer) As Integer

    ''' <summary>
    ''' Because lpBuf1 is ByRef Byte, passing the first element of a byte array hands over that
    ''' array's memory, while lpBuf2 is marshalled as an ANSI string pointer.
    ''' </summary>
    Public Declare Function SHInvokePrinterCommand Lib "Shell32.dll" Alias "SHInvokePrinterCommandA" (ByVal hwnd As Integer, ByVal uAction As Integer, ByRef lpBuf1 As Byte, <MarshalAs(UnmanagedType.LPStr)> ByVal lpBuf2 As String, ByVal fModal As Integer) As Integer

    ''' <summary>
    ''' Because pOutput is ByRef Short, passing the first element of an array gives the function a
    ''' buffer to fill for the capability requested, such as DC_PAPERNAMES.
    ''' </summary>
    Public Declare Function DeviceCapabilities Lib "winspool.drv" Alias "DeviceCapabilitiesA" (ByVal pDevice As String, ByVal pPort As String, ByVal fwCapability As Integer, ByRef pOutput As Short, ByVal pDevMode As IntPtr) As Integer
	''' <summary>
	''' Copies Length bytes from the given Source element into Destination without bounds checks, so
	''' both arrays must hold at least Length bytes from those elements.
	''' </summary>
	Public Declare Sub MoveMemory Lib "kernel32.dll"  Alias "RtlMoveMemory"(ByRef Destination As Byte, ByRef Source As Byte, ByVal Length As Integer)
End Module
