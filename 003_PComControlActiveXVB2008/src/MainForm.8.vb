' Handles the form's port-settings option pair, the result display, the cancel timer and the
' communication control's event callback. Choosing the first OpComSet option copies the settings
' combos and buffer text boxes into the PCCAx1 control's properties. Choosing the second copies
' the control's current properties back by selecting the matching combo items. DisplayResult and
' RetMsgInitialize write and reset the RetVal label, and SetCancelTimer starts CancelTimer from a
' text box value. The pcxCommEvent handler switches MainSSTab and then either shows a message,
' runs one of the receive click handlers, or closes the port through ClosePort_Click, depending on
' the event code.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports VB6 = Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form
	
	Private Sub OpComSet_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpComSet.CheckedChanged
        ' eventSender is an Object, so Checked is resolved late under Option Strict Off; the
        ' option being unchecked also raises this event and is ignored here.
        If eventSender.Checked Then
            ' GetIndex gives the option's position in the OpComSet control array, and that
            ' position picks the direction of the copy below.
            Dim Index As Short = OpComSet.GetIndex(eventSender)

            Select Case Index
                Case 0
                    'Call pcxOpenPort()Parameter Setting.
                    With PCCAx1
                        ' CInt raises an exception when the text is empty or not numeric, which
                        ' stops the remaining assignments; the buffer sizes use the same
                        ' conversion.
                        .PortNo = CInt(CmbPortNo.Text)
                        .BaudRate = CInt(CmbBaudRate.Text)
                        .DataBit = CmbDataBit.Text
                        ' Only the first character of the parity item is stored, and the read-back
                        ' branch compares that same first character, so parity items must differ
                        ' in their first letter.
                        .Parity = Microsoft.VisualBasic.Left(CmbParity.Text, 1)
                        .DSRCheck = CmbDSRCheck.Text
                        .CTSCheck = CmbCTSCheck.Text
                        .TXBufferSize = CInt(TxtTXBufferSize.Text)
                        .RXBufferSize = CInt(TxtRXBufferSize.Text)
                    End With
                    'Set Transparency Label.
                    If FormLoadFlag = True Then
                        ' While the form is loading, the labels keep the normal text colour.
                        ' Afterwards they turn &H8080FF, and because OLE colours are stored as
                        ' blue-green-red, that is red FF, green 80, blue 80, a light red.
                        ColorCode = ColorTranslator.ToOle(System.Drawing.SystemColors.ControlText)
                    Else
                        ColorCode = &H8080FF
                    End If
                    Label(0).ForeColor = ColorTranslator.FromOle(CInt(ColorCode))
                    Label(1).ForeColor = ColorTranslator.FromOle(CInt(ColorCode))
                Case 1
                    'Call pcxGetPortInfo.
                    Dim Count As Short

                    ' Each loop selects the first item whose value equals the control's property;
                    ' if none matches, the combo keeps its previous selection.
                    For Count = 0 To CmbPortNo.Items.Count - 1
                        ' Val reads the leading number of the item text, so an item of 9600
                        ' compares as the number 9600 with the property.
                        If Val(VB6.GetItemString(CmbPortNo, Count)) = PCCAx1.PortNo Then
                            CmbPortNo.SelectedIndex = Count
                            Exit For
                        End If
                    Next

                    For Count = 0 To CmbBaudRate.Items.Count - 1
                        If Val(VB6.GetItemString(CmbBaudRate, Count)) = PCCAx1.BaudRate Then
                            CmbBaudRate.SelectedIndex = Count
                            Exit For
                        End If
                    Next Count

                    For Count = 0 To CmbDataBit.Items.Count - 1
                        If Val(VB6.GetItemString(CmbDataBit, Count)) = CDbl(PCCAx1.DataBit) Then
                            CmbDataBit.SelectedIndex = Count
                            Exit For
                        End If
                    Next Count

                    For Count = 0 To CmbParity.Items.Count - 1
                        If Microsoft.VisualBasic.Left(VB6.GetItemString(CmbParity, Count), 1) = PCCAx1.Parity Then
                            CmbParity.SelectedIndex = Count
                            Exit For
                        End If
                    Next Count

                    For Count = 0 To CmbDSRCheck.Items.Count - 1
                        ' DSR and CTS items are compared as whole strings, unlike parity.
                        If VB6.GetItemString(CmbDSRCheck, Count) = PCCAx1.DSRCheck Then
                            CmbDSRCheck.SelectedIndex = Count
                            Exit For
                        End If
                    Next Count

                    For Count = 0 To CmbCTSCheck.Items.Count - 1
                        If VB6.GetItemString(CmbCTSCheck, Count) = PCCAx1.CTSCheck Then
                            CmbCTSCheck.SelectedIndex = Count
                            Exit For
                        End If
                    Next Count

                    TxtTXBufferSize.Text = CStr(PCCAx1.TXBufferSize)
                    TxtRXBufferSize.Text = CStr(PCCAx1.RXBufferSize)
                    'Set Transparency Label.
                    If FormLoadFlag = True Then
                        ColorCode = ColorTranslator.ToOle(System.Drawing.SystemColors.ControlText)
                    Else
                        ' &HC000 is green C0 with no red or blue, which sets read-back settings
                        ' apart from the light red used by the other option.
                        ColorCode = &HC000
                    End If
                    Label(0).ForeColor = ColorTranslator.FromOle(CInt(ColorCode))
                    Label(1).ForeColor = ColorTranslator.FromOle(CInt(ColorCode))
            End Select
        End If
    End Sub
	
	Public Sub DisplayResult(ByVal ret As Short, Optional ByRef MethodName As String = "")
		'DisplayResult
		If MethodName <> "" Then
            ' The doubled quotes put literal quote marks round the name, so a MethodName of
            ' pcxOpenPort shows as ReturnValue: "pcxOpenPort".
            LbRetValue.Text = "ReturnValue: """ & MethodName & """"
        Else
            LbRetValue.Text = "ReturnValue:"
		End If
		'Setting
		RetVal.Text = CStr(ret)
	End Sub
	
	Public Sub RetMsgInitialize()
		'Setting
		RetVal.Text = ""
		RetMsg.Text = ""
		'Transparency
        RetVal.BackColor = ColorTranslator.FromOle(&HFFFFFF)
        ' &HFFFFFF is white in either colour order, so both boxes return to a white background.
        RetMsg.BackColor = ColorTranslator.FromOle(&HFFFFFF)
	End Sub
	
	''' <summary>
	''' Val gives 0 for empty or non-numeric text, and a Windows Forms Timer rejects an interval
	''' below 1 millisecond, so such a value leaves the timer off, as 0 did for a VB6 Timer.
	''' </summary>
	Public Sub SetCancelTimer()
		'Setting Cancel Timer.
		If CInt(Val(TxtCancelTimer.Text)) < 1 Then Exit Sub
		' CInt rounds the Val result, so text of 2.7 becomes 3 and text such as 250ms becomes 250
		' milliseconds.
		CancelTimer.Interval = CInt(Val(TxtCancelTimer.Text))
		CancelTimer.Enabled = True ' The Beginning of Time.
	End Sub
	
	Private Function NullTrim(ByRef strBuf As String) As String
		Dim NullPosition As Integer
        ' Appending Chr(0) means InStr always finds a match. For "ABC" & Chr(0) & "x" it returns
        ' 4, and Left keeps "ABC". Text with no null returns its length plus one, so the whole
        ' string is kept, and empty input gives an empty result.
        NullPosition = InStr(1, strBuf & Chr(0), Chr(0))
        NullTrim = Microsoft.VisualBasic.Left(strBuf, NullPosition - 1)
    End Function
	
    Private Sub PCCAx1_pcxCommEvent(ByVal sender As System.Object, ByVal e As AxPCCAXLib._DPCCAxEvents_pcxCommEventEvent) Handles PCCAx1.pcxCommEvent
		
		' Tab 4 is chosen for every event first; the RXCHAR choices below then move to tab 3, 2 or
		' 1 before calling their receive handler.
		MainSSTab.SelectedIndex = 4
		' Cases compare e.lEvent for equality, so a value combining several event bits, such as 3
		' for RXCHAR plus TXEMPTY, matches no case, and only the tab change happens.
		Select Case e.lEvent
			Case EVT_PCX_RXCHAR
				' The checked OpEVT_RXCHAR_Return button decides the reaction to received data.
				' Index 0 shows a message, 1 and 2 read data on tab 3, 3 reads a binary report on
				' tab 2, 4 reads binary data on tab 1. With none checked, nothing else happens.
				If OpEVT_RXCHAR_Return(0).Checked = True Then
                    MsgBox("EVT_PCX_RXCHAR", MsgBoxStyle.OkOnly, "pcxCommEvent")
                ElseIf OpEVT_RXCHAR_Return(1).Checked = True Then
                    MainSSTab.SelectedIndex = 3
                    ReceiveData_Click(ReceiveData, New System.EventArgs())
                ElseIf OpEVT_RXCHAR_Return(2).Checked = True Then
                    MainSSTab.SelectedIndex = 3
                    ReceiveDataHF_Click(ReceiveDataHF, New System.EventArgs())
                ElseIf OpEVT_RXCHAR_Return(3).Checked = True Then
                    MainSSTab.SelectedIndex = 2
                    ReceiveBinaryReport_Click(ReceiveBinaryReport, New System.EventArgs())
                ElseIf OpEVT_RXCHAR_Return(4).Checked = True Then
                    MainSSTab.SelectedIndex = 1
                    ReceiveBinaryData_Click(ReceiveBinaryData, New System.EventArgs())
                End If
            Case EVT_PCX_TXEMPTY
                MsgBox("EVT_PCX_TXEMPTY", MsgBoxStyle.OkOnly, "pcxCommEvent")
            Case EVT_PCX_ERR_BUFFER_OVERFLOW
                MsgBox("EVT_PCX_ERR_BUFFER_OVERFLOW", MsgBoxStyle.OkOnly, "pcxCommEvent")
            Case EVT_PCX_CTS
                MsgBox("EVT_PCX_CTS", MsgBoxStyle.OkOnly, "pcxCommEvent")
            Case EVT_PCX_DSR
                ' The port is closed before the message box appears, so it is already closed while
                ' the box waits for the user; BREAK below does the same.
                ClosePort_Click(ClosePort, New System.EventArgs())
                MsgBox("EVT_PCX_DSR with pcxClosePort Execute", MsgBoxStyle.OkOnly, "pcxCommEvent")
            Case EVT_PCX_RLSD
                MsgBox("EVT_PCX_RLSD", MsgBoxStyle.OkOnly, "pcxCommEvent")
            Case EVT_PCX_BREAK
                ClosePort_Click(ClosePort, New System.EventArgs())
                MsgBox("EVT_PCX_BREAK with pcxClosePort Execute", MsgBoxStyle.OkOnly, "pcxCommEvent")
            Case EVT_PCX_RING
                MsgBox("EVT_PCX_RING", MsgBoxStyle.OkOnly, "pcxCommEvent")
            Case EVT_PCX_ERR_FRAME
                MsgBox("EVT_PCX_ERR_FRAME", MsgBoxStyle.OkOnly, "pcxCommEvent")
            Case EVT_PCX_ERR_OVERRUN
                MsgBox("EVT_PCX_ERR_OVERRUN", MsgBoxStyle.OkOnly, "pcxCommEvent")
            Case EVT_PCX_ERR_PARITY
                MsgBox("EVT_PCX_ERR_PARITY", MsgBoxStyle.OkOnly, "pcxCommEvent")
        End Select
		
    End Sub

    Private Sub _Frame_1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _Frame_1.Enter

    End Sub
End Class
