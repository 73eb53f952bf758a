Partial Friend Class MainForm
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        '_LbGetCommStatus_2
        '
        Me._LbGetCommStatus_2.Size = New System.Drawing.Size(88, 15)
        Me._LbGetCommStatus_2.TabIndex = 51
        Me._LbGetCommStatus_2.Text = "0 = RLSD_OFF"
        '
        '_LbGetCommStatus_1
        '
        Me._LbGetCommStatus_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LbGetCommStatus_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._LbGetCommStatus_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LbGetCommStatus_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LbGetCommStatus.SetIndex(Me._LbGetCommStatus_1, CType(1, Short))
        Me._LbGetCommStatus_1.Location = New System.Drawing.Point(296, 48)
        Me._LbGetCommStatus_1.Name = "_LbGetCommStatus_1"
        Me._LbGetCommStatus_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LbGetCommStatus_1.Size = New System.Drawing.Size(88, 15)
        Me._LbGetCommStatus_1.TabIndex = 50
        Me._LbGetCommStatus_1.Text = "0 = CTS_OFF"
        '
        '_LbGetCommStatus_0
        '
        Me._LbGetCommStatus_0.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me._LbGetCommStatus_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._LbGetCommStatus_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._LbGetCommStatus_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LbGetCommStatus.SetIndex(Me._LbGetCommStatus_0, CType(0, Short))
        Me._LbGetCommStatus_0.Location = New System.Drawing.Point(296, 32)
        Me._LbGetCommStatus_0.Name = "_LbGetCommStatus_0"
        Me._LbGetCommStatus_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._LbGetCommStatus_0.Size = New System.Drawing.Size(88, 15)
        Me._LbGetCommStatus_0.TabIndex = 49
        Me._LbGetCommStatus_0.Text = "0 = DSR_OFF"
        '
        '_Label_3
        '
        Me._Label_3.AutoSize = True
        Me._Label_3.BackColor = System.Drawing.SystemColors.Control
        Me._Label_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_3.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_3, CType(3, Short))
        Me._Label_3.Location = New System.Drawing.Point(6, 38)
        Me._Label_3.Name = "_Label_3"
        Me._Label_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_3.Size = New System.Drawing.Size(125, 11)
        Me._Label_3.TabIndex = 47
        Me._Label_3.Text = "ResponseTimer                 ms"
        '
        '_Label_2
        '
        Me._Label_2.AutoSize = True
        Me._Label_2.BackColor = System.Drawing.SystemColors.Control
        Me._Label_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_2.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_2, CType(2, Short))
        Me._Label_2.Location = New System.Drawing.Point(6, 18)
        Me._Label_2.Name = "_Label_2"
        Me._Label_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_2.Size = New System.Drawing.Size(102, 11)
        Me._Label_2.TabIndex = 46
        Me._Label_2.Text = "ACKTimer                 ms"
        '
        '_FrameOpen_0
        '
        Me._FrameOpen_0.BackColor = System.Drawing.SystemColors.Control
        Me._FrameOpen_0.Controls.AddRange(New System.Windows.Forms.Control() {Me._OpComSet_1, Me._OpComSet_0, Me.TxtRXBufferSize, Me.TxtTXBufferSize, Me.CmbPortNo, Me.CmbBaudRate, Me.CmbDataBit, Me.CmbParity, Me.CmbDSRCheck, Me.CmbCTSCheck, Me._Label_1, Me._Label_0})
        Me._FrameOpen_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._FrameOpen_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FrameOpen.SetIndex(Me._FrameOpen_0, CType(0, Short))
        Me._FrameOpen_0.Location = New System.Drawing.Point(116, 44)
        Me._FrameOpen_0.Name = "_FrameOpen_0"
        Me._FrameOpen_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._FrameOpen_0.Size = New System.Drawing.Size(287, 87)
        Me._FrameOpen_0.TabIndex = 42
        Me._FrameOpen_0.TabStop = False
        Me._FrameOpen_0.Text = "Com Setting"
        '
        '_OpComSet_1
        '
        Me._OpComSet_1.BackColor = System.Drawing.SystemColors.Control
        Me._OpComSet_1.Checked = True
        Me._OpComSet_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._OpComSet_1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._OpComSet_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.OpComSet.SetIndex(Me._OpComSet_1, CType(1, Short))
        Me._OpComSet_1.Location = New System.Drawing.Point(4, 48)
        Me._OpComSet_1.Name = "_OpComSet_1"
        Me._OpComSet_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OpComSet_1.Size = New System.Drawing.Size(52, 19)
        Me._OpComSet_1.TabIndex = 4
        Me._OpComSet_1.TabStop = True
        Me._OpComSet_1.Text = "Read"
        '
        '_OpComSet_0
        '
        Me._OpComSet_0.BackColor = System.Drawing.SystemColors.Control
        Me._OpComSet_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._OpComSet_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._OpComSet_0.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.OpComSet.SetIndex(Me._OpComSet_0, CType(0, Short))
        Me._OpComSet_0.Location = New System.Drawing.Point(4, 24)
        Me._OpComSet_0.Name = "_OpComSet_0"
        Me._OpComSet_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._OpComSet_0.Size = New System.Drawing.Size(44, 19)
        Me._OpComSet_0.TabIndex = 5
        Me._OpComSet_0.TabStop = True
        Me._OpComSet_0.Text = "Set"
        '
        'TxtRXBufferSize
        '
        Me.TxtRXBufferSize.AcceptsReturn = True
        Me.TxtRXBufferSize.AutoSize = False
        Me.TxtRXBufferSize.BackColor = System.Drawing.SystemColors.Window
        Me.TxtRXBufferSize.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtRXBufferSize.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRXBufferSize.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtRXBufferSize.Location = New System.Drawing.Point(222, 60)
        Me.TxtRXBufferSize.MaxLength = 0
        Me.TxtRXBufferSize.Name = "TxtRXBufferSize"
        Me.TxtRXBufferSize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtRXBufferSize.Size = New System.Drawing.Size(49, 21)
        Me.TxtRXBufferSize.TabIndex = 13
        Me.TxtRXBufferSize.Text = "RX2048"
        Me.TxtRXBufferSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtTXBufferSize
        '
        Me.TxtTXBufferSize.AcceptsReturn = True
        Me.TxtTXBufferSize.AutoSize = False
        Me.TxtTXBufferSize.BackColor = System.Drawing.SystemColors.Window
        Me.TxtTXBufferSize.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtTXBufferSize.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTXBufferSize.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtTXBufferSize.Location = New System.Drawing.Point(164, 60)
        Me.TxtTXBufferSize.MaxLength = 0
        Me.TxtTXBufferSize.Name = "TxtTXBufferSize"
        Me.TxtTXBufferSize.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtTXBufferSize.Size = New System.Drawing.Size(49, 21)
        Me.TxtTXBufferSize.TabIndex = 12
        Me.TxtTXBufferSize.Text = "TX2048"
        Me.TxtTXBufferSize.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CmbPortNo
        '
        Me.CmbPortNo.BackColor = System.Drawing.SystemColors.Window
        Me.CmbPortNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbPortNo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPortNo.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbPortNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbPortNo.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43", "44", "45", "46", "47", "48", "49", "50", "51", "52", "53", "54", "55", "56", "57", "58", "59", "60", "61", "62", "63", "64", "65", "66", "67", "68", "69", "70", "71", "72", "73", "74", "75", "76", "77", "78", "79", "80", "81", "82", "83", "84", "85", "86", "87", "88", "89", "90", "91", "92", "93", "94", "95", "96", "97", "98", "99", "100", "101", "102", "103", "104", "105", "106", "107", "108", "109", "110", "111", "112", "113", "114", "115", "116", "117", "118", "119", "120", "121", "122", "123", "124", "125", "126", "127", "128", "129", "130", "131", "132", "133", "134", "135", "136", "137", "138", "139", "140", "141", "142", "143", "144", "145", "146", "147", "148", "149", "150", "151", "152", "153", "154", "155", "156", "157", "158", "159", "160", "161", "162", "163", "164", "165", "166", "167", "168", "169", "170", "171", "172", "173", "174", "175", "176", "177", "178", "179", "180", "181", "182", "183", "184", "185", "186", "187", "188", "189", "190", "191", "192", "193", "194", "195", "196", "197", "198", "199", "200", "201", "202", "203", "204", "205", "206", "207", "208", "209", "210", "211", "212", "213", "214", "215", "216", "217", "218", "219", "220", "221", "222", "223", "224", "225", "226", "227", "228", "229", "230", "231", "232", "233", "234", "235", "236", "237", "238", "239", "240", "241", "242", "243", "244", "245", "246", "247", "248", "249", "250", "251", "252", "253", "254", "255", "256"})
        Me.CmbPortNo.Location = New System.Drawing.Point(54, 26)
        Me.CmbPortNo.Name = "CmbPortNo"
        Me.CmbPortNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbPortNo.Size = New System.Drawing.Size(46, 22)
        Me.CmbPortNo.TabIndex = 6
        '
        'CmbBaudRate
        '
        Me.CmbBaudRate.BackColor = System.Drawing.SystemColors.Window
        Me.CmbBaudRate.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbBaudRate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBaudRate.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbBaudRate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbBaudRate.Items.AddRange(New Object() {"1200", "2400", "4800", "9600", "19200", "38400", "57600", "115200"})
        Me.CmbBaudRate.Location = New System.Drawing.Point(98, 26)
        Me.CmbBaudRate.Name = "CmbBaudRate"
        Me.CmbBaudRate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbBaudRate.Size = New System.Drawing.Size(62, 22)
        Me.CmbBaudRate.TabIndex = 7
        '
        'CmbDataBit
        '
        Me.CmbDataBit.BackColor = System.Drawing.SystemColors.Window
        Me.CmbDataBit.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbDataBit.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbDataBit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbDataBit.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbDataBit.Items.AddRange(New Object() {"7", "8"})
        Me.CmbDataBit.Location = New System.Drawing.Point(160, 26)
        Me.CmbDataBit.Name = "CmbDataBit"
        Me.CmbDataBit.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbDataBit.Size = New System.Drawing.Size(32, 22)
        Me.CmbDataBit.TabIndex = 8
        '
        'CmbParity
        '
        Me.CmbParity.BackColor = System.Drawing.SystemColors.Window
        Me.CmbParity.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbParity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbParity.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbParity.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbParity.Items.AddRange(New Object() {"N：None", "E：Even", "O：Odd"})
        Me.CmbParity.Location = New System.Drawing.Point(192, 26)
        Me.CmbParity.Name = "CmbParity"
        Me.CmbParity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbParity.Size = New System.Drawing.Size(87, 22)
        Me.CmbParity.TabIndex = 9
        '
        'CmbDSRCheck
        '
        Me.CmbDSRCheck.BackColor = System.Drawing.SystemColors.Window
        Me.CmbDSRCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbDSRCheck.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbDSRCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbDSRCheck.Items.AddRange(New Object() {"True", "False"})
        Me.CmbDSRCheck.Location = New System.Drawing.Point(56, 60)
        Me.CmbDSRCheck.Name = "CmbDSRCheck"
        Me.CmbDSRCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbDSRCheck.Size = New System.Drawing.Size(51, 22)
        Me.CmbDSRCheck.TabIndex = 10
        Me.CmbDSRCheck.Text = "False"
        '
        'CmbCTSCheck
        '
        Me.CmbCTSCheck.BackColor = System.Drawing.SystemColors.Window
        Me.CmbCTSCheck.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmbCTSCheck.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCTSCheck.ForeColor = System.Drawing.SystemColors.WindowText
        Me.CmbCTSCheck.Items.AddRange(New Object() {"True", "False"})
        Me.CmbCTSCheck.Location = New System.Drawing.Point(110, 60)
        Me.CmbCTSCheck.Name = "CmbCTSCheck"
        Me.CmbCTSCheck.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmbCTSCheck.Size = New System.Drawing.Size(51, 22)
        Me.CmbCTSCheck.TabIndex = 11
        Me.CmbCTSCheck.Text = "False"
        '
        '_Label_1
        '
        Me._Label_1.AutoSize = True
        Me._Label_1.BackColor = System.Drawing.SystemColors.Control
        Me._Label_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_1.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_1, CType(1, Short))
        Me._Label_1.Location = New System.Drawing.Point(56, 50)
        Me._Label_1.Name = "_Label_1"
        Me._Label_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_1.Size = New System.Drawing.Size(222, 11)
        Me._Label_1.TabIndex = 44
        Me._Label_1.Text = "DSR_Check CTS_Check TXBufferSize RXBufferSize"
        '
        '_Label_0
        '
        Me._Label_0.AutoSize = True
        Me._Label_0.BackColor = System.Drawing.SystemColors.Control
        Me._Label_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_0, CType(0, Short))
        Me._Label_0.Location = New System.Drawing.Point(54, 14)
        Me._Label_0.Name = "_Label_0"
        Me._Label_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_0.Size = New System.Drawing.Size(187, 13)
        Me._Label_0.TabIndex = 43
        Me._Label_0.Text = "PortNo    BaudRate    DataBit  Parity"
        '
        '_Frame_0
        '
        Me._Frame_0.BackColor = System.Drawing.SystemColors.Control
        Me._Frame_0.Controls.AddRange(New System.Windows.Forms.Control() {Me.GetPortNames, Me.TxtPortNames})
        Me._Frame_0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame.SetIndex(Me._Frame_0, CType(0, Short))
        Me._Frame_0.Location = New System.Drawing.Point(4, 4)
        Me._Frame_0.Name = "_Frame_0"
        Me._Frame_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame_0.Size = New System.Drawing.Size(796, 41)
        Me._Frame_0.TabIndex = 41
        Me._Frame_0.TabStop = False
        '
        'TxtPortNames
        '
        Me.TxtPortNames.AcceptsReturn = True
        Me.TxtPortNames.AutoSize = False
        Me.TxtPortNames.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TxtPortNames.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtPortNames.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtPortNames.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtPortNames.Location = New System.Drawing.Point(118, 14)
        Me.TxtPortNames.MaxLength = 0
        Me.TxtPortNames.Name = "TxtPortNames"
        Me.TxtPortNames.ReadOnly = True
        Me.TxtPortNames.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtPortNames.Size = New System.Drawing.Size(671, 18)
        Me.TxtPortNames.TabIndex = 1
        Me.TxtPortNames.Text = ""
        '
        'MainSSTab
        '
        Me.MainSSTab.Controls.AddRange(New System.Windows.Forms.Control() {Me._MainSSTab_TabPage0, Me._MainSSTab_TabPage3, Me._MainSSTab_TabPage2, Me._MainSSTab_TabPage1, Me._MainSSTab_TabPage4, Me._MainSSTab_TabPage5})
        Me.MainSSTab.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainSSTab.ItemSize = New System.Drawing.Size(42, 18)
        Me.MainSSTab.Location = New System.Drawing.Point(6, 328)
        Me.MainSSTab.Name = "MainSSTab"
        Me.MainSSTab.SelectedIndex = 0
        Me.MainSSTab.Size = New System.Drawing.Size(793, 303)
        Me.MainSSTab.TabIndex = 32
        '
        '_MainSSTab_TabPage0
        '
        Me._MainSSTab_TabPage0.Controls.AddRange(New System.Windows.Forms.Control() {Me._Frame_5, Me._Frame_4, Me.Frame2, Me.Frame3})
        Me._MainSSTab_TabPage0.Location = New System.Drawing.Point(4, 22)
        Me._MainSSTab_TabPage0.Name = "_MainSSTab_TabPage0"
        Me._MainSSTab_TabPage0.Size = New System.Drawing.Size(785, 277)
        Me._MainSSTab_TabPage0.TabIndex = 0
        Me._MainSSTab_TabPage0.Text = "Polling Method"
        '
        '_Frame_5
        '
        Me._Frame_5.BackColor = System.Drawing.SystemColors.Control
        Me._Frame_5.Controls.AddRange(New System.Windows.Forms.Control() {Me.scrrRecMode, Me.scrrBusyTimeOut, Me.SendCommandRR, Me._Label_6})
        Me._Frame_5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame.SetIndex(Me._Frame_5, CType(5, Short))
        Me._Frame_5.Location = New System.Drawing.Point(8, 96)
        Me._Frame_5.Name = "_Frame_5"
        Me._Frame_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame_5.Size = New System.Drawing.Size(771, 53)
        Me._Frame_5.TabIndex = 60
        Me._Frame_5.TabStop = False
        Me._Frame_5.Text = "pcxSendCommandRR"
        '
        'scrrRecMode
        '
        Me.scrrRecMode.AcceptsReturn = True
        Me.scrrRecMode.AutoSize = False
        Me.scrrRecMode.BackColor = System.Drawing.SystemColors.Window
        Me.scrrRecMode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.scrrRecMode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.scrrRecMode.Location = New System.Drawing.Point(195, 23)
        Me.scrrRecMode.MaxLength = 0
        Me.scrrRecMode.Name = "scrrRecMode"
        Me.scrrRecMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.scrrRecMode.Size = New System.Drawing.Size(51, 18)
        Me.scrrRecMode.TabIndex = 38
        Me.scrrRecMode.Text = "1"
        '
        'scrrBusyTimeOut
        '
        Me.scrrBusyTimeOut.AcceptsReturn = True
        Me.scrrBusyTimeOut.AutoSize = False
        Me.scrrBusyTimeOut.BackColor = System.Drawing.SystemColors.Window
        Me.scrrBusyTimeOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.scrrBusyTimeOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.scrrBusyTimeOut.Location = New System.Drawing.Point(251, 23)
        Me.scrrBusyTimeOut.MaxLength = 0
        Me.scrrBusyTimeOut.Name = "scrrBusyTimeOut"
        Me.scrrBusyTimeOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.scrrBusyTimeOut.Size = New System.Drawing.Size(62, 18)
        Me.scrrBusyTimeOut.TabIndex = 39
        Me.scrrBusyTimeOut.Text = "5000ms"
        '
        '_Label_6
        '
        Me._Label_6.AutoSize = True
        Me._Label_6.BackColor = System.Drawing.SystemColors.Control
        Me._Label_6.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_6, CType(6, Short))
        Me._Label_6.Location = New System.Drawing.Point(198, 10)
        Me._Label_6.Name = "_Label_6"
        Me._Label_6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_6.Size = New System.Drawing.Size(130, 13)
        Me._Label_6.TabIndex = 61
        Me._Label_6.Text = "iRecMode  BusyTimeOut"
        '
        '_Frame_4
        '
        Me._Frame_4.BackColor = System.Drawing.SystemColors.Control
        Me._Frame_4.Controls.AddRange(New System.Windows.Forms.Control() {Me.TxtERR, Me.TxtCOMSTS, Me.TxtSEN, Me.TxtResDATA, Me._Label_5, Me._Label_4})
        Me._Frame_4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame.SetIndex(Me._Frame_4, CType(4, Short))
        Me._Frame_4.Location = New System.Drawing.Point(8, 8)
        Me._Frame_4.Name = "_Frame_4"
        Me._Frame_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame_4.Size = New System.Drawing.Size(769, 85)
        Me._Frame_4.TabIndex = 62
        Me._Frame_4.TabStop = False
        Me._Frame_4.Text = "Polling common Property APIs"
        '
        'TxtERR
        '
        Me.TxtERR.AcceptsReturn = True
        Me.TxtERR.AutoSize = False
        Me.TxtERR.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TxtERR.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtERR.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtERR.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtERR.Location = New System.Drawing.Point(74, 60)
        Me.TxtERR.MaxLength = 0
        Me.TxtERR.Name = "TxtERR"
        Me.TxtERR.ReadOnly = True
        Me.TxtERR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtERR.Size = New System.Drawing.Size(67, 21)
        Me.TxtERR.TabIndex = 35
        Me.TxtERR.Text = "SEN"
        '
        'TxtCOMSTS
        '
        Me.TxtCOMSTS.AcceptsReturn = True
        Me.TxtCOMSTS.AutoSize = False
        Me.TxtCOMSTS.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TxtCOMSTS.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtCOMSTS.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtCOMSTS.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtCOMSTS.Location = New System.Drawing.Point(4, 28)
        Me.TxtCOMSTS.MaxLength = 0
        Me.TxtCOMSTS.Name = "TxtCOMSTS"
        Me.TxtCOMSTS.ReadOnly = True
        Me.TxtCOMSTS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtCOMSTS.Size = New System.Drawing.Size(67, 21)
        Me.TxtCOMSTS.TabIndex = 33
        Me.TxtCOMSTS.Text = "COMSTS"
        '
        'TxtSEN
        '
        Me.TxtSEN.AcceptsReturn = True
        Me.TxtSEN.AutoSize = False
        Me.TxtSEN.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TxtSEN.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtSEN.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtSEN.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtSEN.Location = New System.Drawing.Point(73, 28)
        Me.TxtSEN.MaxLength = 0
        Me.TxtSEN.Name = "TxtSEN"
        Me.TxtSEN.ReadOnly = True
        Me.TxtSEN.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtSEN.Size = New System.Drawing.Size(67, 21)
        Me.TxtSEN.TabIndex = 34
        Me.TxtSEN.Text = "SEN"
        '
        'TxtResDATA
        '
        Me.TxtResDATA.AcceptsReturn = True
        Me.TxtResDATA.AutoSize = False
        Me.TxtResDATA.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TxtResDATA.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.TxtResDATA.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtResDATA.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtResDATA.Location = New System.Drawing.Point(142, 28)
        Me.TxtResDATA.MaxLength = 0
        Me.TxtResDATA.Name = "TxtResDATA"
        Me.TxtResDATA.ReadOnly = True
        Me.TxtResDATA.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TxtResDATA.Size = New System.Drawing.Size(618, 21)
        Me.TxtResDATA.TabIndex = 36
        Me.TxtResDATA.Text = "ResDATA"
        '
        '_Label_5
        '
        Me._Label_5.AutoSize = True
        Me._Label_5.BackColor = System.Drawing.SystemColors.Control
        Me._Label_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_5, CType(5, Short))
        Me._Label_5.Location = New System.Drawing.Point(76, 48)
        Me._Label_5.Name = "_Label_5"
        Me._Label_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_5.Size = New System.Drawing.Size(28, 13)
        Me._Label_5.TabIndex = 64
        Me._Label_5.Text = "ERR"
        '
        '_Label_4
        '
        Me._Label_4.AutoSize = True
        Me._Label_4.BackColor = System.Drawing.SystemColors.Control
        Me._Label_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_4, CType(4, Short))
        Me._Label_4.Location = New System.Drawing.Point(8, 16)
        Me._Label_4.Name = "_Label_4"
        Me._Label_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_4.Size = New System.Drawing.Size(202, 13)
        Me._Label_4.TabIndex = 63
        Me._Label_4.Text = "COM/STS       SEN                ResDATA"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.AddRange(New System.Windows.Forms.Control() {Me.SendCommand, Me._OpSendCommand_0, Me._OpSendCommand_1})
        Me.Frame2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(8, 152)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(771, 54)
        Me.Frame2.TabIndex = 65
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "pcxSendCommand"
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.AddRange(New System.Windows.Forms.Control() {Me.rrCancel, Me.rrRecMode, Me.rrTimeOut, Me.ReceiveResponse, Me._Label_9})
        Me.Frame3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(8, 208)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(771, 60)
        Me.Frame3.TabIndex = 69
        Me.Frame3.TabStop = False
        Me.Frame3.Text = "pcxReceiveResponse"
        '
        'rrCancel
        '
        Me.rrCancel.BackColor = System.Drawing.SystemColors.Control
        Me.rrCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.rrCancel.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rrCancel.ForeColor = System.Drawing.SystemColors.ControlText
        Me.rrCancel.Location = New System.Drawing.Point(348, 26)
        Me.rrCancel.Name = "rrCancel"
        Me.rrCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rrCancel.Size = New System.Drawing.Size(81, 19)
        Me.rrCancel.TabIndex = 191
        Me.rrCancel.Text = "CancelFlag"
        '
        'rrRecMode
        '
        Me.rrRecMode.AcceptsReturn = True
        Me.rrRecMode.AutoSize = False
        Me.rrRecMode.BackColor = System.Drawing.SystemColors.Window
        Me.rrRecMode.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rrRecMode.ForeColor = System.Drawing.SystemColors.WindowText
        Me.rrRecMode.Location = New System.Drawing.Point(195, 25)
        Me.rrRecMode.MaxLength = 0
        Me.rrRecMode.Name = "rrRecMode"
        Me.rrRecMode.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rrRecMode.Size = New System.Drawing.Size(51, 22)
        Me.rrRecMode.TabIndex = 72
        Me.rrRecMode.Text = "0"
        '
        'rrTimeOut
        '
        Me.rrTimeOut.AcceptsReturn = True
        Me.rrTimeOut.AutoSize = False
        Me.rrTimeOut.BackColor = System.Drawing.SystemColors.Window
        Me.rrTimeOut.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.rrTimeOut.ForeColor = System.Drawing.SystemColors.WindowText
        Me.rrTimeOut.Location = New System.Drawing.Point(251, 25)
        Me.rrTimeOut.MaxLength = 0
        Me.rrTimeOut.Name = "rrTimeOut"
        Me.rrTimeOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rrTimeOut.Size = New System.Drawing.Size(62, 22)
        Me.rrTimeOut.TabIndex = 71
        Me.rrTimeOut.Text = "5000ms"
        '
        '_Label_9
        '
        Me._Label_9.AutoSize = True
        Me._Label_9.BackColor = System.Drawing.SystemColors.Control
        Me._Label_9.Cursor = System.Windows.Forms.Cursors.Default
        Me._Label_9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Label_9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label.SetIndex(Me._Label_9, CType(9, Short))
        Me._Label_9.Location = New System.Drawing.Point(198, 12)
        Me._Label_9.Name = "_Label_9"
        Me._Label_9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Label_9.Size = New System.Drawing.Size(130, 13)
        Me._Label_9.TabIndex = 73
        Me._Label_9.Text = "iRecMode  BusyTimeOut"
        '
        '_MainSSTab_TabPage3
        '
        Me._MainSSTab_TabPage3.Controls.AddRange(New System.Windows.Forms.Control() {Me._Frame_14, Me._Frame_15})
        Me._MainSSTab_TabPage3.Location = New System.Drawing.Point(4, 22)
        Me._MainSSTab_TabPage3.Name = "_MainSSTab_TabPage3"
        Me._MainSSTab_TabPage3.Size = New System.Drawing.Size(785, 277)
        Me._MainSSTab_TabPage3.TabIndex = 3
        Me._MainSSTab_TabPage3.Text = "Binary Method"
        '
        '_Frame_14
        '
        Me._Frame_14.BackColor = System.Drawing.SystemColors.Control
        Me._Frame_14.Controls.AddRange(New System.Windows.Forms.Control() {Me.ReceiveBinaryData})
        Me._Frame_14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame_14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame.SetIndex(Me._Frame_14, CType(14, Short))
        Me._Frame_14.Location = New System.Drawing.Point(8, 80)
        Me._Frame_14.Name = "_Frame_14"
        Me._Frame_14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame_14.Size = New System.Drawing.Size(771, 53)
        Me._Frame_14.TabIndex = 116
        Me._Frame_14.TabStop = False
        Me._Frame_14.Text = "pcxReceiveBinaryData"
        '
        '_Frame_15
        '
        Me._Frame_15.BackColor = System.Drawing.SystemColors.Control
        Me._Frame_15.Controls.AddRange(New System.Windows.Forms.Control() {Me.SendBinaryData})
        Me._Frame_15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._Frame_15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame.SetIndex(Me._Frame_15, CType(15, Short))
        Me._Frame_15.Location = New System.Drawing.Point(8, 16)
        Me._Frame_15.Name = "_Frame_15"
        Me._Frame_15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Frame_15.Size = New System.Drawing.Size(771, 53)
        Me._Frame_15.TabIndex = 118
        Me._Frame_15.TabStop = False
        Me._Frame_15.Text = "pcxSendBinaryData"
        '
        '_MainSSTab_TabPage2
        '
        Me._MainSSTab_TabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me._Frame_11, Me._Frame_12, Me._Frame_13})
        Me._MainSSTab_TabPage2.Location = New System.Drawing.Point(4, 22)
        Me._MainSSTab_TabPage2.Name = "_MainSSTab_TabPage2"
        Me._MainSSTab_TabPage2.Size = New System.Drawing.Size(785, 277)
        Me._MainSSTab_TabPage2.TabIndex = 2
        Me._MainSSTab_TabPage2.Text = "UHF Binary Method"
        '
        '_Frame_11
        '
        Me._Frame_11.BackColor = System.Drawing.SystemColors.Control
    End Sub

#End Region
End Class
