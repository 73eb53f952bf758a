' Stand-in for the VB6 module members of the VB6 compatibility library, which is not to be had
' under Mono: only what the upgraded forms call.
Public Module Support

    Private Function TwipsPerPixelX() As Double
        Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
            Return 1440 / g.DpiX
        End Using
    End Function

    Private Function TwipsPerPixelY() As Double
        Using g As Graphics = Graphics.FromHwnd(IntPtr.Zero)
            Return 1440 / g.DpiY
        End Using
    End Function

    Public Function TwipsToPixelsX(ByVal X As Double) As Double
        Return X / TwipsPerPixelX()
    End Function

    Public Function TwipsToPixelsY(ByVal Y As Double) As Double
        Return Y / TwipsPerPixelY()
    End Function

    Public Function GetItemString(ByVal LB As ComboBox, ByVal Index As Integer) As String
        Return LB.GetItemText(LB.Items(Index))
    End Function
End Module
