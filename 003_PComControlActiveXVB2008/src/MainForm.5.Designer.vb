Partial Class MainForm
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナ で生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		_chkEventMask_1.Cursor = System.Windows.Forms.Cursors.Default
		_chkEventMask_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.chkEventMask.SetIndex(_chkEventMask_1, CType(1, Short))
		_chkEventMask_1.Location = New System.Drawing.Point(32, 72)
		_chkEventMask_1.Name = "_chkEventMask_1"
		_chkEventMask_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_chkEventMask_1.Size = New System.Drawing.Size(58, 16)
		_chkEventMask_1.TabIndex = 132
		_chkEventMask_1.TabStop = True
		_chkEventMask_1.Text = "Read"
		Frame19.BackColor = System.Drawing.SystemColors.Control
		Frame19.Controls.AddRange(New System.Windows.Forms.Control() {chEventMaskAll, _chEventMask_2, _chEventMask_7, _chEventMask_4, _chEventMask_3, _chEventMask_10, _chEventMask_9, _chEventMask_8, _chEventMask_1, _chEventMask_0, _chEventMask_5, _chEventMask_6})
		Frame19.ForeColor = System.Drawing.SystemColors.ControlText
		Frame19.Location = New System.Drawing.Point(430, 8)
		Frame19.Name = "Frame19"
		Frame19.RightToLeft = System.Windows.Forms.RightToLeft.No
		Frame19.Size = New System.Drawing.Size(341, 105)
		Frame19.TabIndex = 121
		Frame19.TabStop = False
		Frame19.Text = "Event"
		LbEventMaskRD.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
		LbEventMaskRD.Cursor = System.Windows.Forms.Cursors.Default
		LbEventMaskRD.ForeColor = System.Drawing.SystemColors.ControlText
		LbEventMaskRD.Location = New System.Drawing.Point(104, 74)
		LbEventMaskRD.Name = "LbEventMaskRD"
		LbEventMaskRD.RightToLeft = System.Windows.Forms.RightToLeft.No
		LbEventMaskRD.Size = New System.Drawing.Size(67, 15)
		LbEventMaskRD.TabIndex = 137
		LbEventMaskRD.TextAlign = System.Drawing.ContentAlignment.TopCenter
		_MainSSTab_TabPage5.Controls.AddRange(New System.Windows.Forms.Control() {ReadCommand, SetCommand, LogFileFolderText, LogFlagText, WriteFileTimeOutText, SendDelayTimeTxt, _Frame_17, Label7, Label6, Label5, SendDelayTime})
		_MainSSTab_TabPage5.Location = New System.Drawing.Point(4, 22)
		_MainSSTab_TabPage5.Name = "_MainSSTab_TabPage5"
		_MainSSTab_TabPage5.Size = New System.Drawing.Size(785, 277)
		_MainSSTab_TabPage5.TabIndex = 5
		_MainSSTab_TabPage5.Text = "etc"
		ReadCommand.BackColor = System.Drawing.SystemColors.Control
		ReadCommand.Cursor = System.Windows.Forms.Cursors.Default
		ReadCommand.ForeColor = System.Drawing.SystemColors.ControlText
		ReadCommand.Location = New System.Drawing.Point(76, 208)
		ReadCommand.Name = "ReadCommand"
		ReadCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
		ReadCommand.Size = New System.Drawing.Size(47, 24)
		ReadCommand.TabIndex = 185
		ReadCommand.Text = "Read"
		SetCommand.BackColor = System.Drawing.SystemColors.Control
		SetCommand.Cursor = System.Windows.Forms.Cursors.Default
		SetCommand.ForeColor = System.Drawing.SystemColors.ControlText
		SetCommand.Location = New System.Drawing.Point(14, 208)
		SetCommand.Name = "SetCommand"
		SetCommand.RightToLeft = System.Windows.Forms.RightToLeft.No
		SetCommand.Size = New System.Drawing.Size(49, 24)
		SetCommand.TabIndex = 184
		SetCommand.Text = "Set"
		LogFileFolderText.AcceptsReturn = True
		LogFileFolderText.AutoSize = False
		LogFileFolderText.BackColor = System.Drawing.SystemColors.Window
		LogFileFolderText.Cursor = System.Windows.Forms.Cursors.IBeam
		LogFileFolderText.ForeColor = System.Drawing.SystemColors.WindowText
		LogFileFolderText.Location = New System.Drawing.Point(316, 176)
		LogFileFolderText.MaxLength = 0
		LogFileFolderText.Name = "LogFileFolderText"
		LogFileFolderText.RightToLeft = System.Windows.Forms.RightToLeft.No
		LogFileFolderText.Size = New System.Drawing.Size(233, 23)
		LogFileFolderText.TabIndex = 178
		LogFileFolderText.Text = "Text4"
		LogFlagText.AcceptsReturn = True
		LogFlagText.AutoSize = False
		LogFlagText.BackColor = System.Drawing.SystemColors.Window
		LogFlagText.Cursor = System.Windows.Forms.Cursors.IBeam
		LogFlagText.ForeColor = System.Drawing.SystemColors.WindowText
		LogFlagText.Location = New System.Drawing.Point(228, 176)
		LogFlagText.MaxLength = 0
		LogFlagText.Name = "LogFlagText"
		LogFlagText.RightToLeft = System.Windows.Forms.RightToLeft.No
		LogFlagText.Size = New System.Drawing.Size(67, 23)
		LogFlagText.TabIndex = 177
		LogFlagText.Text = "Text3"
		WriteFileTimeOutText.AcceptsReturn = True
		WriteFileTimeOutText.AutoSize = False
		WriteFileTimeOutText.BackColor = System.Drawing.SystemColors.Window
		WriteFileTimeOutText.Cursor = System.Windows.Forms.Cursors.IBeam
		WriteFileTimeOutText.ForeColor = System.Drawing.SystemColors.WindowText
		WriteFileTimeOutText.Location = New System.Drawing.Point(114, 176)
		WriteFileTimeOutText.MaxLength = 0
		WriteFileTimeOutText.Name = "WriteFileTimeOutText"
		WriteFileTimeOutText.RightToLeft = System.Windows.Forms.RightToLeft.No
		WriteFileTimeOutText.Size = New System.Drawing.Size(97, 23)
		WriteFileTimeOutText.TabIndex = 176
		WriteFileTimeOutText.Text = "Text2"
		SendDelayTimeTxt.AcceptsReturn = True
		SendDelayTimeTxt.AutoSize = False
		SendDelayTimeTxt.BackColor = System.Drawing.SystemColors.Window
		SendDelayTimeTxt.Cursor = System.Windows.Forms.Cursors.IBeam
		SendDelayTimeTxt.ForeColor = System.Drawing.SystemColors.WindowText
		SendDelayTimeTxt.Location = New System.Drawing.Point(16, 176)
		SendDelayTimeTxt.MaxLength = 0
		SendDelayTimeTxt.Name = "SendDelayTimeTxt"
		SendDelayTimeTxt.RightToLeft = System.Windows.Forms.RightToLeft.No
		SendDelayTimeTxt.Size = New System.Drawing.Size(87, 22)
		SendDelayTimeTxt.TabIndex = 175
		SendDelayTimeTxt.Text = "Text1"
		_Frame_17.BackColor = System.Drawing.SystemColors.Control
		_Frame_17.Controls.AddRange(New System.Windows.Forms.Control() {PrintJobClear, _OpPrinterDeviceName_1, _OpPrinterDeviceName_0, _Frame_18, cmdPrinterDeviceName, Label1, LbPrinterDeviceName})
		_Frame_17.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame.SetIndex(_Frame_17, CType(17, Short))
		_Frame_17.Location = New System.Drawing.Point(6, 8)
		_Frame_17.Name = "_Frame_17"
		_Frame_17.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Frame_17.Size = New System.Drawing.Size(777, 141)
		_Frame_17.TabIndex = 154
		_Frame_17.TabStop = False
		_Frame_17.Text = "Printer Jop Clear"
		PrintJobClear.BackColor = System.Drawing.SystemColors.Control
		PrintJobClear.Cursor = System.Windows.Forms.Cursors.Default
		PrintJobClear.ForeColor = System.Drawing.SystemColors.ControlText
		PrintJobClear.Location = New System.Drawing.Point(544, 50)
		PrintJobClear.Name = "PrintJobClear"
		PrintJobClear.RightToLeft = System.Windows.Forms.RightToLeft.No
		PrintJobClear.Size = New System.Drawing.Size(193, 29)
		PrintJobClear.TabIndex = 165
		PrintJobClear.Text = "pcxPrintJobClear( )"
		_OpPrinterDeviceName_1.BackColor = System.Drawing.SystemColors.Control
		_OpPrinterDeviceName_1.Checked = True
		_OpPrinterDeviceName_1.Cursor = System.Windows.Forms.Cursors.Default
		_OpPrinterDeviceName_1.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpPrinterDeviceName.SetIndex(_OpPrinterDeviceName_1, CType(1, Short))
		_OpPrinterDeviceName_1.Location = New System.Drawing.Point(52, 68)
		_OpPrinterDeviceName_1.Name = "_OpPrinterDeviceName_1"
		_OpPrinterDeviceName_1.RightToLeft = System.Windows.Forms.RightToLeft.No
		_OpPrinterDeviceName_1.Size = New System.Drawing.Size(55, 19)
		_OpPrinterDeviceName_1.TabIndex = 164
		_OpPrinterDeviceName_1.TabStop = True
		_OpPrinterDeviceName_1.Text = "Read"
		_OpPrinterDeviceName_0.BackColor = System.Drawing.SystemColors.Control
		_OpPrinterDeviceName_0.Cursor = System.Windows.Forms.Cursors.Default
		_OpPrinterDeviceName_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.OpPrinterDeviceName.SetIndex(_OpPrinterDeviceName_0, CType(0, Short))
		_OpPrinterDeviceName_0.Location = New System.Drawing.Point(52, 50)
		_OpPrinterDeviceName_0.Name = "_OpPrinterDeviceName_0"
		_OpPrinterDeviceName_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_OpPrinterDeviceName_0.Size = New System.Drawing.Size(55, 19)
		_OpPrinterDeviceName_0.TabIndex = 163
		_OpPrinterDeviceName_0.TabStop = True
		_OpPrinterDeviceName_0.Text = "Set"
		_Frame_18.BackColor = System.Drawing.SystemColors.Control
		_Frame_18.Controls.AddRange(New System.Windows.Forms.Control() {cmdPriProperty, cboPriSet, PaperList, _lpPriPaper_0})
		_Frame_18.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame.SetIndex(_Frame_18, CType(18, Short))
		_Frame_18.Location = New System.Drawing.Point(168, 12)
		_Frame_18.Name = "_Frame_18"
		_Frame_18.RightToLeft = System.Windows.Forms.RightToLeft.No
		_Frame_18.Size = New System.Drawing.Size(349, 91)
		_Frame_18.TabIndex = 156
		_Frame_18.TabStop = False
		_Frame_18.Text = "Printer List"
		cmdPriProperty.BackColor = System.Drawing.SystemColors.Control
		cmdPriProperty.Cursor = System.Windows.Forms.Cursors.Default
		cmdPriProperty.ForeColor = System.Drawing.SystemColors.ControlText
		cmdPriProperty.Location = New System.Drawing.Point(226, 46)
		cmdPriProperty.Name = "cmdPriProperty"
		cmdPriProperty.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdPriProperty.Size = New System.Drawing.Size(99, 27)
		cmdPriProperty.TabIndex = 159
		cmdPriProperty.Text = "Printer Property"
		cboPriSet.BackColor = System.Drawing.SystemColors.Window
		cboPriSet.Cursor = System.Windows.Forms.Cursors.Default
		cboPriSet.ForeColor = System.Drawing.SystemColors.WindowText
		cboPriSet.Location = New System.Drawing.Point(6, 18)
		cboPriSet.Name = "cboPriSet"
		cboPriSet.RightToLeft = System.Windows.Forms.RightToLeft.No
		cboPriSet.Size = New System.Drawing.Size(321, 23)
		cboPriSet.TabIndex = 158
		cboPriSet.Text = "cboPriSet"
		PaperList.BackColor = System.Drawing.SystemColors.Control
		PaperList.Cursor = System.Windows.Forms.Cursors.Default
		PaperList.ForeColor = System.Drawing.SystemColors.WindowText
		PaperList.Location = New System.Drawing.Point(60, 50)
		PaperList.Name = "PaperList"
		PaperList.RightToLeft = System.Windows.Forms.RightToLeft.No
		PaperList.Size = New System.Drawing.Size(165, 23)
		PaperList.TabIndex = 157
		PaperList.Text = "PaperList"
		_lpPriPaper_0.BackColor = System.Drawing.SystemColors.Control
		_lpPriPaper_0.Cursor = System.Windows.Forms.Cursors.Default
		_lpPriPaper_0.ForeColor = System.Drawing.SystemColors.ControlText
		Me.lpPriPaper.SetIndex(_lpPriPaper_0, CType(0, Short))
		_lpPriPaper_0.Location = New System.Drawing.Point(4, 52)
		_lpPriPaper_0.Name = "_lpPriPaper_0"
		_lpPriPaper_0.RightToLeft = System.Windows.Forms.RightToLeft.No
		_lpPriPaper_0.Size = New System.Drawing.Size(60, 15)
		_lpPriPaper_0.TabIndex = 160
		_lpPriPaper_0.Text = "on Paper:"
		cmdPrinterDeviceName.BackColor = System.Drawing.SystemColors.Control
		cmdPrinterDeviceName.Cursor = System.Windows.Forms.Cursors.Default
		cmdPrinterDeviceName.ForeColor = System.Drawing.SystemColors.ControlText
		cmdPrinterDeviceName.Location = New System.Drawing.Point(10, 22)
		cmdPrinterDeviceName.Name = "cmdPrinterDeviceName"
		cmdPrinterDeviceName.RightToLeft = System.Windows.Forms.RightToLeft.No
		cmdPrinterDeviceName.Size = New System.Drawing.Size(139, 25)
		cmdPrinterDeviceName.TabIndex = 155
		cmdPrinterDeviceName.Text = "PrinterDeviceName"
		Label1.BackColor = System.Drawing.SystemColors.Control
		Label1.Cursor = System.Windows.Forms.Cursors.Default
		Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Label1.ForeColor = System.Drawing.SystemColors.ControlText
		Label1.Location = New System.Drawing.Point(48, 114)
		Label1.Name = "Label1"
		Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label1.Size = New System.Drawing.Size(112, 19)
		Label1.TabIndex = 162
		Label1.Text = "ActiveX Property :"
		LbPrinterDeviceName.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
		LbPrinterDeviceName.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		LbPrinterDeviceName.Cursor = System.Windows.Forms.Cursors.Default
		LbPrinterDeviceName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LbPrinterDeviceName.ForeColor = System.Drawing.SystemColors.ControlText
		LbPrinterDeviceName.Location = New System.Drawing.Point(168, 108)
		LbPrinterDeviceName.Name = "LbPrinterDeviceName"
		LbPrinterDeviceName.RightToLeft = System.Windows.Forms.RightToLeft.No
		LbPrinterDeviceName.Size = New System.Drawing.Size(347, 23)
		LbPrinterDeviceName.TabIndex = 161
		Label7.BackColor = System.Drawing.SystemColors.Control
		Label7.Cursor = System.Windows.Forms.Cursors.Default
		Label7.ForeColor = System.Drawing.SystemColors.ControlText
		Label7.Location = New System.Drawing.Point(316, 160)
		Label7.Name = "Label7"
		Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label7.Size = New System.Drawing.Size(73, 17)
		Label7.TabIndex = 183
		Label7.Text = "LogFileFolder"
		Label6.BackColor = System.Drawing.SystemColors.Control
		Label6.Cursor = System.Windows.Forms.Cursors.Default
		Label6.ForeColor = System.Drawing.SystemColors.ControlText
		Label6.Location = New System.Drawing.Point(228, 160)
		Label6.Name = "Label6"
		Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label6.Size = New System.Drawing.Size(65, 17)
		Label6.TabIndex = 182
		Label6.Text = "LogFlag"
		Label5.BackColor = System.Drawing.SystemColors.Control
		Label5.Cursor = System.Windows.Forms.Cursors.Default
		Label5.ForeColor = System.Drawing.SystemColors.ControlText
		Label5.Location = New System.Drawing.Point(114, 160)
		Label5.Name = "Label5"
		Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
		Label5.Size = New System.Drawing.Size(103, 17)
		Label5.TabIndex = 181
		Label5.Text = "WriteFileTimeOut"
		SendDelayTime.BackColor = System.Drawing.SystemColors.Control
		SendDelayTime.Cursor = System.Windows.Forms.Cursors.Default
		SendDelayTime.ForeColor = System.Drawing.SystemColors.ControlText
		SendDelayTime.Location = New System.Drawing.Point(14, 160)
		SendDelayTime.Name = "SendDelayTime"
		SendDelayTime.RightToLeft = System.Windows.Forms.RightToLeft.No
		SendDelayTime.Size = New System.Drawing.Size(93, 17)
		SendDelayTime.TabIndex = 179
		SendDelayTime.Text = "SendDelayTime"
		LbRetValue.AutoSize = True
		LbRetValue.BackColor = System.Drawing.SystemColors.Control
		LbRetValue.Cursor = System.Windows.Forms.Cursors.Default
		LbRetValue.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		LbRetValue.ForeColor = System.Drawing.SystemColors.ControlText
		LbRetValue.Location = New System.Drawing.Point(77, 632)
		LbRetValue.Name = "LbRetValue"
		LbRetValue.RightToLeft = System.Windows.Forms.RightToLeft.No
		LbRetValue.Size = New System.Drawing.Size(96, 18)
		LbRetValue.TabIndex = 55
		LbRetValue.Text = "ReturnValue:"
		Label3.Location = New System.Drawing.Point(688, 40)
		Label3.Name = "Label3"
		Label3.Size = New System.Drawing.Size(80, 16)
		Label3.TabIndex = 190
		Label3.Text = "ResDataLen"
		Me.AutoScaleBaseSize = New System.Drawing.Size(6, 14)
		Me.ClientSize = New System.Drawing.Size(887, 734)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {PCCAx1, MainFrame})
		Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Location = New System.Drawing.Point(11, 37)
		Me.Name = "MainForm"
		Me.Text = "PComControlActiveX Test Program VB.NET(2008) Ver1.x.x [OCX Ver2.x.x.x]"
		CType(Me.PCCAx1, System.ComponentModel.ISupportInitialize).EndInit()
		MainFrame.ResumeLayout(False)
		_Frame_6.ResumeLayout(False)
		_Frame_3.ResumeLayout(False)
		_Frame_2.ResumeLayout(False)
		_Frame_1.ResumeLayout(False)
		_FrameOpen_1.ResumeLayout(False)
		_FrameOpen_0.ResumeLayout(False)
		_Frame_0.ResumeLayout(False)
		MainSSTab.ResumeLayout(False)
		_MainSSTab_TabPage0.ResumeLayout(False)
		_Frame_5.ResumeLayout(False)
		_Frame_4.ResumeLayout(False)
		Frame2.ResumeLayout(False)
		Frame3.ResumeLayout(False)
		_MainSSTab_TabPage3.ResumeLayout(False)
		_Frame_14.ResumeLayout(False)
		_Frame_15.ResumeLayout(False)
		_MainSSTab_TabPage2.ResumeLayout(False)
		_Frame_11.ResumeLayout(False)
		_Frame_12.ResumeLayout(False)
		_Frame_13.ResumeLayout(False)
		_MainSSTab_TabPage1.ResumeLayout(False)
		_Frame_7.ResumeLayout(False)
		_Frame_8.ResumeLayout(False)
		_Frame_9.ResumeLayout(False)
		_Frame_10.ResumeLayout(False)
		_MainSSTab_TabPage4.ResumeLayout(False)
		_Frame_16.ResumeLayout(False)
		FrmEVT_RXCHAR_Return.ResumeLayout(False)
		Frame19.ResumeLayout(False)
		_MainSSTab_TabPage5.ResumeLayout(False)
		_Frame_17.ResumeLayout(False)
		_Frame_18.ResumeLayout(False)
		CType(Me.ChkCancelTimer, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Frame, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.FrameOpen, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.LbGetCommStatus, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpCancelFlag, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpComSet, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpEVT_RXCHAR_Return, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpPrinterDeviceName, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.OpSendCommand, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chEventMask, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.chkEventMask, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lpPriPaper, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
#End Region
End Class
