Partial Class ucPaymentList
    Inherits RenriLia.uc00UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucPaymentList))
        Me.btnPrintPointRight.SetLeftRounding = True
        Me.btnPrintPointRight.SetOnOff = True
        Me.btnPrintPointRight.SetRightRounding = True
        Me.btnPrintPointRight.SetSubTextMode = False
        Me.btnPrintPointRight.SetXGap = 0
        Me.btnPrintPointRight.SetYGap = 0
        Me.btnPrintPointRight.Size = New System.Drawing.Size(72, 32)
        Me.btnPrintPointRight.TabIndex = 16
        Me.btnPrintPointRight.Text = "출력→"
        '
        'btnPrintPoint
        '
        Me.btnPrintPoint.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Blue
        Me.btnPrintPoint.fnHelpButton = False
        Me.btnPrintPoint.fnRightPadding = 0
        Me.btnPrintPoint.fnSoftButton = True
        Me.btnPrintPoint.Location = New System.Drawing.Point(592, 8)
        Me.btnPrintPoint.Name = "btnPrintPoint"
        Me.btnPrintPoint.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPrintPoint.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPrintPoint.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPrintPoint.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPrintPoint.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPrintPoint.SetFocusMark = True
        Me.btnPrintPoint.SetImageXGap = 0
        Me.btnPrintPoint.SetImageYGap = 0
        Me.btnPrintPoint.SetLeftRounding = True
        Me.btnPrintPoint.SetOnOff = True
        Me.btnPrintPoint.SetRightRounding = True
        Me.btnPrintPoint.SetSubTextMode = False
        Me.btnPrintPoint.SetXGap = 0
        Me.btnPrintPoint.SetYGap = 0
        Me.btnPrintPoint.Size = New System.Drawing.Size(72, 32)
        Me.btnPrintPoint.TabIndex = 8
        Me.btnPrintPoint.Text = "출력"
        '
        'btnPointMemberPopup
        '
        Me.btnPointMemberPopup.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Red
        Me.btnPointMemberPopup.fnHelpButton = False
        Me.btnPointMemberPopup.fnRightPadding = 0
        Me.btnPointMemberPopup.fnSoftButton = True
        Me.btnPointMemberPopup.Image = Global.RenriLia.My.Resources.Resources.application_double
        Me.btnPointMemberPopup.Location = New System.Drawing.Point(48, 8)
        Me.btnPointMemberPopup.Name = "btnPointMemberPopup"
        Me.btnPointMemberPopup.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPointMemberPopup.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPointMemberPopup.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPointMemberPopup.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPointMemberPopup.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPointMemberPopup.SetFocusMark = True
        Me.btnPointMemberPopup.SetImageXGap = 0
        Me.btnPointMemberPopup.SetImageYGap = 0
        Me.btnPointMemberPopup.SetLeftRounding = True
        Me.btnPointMemberPopup.SetOnOff = True
        Me.btnPointMemberPopup.SetRightRounding = True
        Me.btnPointMemberPopup.SetSubTextMode = False
        Me.btnPointMemberPopup.SetXGap = 0
        Me.btnPointMemberPopup.SetYGap = 0
        Me.btnPointMemberPopup.Size = New System.Drawing.Size(88, 32)
        Me.btnPointMemberPopup.TabIndex = 1
        Me.btnPointMemberPopup.Text = "회원정보"
        '
        'btnPointSms
        '
        Me.btnPointSms.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Blue
        Me.btnPointSms.fnHelpButton = False
        Me.btnPointSms.fnRightPadding = 0
        Me.btnPointSms.fnSoftButton = True
        Me.btnPointSms.Location = New System.Drawing.Point(432, 8)
        Me.btnPointSms.Name = "btnPointSms"
        Me.btnPointSms.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPointSms.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPointSms.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPointSms.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPointSms.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPointSms.SetFocusMark = True
        Me.btnPointSms.SetImageXGap = 0
        Me.btnPointSms.SetImageYGap = 0
        Me.btnPointSms.SetLeftRounding = True
        Me.btnPointSms.SetOnOff = True
        Me.btnPointSms.SetRightRounding = True
        Me.btnPointSms.SetSubTextMode = False
        Me.btnPointSms.SetXGap = 0
        Me.btnPointSms.SetYGap = 0
        Me.btnPointSms.Size = New System.Drawing.Size(72, 32)
        Me.btnPointSms.TabIndex = 3
        Me.btnPointSms.Text = "메시지"
        '
        'txtPointRefresh
        '
        Me.txtPointRefresh.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Red
        Me.txtPointRefresh.fnHelpButton = False
        Me.txtPointRefresh.fnRightPadding = 0
        Me.txtPointRefresh.fnSoftButton = True
        Me.txtPointRefresh.Image = Global.RenriLia.My.Resources.Resources.arrow_refresh
        Me.txtPointRefresh.Location = New System.Drawing.Point(8, 8)
        Me.txtPointRefresh.Name = "txtPointRefresh"
        Me.txtPointRefresh.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.txtPointRefresh.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.txtPointRefresh.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.txtPointRefresh.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.txtPointRefresh.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.txtPointRefresh.SetFocusMark = True
        Me.txtPointRefresh.SetImageXGap = 0
        Me.txtPointRefresh.SetImageYGap = 0
        Me.txtPointRefresh.SetLeftRounding = True
        Me.txtPointRefresh.SetOnOff = True
        Me.txtPointRefresh.SetRightRounding = True
        Me.txtPointRefresh.SetSubTextMode = False
        Me.txtPointRefresh.SetXGap = 0
        Me.txtPointRefresh.SetYGap = 0
        Me.txtPointRefresh.Size = New System.Drawing.Size(32, 32)
        Me.txtPointRefresh.TabIndex = 0
        Me.txtPointRefresh.Text = " "
        '
        'Label5
        '
        Me.Label5.Image = Global.RenriLia.My.Resources.Resources.menu_div
        Me.Label5.Location = New System.Drawing.Point(144, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(8, 32)
        Me.Label5.TabIndex = 2
        '
        'btnPointExcel
        '
        Me.btnPointExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.Blue
        Me.btnPointExcel.fnHelpButton = False
        Me.btnPointExcel.fnRightPadding = 0
        Me.btnPointExcel.fnSoftButton = True
        Me.btnPointExcel.Location = New System.Drawing.Point(512, 8)
        Me.btnPointExcel.Name = "btnPointExcel"
        Me.btnPointExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Flat
        Me.btnPointExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnPointExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnPointExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnPointExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnPointExcel.SetFocusMark = True
        Me.btnPointExcel.SetImageXGap = 0
        Me.btnPointExcel.SetImageYGap = 0
        Me.btnPointExcel.SetLeftRounding = True
        Me.btnPointExcel.SetOnOff = True
        Me.btnPointExcel.SetRightRounding = True
        Me.btnPointExcel.SetSubTextMode = False
        Me.btnPointExcel.SetXGap = 0
        Me.btnPointExcel.SetYGap = 0
        Me.btnPointExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnPointExcel.TabIndex = 4
        Me.btnPointExcel.Text = "엑셀"
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'Label1
        '
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(688, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(8, 32)
        Me.Label1.TabIndex = 8
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "회원번호"
        Me.ColumnHeader3.Width = 80
        '
        'ucPaymentList
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucPaymentList"
        Me.Size = New System.Drawing.Size(1400, 600)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.pnlProgress, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabAccount.ResumeLayout(False)
        Me.RiverPanel6.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.Panel9.PerformLayout()
        Me.Panel10.ResumeLayout(False)
        Me.tabPayment.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.tabBanking.ResumeLayout(False)
        Me.RiverPanel10.ResumeLayout(False)
        Me.Panel19.ResumeLayout(False)
        Me.Panel19.PerformLayout()
        Me.Panel20.ResumeLayout(False)
        Me.tabInstallSale.ResumeLayout(False)
        Me.RiverPanel11.ResumeLayout(False)
        Me.Panel21.ResumeLayout(False)
        Me.Panel21.PerformLayout()
        Me.Panel22.ResumeLayout(False)
        Me.tabInnoPay.ResumeLayout(False)
        Me.RiverPanel12.ResumeLayout(False)
        Me.Panel23.ResumeLayout(False)
        Me.Panel23.PerformLayout()
        Me.Panel24.ResumeLayout(False)
        Me.tabKsNet.ResumeLayout(False)
        Me.RiverPanel3.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.Panel6.ResumeLayout(False)
        Me.tabPayTotal.ResumeLayout(False)
        Me.RiverPanel8.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.tabUnPay.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.tabCashCredit.ResumeLayout(False)
        Me.RiverPanel7.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.tabLogis.ResumeLayout(False)
        Me.RiverPanel9.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.Panel15.PerformLayout()
        Me.Panel16.ResumeLayout(False)
        Me.tabLogisExcel.ResumeLayout(False)
        Me.RiverPanel4.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.Panel18.ResumeLayout(False)
        Me.tabPoint.ResumeLayout(False)
        Me.RiverPanel5.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
