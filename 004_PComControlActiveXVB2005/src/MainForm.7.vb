' Copies serial port settings between the form's combo boxes and text boxes and the PCCAx1 ActiveX
' control, shows method return values, starts a cancel timer and reacts to communication events
' from the control. The OpComSet option buttons choose the direction: index 0 writes the form's
' values into the control, and index 1 reads the control's properties back and selects matching
' list entries. Label(0) and Label(1) change colour to show which direction ran last, unless
' FormLoadFlag is set. The pcxCommEvent handler switches tabs and either shows a message box or
' calls existing button click handlers, depending on which option button is checked. Option Strict
' Off allows the late-bound eventSender.Checked and the implicit text-to-number conversions used
' throughout.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic.Compatibility.VB6
Partial Friend Class MainForm
	Inherits System.Windows.Forms.Form

	'function implementation
	Private Sub OpComSet_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles OpComSet.CheckedChanged
        ' Loop counter reused by every search loop in the Get branch.
        Dim SelectItemIndex As Short

        ' CheckedChanged also fires for the button that loses its check, so only the newly checked
        ' button runs a branch; without this, one click could run both Set and Get.
        If eventSender.Checked Then
            ' GetIndex returns the sender's position in the compatibility control array, which
            ' picks Set (0) or Get (1).
            Dim index As Short = OpComSet.GetIndex(eventSender)
            Select Case index
                Case 0  ''Set Method
                    ' Each text value is converted implicitly to the property's type when it is
                    ' assigned.
                    With PCCAx1
                        'Port No
                        .PortNo = CmbPortNo.Text
                        'Baud Rate
                        .BaudRate = CmbBaudRate.Text
                        'Data Bit
                        .DataBit = CmbDataBit.Text
                        'Parity
                        .Parity = Strings.Left(CmbParity.Text, 1)
                        'DSR Check
                        .DSRCheck = CmbDSRCheck.Text
                        'CTS Check
                        .CTSCheck = CmbCTSCheck.Text
                        'TX Buffer Size
                        .TXBufferSize = TxtTXBufferSize.Text
                        'RX Buffer Size
                        .RXBufferSize = TxtRXBufferSize.Text

                        ' While FormLoadFlag is true, the labels keep the normal text colour, so
                        ' settings applied during loading are not highlighted.
                        If FormLoadFlag Then
                            ColorCode = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.ControlText)
                        Else
                            ' OLE colours keep red in the low byte, so &H8080FF is a light red,
                            ' which marks a Set; the Get branch uses &HC000, a green.
                            ColorCode = &H8080FF
                        End If
                        Label(0).ForeColor = System.Drawing.ColorTranslator.FromOle(ColorCode)
                        Label(1).ForeColor = System.Drawing.ColorTranslator.FromOle(ColorCode)
                    End With
                Case 1  ''Get Method
                    With PCCAx1
                        'Port No
                        For SelectItemIndex = 0 To CmbPortNo.Items.Count - 1
                            ' Val reads the leading number of the item text. The first item equal
                            ' to the control's value is selected. If nothing matches, the previous
                            ' selection stays.
                            If Val(GetItemString(CmbPortNo, SelectItemIndex)) = .PortNo Then
                                CmbPortNo.SelectedIndex() = SelectItemIndex
                                Exit For
                            End If
                        Next SelectItemIndex

                        'Baud Rate
                        For SelectItemIndex = 0 To CmbBaudRate.Items.Count - 1
                            If Val(GetItemString(CmbBaudRate, SelectItemIndex)) = .BaudRate Then
                                CmbBaudRate.SelectedIndex() = SelectItemIndex
                                Exit For
                            End If
                        Next SelectItemIndex

                        'Data Bit
                        For SelectItemIndex = 0 To CmbDataBit.Items.Count - 1
                            If Val(GetItemString(CmbDataBit, SelectItemIndex)) = .DataBit Then
                                CmbDataBit.SelectedIndex() = SelectItemIndex
                                Exit For
                            End If
                        Next SelectItemIndex

                        'Parity
                        For SelectItemIndex = 0 To CmbParity.Items.Count - 1
                            ' Compares first characters only, the reverse of how the Set branch
                            ' sends parity.
                            If Strings.Left(GetItemString(CmbParity, SelectItemIndex), 1) = .Parity Then
                                CmbParity.SelectedIndex() = SelectItemIndex
                                Exit For
                            End If
                        Next SelectItemIndex

                        'DSR Check
                        For SelectItemIndex = 0 To CmbDSRCheck.Items.Count - 1
                            ' DSR and CTS entries are compared as whole text with the property
                            ' value, not numerically.
                            If GetItemString(CmbDSRCheck, SelectItemIndex) = .DSRCheck Then
                                CmbDSRCheck.SelectedIndex() = SelectItemIndex
                                Exit For
                            End If
                        Next SelectItemIndex

                        'CTS Check
                        For SelectItemIndex = 0 To CmbCTSCheck.Items.Count - 1
                            If GetItemString(CmbCTSCheck, SelectItemIndex) = .CTSCheck Then
                                CmbCTSCheck.SelectedIndex() = SelectItemIndex
                                Exit For
                            End If
                        Next SelectItemIndex

                        'TX Buffer Size
                        TxtTXBufferSize.Text = .TXBufferSize
                        'RX Buffer Size
                        TxtRXBufferSize.Text = .RXBufferSize

                        If FormLoadFlag Then
                            ColorCode = System.Drawing.ColorTranslator.ToOle(System.Drawing.SystemColors.ControlText)
                        Else
                            ColorCode = &HC000
                        End If
                        Label(0).ForeColor = System.Drawing.ColorTranslator.FromOle(ColorCode)
                        Label(1).ForeColor = System.Drawing.ColorTranslator.FromOle(ColorCode)
                    End With
            End Select
        End If
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    '
    ' Display a return value of a method.
    '
    '///////////////////////////////////////////////////////////////////////////////
    Public Sub DisplayResult(ByVal ret As Short, Optional ByRef MethodName As String = "")
        ' An empty MethodName, the default, gives a bare caption. For example, "OpenPort" gives:
        ' ReturnValue: "OpenPort".
        If MethodName <> "" Then
            LbRetValue.Text = "ReturnValue: """ & MethodName & """"
        Else
            LbRetValue.Text = "ReturnValue:"
        End If
        ' The Short result is converted implicitly to text.
        RetVal.Text = ret
    End Sub

    '///////////////////////////////////////////////////////////////////////////////
    '
    ' Initialize the display of a return value,Return Message.
    '
    '///////////////////////////////////////////////////////////////////////////////
    Public Sub RetMsgInitialize()

        RetVal.Text = ""
        RetMsg.Text = ""
        ' &HFFFFFF is white, which clears any highlight colour set earlier on these boxes.
        RetVal.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
        RetMsg.BackColor = System.Drawing.ColorTranslator.FromOle(&HFFFFFF)
    End Sub
    '///////////////////////////////////////////////////////////////////////////////
    '
    ' Set a cancel timer time.
    '
    '////////////////////////////////////////////////////////////////////////////////
    Public Sub SetCancelTimer()

        ' Val returns 0 for empty or non-numeric text, and a Windows Forms Timer rejects an
        ' Interval below 1 with ArgumentOutOfRangeException, so such a value leaves the timer off,
        ' as 0 did for a VB6 Timer. The value is in milliseconds.
        If CInt(Val(TxtCancelTimer.Text)) < 1 Then Exit Sub
        ' Val returns a Double that is converted implicitly to the Integer Interval; for example,
        ' "2000" gives 2000 ms.
        CancelTimer.Interval = Val(TxtCancelTimer.Text)
        CancelTimer.Enabled = True
    End Sub
    Private Function NullTrim(ByRef strBuf As String) As String
        ' Appending vbNullChar means InStr always finds a null. For "AB" & vbNullChar & "xx",
        ' InStr gives 3 and Left keeps "AB". With no null in "AB", InStr finds the appended one at
        ' 3, so the whole string is kept.
        NullTrim = Strings.Left(strBuf, InStr(1, strBuf & vbNullChar, vbNullChar) - 1)
    End Function


    '/////////////////////////////////////////////////////////////////////////////////
    '
    ' Define an "OnPcxCommEvent" event handler.
    '
    '///////////////////////////////////////////////////////////////////////////////////
    Private Sub PCCAx1_pcxCommEvent(ByVal sender As System.Object, ByVal e As AxPCCAXLib._DPCCAxEvents_pcxCommEventEvent) Handles PCCAx1.pcxCommEvent
        ' Shows the event tab first. The RXCHAR branches may then move to another tab before
        ' calling a handler.
        MainSSTab.SelectedIndex = 4 'EventTab

        ' Event codes that match no Case only leave the tab switched.
        Select Case e.lEvent
            'OnpcxCommEvent EVT_PCX_RXCHAR
            Case EVT_PCX_RXCHAR
                ' The checked OpEVT_RXCHAR_Return button decides the reaction to received
                ' characters. If none is checked, nothing further happens.
                If OpEVT_RXCHAR_Return(0).Checked Then  'EVT_PCX_RXCHAR
                    MsgBox("EVT_PCX_RXCHAR", MsgBoxStyle.OKOnly, "pcxCommEvent")
                ElseIf OpEVT_RXCHAR_Return(1).Checked Then  'ReceiveData
                    MainSSTab.SelectedIndex = 3 'FunctionTab
                    ' Call “Receive Data” btn.
                    ReceiveData_Click(Me.ReceiveData, New System.EventArgs())

                ElseIf OpEVT_RXCHAR_Return(2).Checked Then  'ReceiveDataHF
                    MainSSTab.SelectedIndex = 3 'FunctionTab
                    ' Call “Receive Data HF”btn.
                    ReceiveDataHF_Click(Me.ReceiveDataHF, New System.EventArgs())

                ElseIf OpEVT_RXCHAR_Return(3).Checked Then  'ReceiveBinaryReport
                    MainSSTab.SelectedIndex = 2 'ReportTab
                    'Call “Receive Binary Report” btn.
                    ReceiveBinaryReport_Click(Me.ReceiveBinaryReport, New System.EventArgs())

                ElseIf OpEVT_RXCHAR_Return(4).Checked Then  'ReceiveBinaryData
                    MainSSTab.SelectedIndex = 1 'DataTab
                    'Call “Receive Binary Data”btn.
                    ReceiveBinaryData_Click(Me.ReceiveBinaryData, New System.EventArgs())

                End If
            'OnpcxCommEvent EVT_PCX_TXEMPTY
            Case EVT_PCX_TXEMPTY
                ' These notification cases only report the event; the port stays open.
                MsgBox("EVT_PCX_TXEMPTY", MsgBoxStyle.OKOnly, "pcxCommEvent")
            'OnpcxCommEvent EVT_PCX_ERR_BUFFER_OVERFLOW
            Case EVT_PCX_ERR_BUFFER_OVERFLOW
                MsgBox("EVT_PCX_ERR_BUFFER_OVERFLOW", MsgBoxStyle.OKOnly, "pcxCommEvent")
            'OnpcxCommEvent EVT_PCX_CTS
            Case EVT_PCX_CTS
                MsgBox("EVT_PCX_CTS", MsgBoxStyle.OKOnly, "pcxCommEvent")
            'OnpcxCommEvent EVT_PCX_DSR
            Case EVT_PCX_DSR
                'When EVT_PCX_DSR is return , PCCAx Control call Close Method.
                ClosePort_Click(Me.ClosePort, New System.EventArgs())
                MsgBox("EVT_PCX_DSR with pcxClosePort Execute", MsgBoxStyle.OKOnly, "pcxCommEvent")
            'OnpcxCommEvent EVT_PCX_RLSD
            Case EVT_PCX_RLSD
                MsgBox("EVT_PCX_RLSD", MsgBoxStyle.OKOnly, "pcxCommEvent")
            'OnpcxCommEvent EVT_PCX_BREAK
            Case EVT_PCX_BREAK
                'When EVT_PCX_Break is return , PCCAx Control call Close Method.
                ClosePort_Click(Me.ClosePort, New System.EventArgs())
                MsgBox("EVT_PCX_BREAK with pcxClosePort Execute", MsgBoxStyle.OKOnly, "pcxCommEvent")
            'OnpcxCommEvent EVT_PCX_RING
            Case EVT_PCX_RING
                MsgBox("EVT_PCX_RING", MsgBoxStyle.OKOnly, "pcxCommEvent")
            'OnpcxCommEvent EVT_PCX_ERR_FRAME
            Case EVT_PCX_ERR_FRAME
                MsgBox("EVT_PCX_ERR_FRAME", MsgBoxStyle.OKOnly, "pcxCommEvent")
            'OnpcxCommEvent EVT_PCX_ERR_OVERRUN
            Case EVT_PCX_ERR_OVERRUN
                MsgBox("EVT_PCX_ERR_OVERRUN", MsgBoxStyle.OKOnly, "pcxCommEvent")
            'OnpcxCommEvent EVT_PCX_ERR_PARITY
            Case EVT_PCX_ERR_PARITY
                MsgBox("EVT_PCX_ERR_PARITY", MsgBoxStyle.OKOnly, "pcxCommEvent")
        End Select
    End Sub

    ''' <summary>
    ''' Empty handler: entering the frame does nothing.
    ''' </summary>
    Private Sub _Frame_1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _Frame_1.Enter

    End Sub
End Class
