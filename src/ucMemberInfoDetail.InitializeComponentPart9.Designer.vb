Partial Class ucMemberInfoDetail
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart9()
        Me.btnMemberCallExcel.Size = New System.Drawing.Size(32, 24)
        Me.btnMemberCallExcel.TabIndex = 2
        Me.btnMemberCallExcel.Text = " "
        Me.btnMemberCallExcel.UseVisualStyleBackColor = False
        '
        'btnMemberCallModify
        '
        Me.btnMemberCallModify.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnMemberCallModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnMemberCallModify.ForeColor = System.Drawing.Color.Black
        Me.btnMemberCallModify.Location = New System.Drawing.Point(1162, 8)
        Me.btnMemberCallModify.Name = "btnMemberCallModify"
        Me.btnMemberCallModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.Form
        Me.btnMemberCallModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnMemberCallModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnMemberCallModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnMemberCallModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnMemberCallModify.SetFocusMark = True
        Me.btnMemberCallModify.SetImageXGap = 0
        Me.btnMemberCallModify.SetImageYGap = 0
        Me.btnMemberCallModify.SetLeftRounding = True
        Me.btnMemberCallModify.SetOnOff = True
        Me.btnMemberCallModify.SetRightRounding = True
        Me.btnMemberCallModify.SetSubTextMode = False
        Me.btnMemberCallModify.SetXGap = 0
        Me.btnMemberCallModify.SetYGap = 0
        Me.btnMemberCallModify.Size = New System.Drawing.Size(80, 24)
        Me.btnMemberCallModify.TabIndex = 1
        Me.btnMemberCallModify.Text = "수정"
        Me.btnMemberCallModify.UseVisualStyleBackColor = False
        '
        'Splitter2
        '
        Me.Splitter2.BackColor = System.Drawing.Color.FromArgb(CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.Splitter2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Splitter2.Location = New System.Drawing.Point(0, 488)
        Me.Splitter2.Name = "Splitter2"
        Me.Splitter2.Size = New System.Drawing.Size(1348, 1)
        Me.Splitter2.TabIndex = 1
        Me.Splitter2.TabStop = False
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "이미지 파일|*.jpg;*.png"
        Me.OpenFileDialog1.Title = "파일 선택"
        '
        'pnlDetail
        '
        Me.pnlDetail.Controls.Add(Me.pnlMemberInfoDetail)
        Me.pnlDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlDetail.Location = New System.Drawing.Point(0, 489)
        Me.pnlDetail.Name = "pnlDetail"
        Me.pnlDetail.Size = New System.Drawing.Size(1348, 279)
        Me.pnlDetail.TabIndex = 6
        '
        'pnlMemberInfoDetail
        '
        Me.pnlMemberInfoDetail.Controls.Add(Me.TabControl1)
        Me.pnlMemberInfoDetail.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlMemberInfoDetail.Location = New System.Drawing.Point(0, 0)
        Me.pnlMemberInfoDetail.Name = "pnlMemberInfoDetail"
        Me.pnlMemberInfoDetail.Size = New System.Drawing.Size(1348, 279)
        Me.pnlMemberInfoDetail.TabIndex = 1
        '
        'cmsPayment
        '
        Me.cmsPayment.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuDelayAdd, Me.mnuPaymentReturn, Me.mnuLogisAdd, Me.mnuPayLine, Me.mnuReceiptPrint, Me.mnuTranPrint, Me.mnuFormPrint, Me.ToolStripSeparator1, Me.mnuKsCatCancel, Me.mnuPaymentRefund, Me.mnuPaymentModify, Me.mnuPaymentRemove})
        Me.cmsPayment.Name = "ContextMenuStrip1"
        Me.cmsPayment.Size = New System.Drawing.Size(139, 236)
        '
        'mnuDelayAdd
        '
        Me.mnuDelayAdd.Name = "mnuDelayAdd"
        Me.mnuDelayAdd.Size = New System.Drawing.Size(138, 22)
        Me.mnuDelayAdd.Text = "연기 등록"
        '
        'mnuPaymentReturn
        '
        Me.mnuPaymentReturn.Name = "mnuPaymentReturn"
        Me.mnuPaymentReturn.Size = New System.Drawing.Size(138, 22)
        Me.mnuPaymentReturn.Text = "상품 반납"
        '
        'mnuLogisAdd
        '
        Me.mnuLogisAdd.Name = "mnuLogisAdd"
        Me.mnuLogisAdd.Size = New System.Drawing.Size(138, 22)
        Me.mnuLogisAdd.Text = "배송 등록"
        '
        'mnuPayLine
        '
        Me.mnuPayLine.Name = "mnuPayLine"
        Me.mnuPayLine.Size = New System.Drawing.Size(135, 6)
        '
        'mnuReceiptPrint
        '
        Me.mnuReceiptPrint.Name = "mnuReceiptPrint"
        Me.mnuReceiptPrint.Size = New System.Drawing.Size(138, 22)
        Me.mnuReceiptPrint.Text = "영수증 출력"
        '
        'mnuTranPrint
        '
        Me.mnuTranPrint.Name = "mnuTranPrint"
        Me.mnuTranPrint.Size = New System.Drawing.Size(138, 22)
        Me.mnuTranPrint.Text = "명세서 출력"
        '
        'mnuFormPrint
        '
        Me.mnuFormPrint.Name = "mnuFormPrint"
        Me.mnuFormPrint.Size = New System.Drawing.Size(138, 22)
        Me.mnuFormPrint.Text = "폼 출력"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(135, 6)
        '
        'mnuKsCatCancel
        '
        Me.mnuKsCatCancel.Name = "mnuKsCatCancel"
        Me.mnuKsCatCancel.Size = New System.Drawing.Size(138, 22)
        Me.mnuKsCatCancel.Text = "거래 취소"
        '
        'mnuPaymentRefund
        '
        Me.mnuPaymentRefund.Name = "mnuPaymentRefund"
        Me.mnuPaymentRefund.Size = New System.Drawing.Size(138, 22)
        Me.mnuPaymentRefund.Text = "환불"
        '
        'mnuPaymentModify
        '
        Me.mnuPaymentModify.Name = "mnuPaymentModify"
        Me.mnuPaymentModify.Size = New System.Drawing.Size(138, 22)
        Me.mnuPaymentModify.Text = "수정"
        '
        'mnuPaymentRemove
        '
        Me.mnuPaymentRemove.Name = "mnuPaymentRemove"
        Me.mnuPaymentRemove.Size = New System.Drawing.Size(138, 22)
        Me.mnuPaymentRemove.Text = "삭제"
        '
        'cmsReserve
        '
        Me.cmsReserve.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMemberReservePayAdd, Me.ToolStripSeparator3, Me.mnuMemberReserveFix, Me.mnuMemberReserveCancel, Me.mnuMemberReserveNoShow, Me.ToolStripSeparator2, Me.mnuMemberReserveModify, Me.mnuMemberReserveDelete})
        Me.cmsReserve.Name = "ContextMenuStrip1"
        Me.cmsReserve.Size = New System.Drawing.Size(127, 148)
        '
        'mnuMemberReservePayAdd
        '
        Me.mnuMemberReservePayAdd.Name = "mnuMemberReservePayAdd"
        Me.mnuMemberReservePayAdd.Size = New System.Drawing.Size(126, 22)
        Me.mnuMemberReservePayAdd.Text = "판매 등록"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(123, 6)
        '
        'mnuMemberReserveFix
        '
        Me.mnuMemberReserveFix.Name = "mnuMemberReserveFix"
        Me.mnuMemberReserveFix.Size = New System.Drawing.Size(126, 22)
        Me.mnuMemberReserveFix.Text = "확정"
        '
        'mnuMemberReserveCancel
        '
        Me.mnuMemberReserveCancel.Name = "mnuMemberReserveCancel"
        Me.mnuMemberReserveCancel.Size = New System.Drawing.Size(126, 22)
        Me.mnuMemberReserveCancel.Text = "취소"
        '
        'mnuMemberReserveNoShow
        '
        Me.mnuMemberReserveNoShow.Name = "mnuMemberReserveNoShow"
        Me.mnuMemberReserveNoShow.Size = New System.Drawing.Size(126, 22)
        Me.mnuMemberReserveNoShow.Text = "부도"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(123, 6)
        '
        'mnuMemberReserveModify
        '
        Me.mnuMemberReserveModify.Name = "mnuMemberReserveModify"
        Me.mnuMemberReserveModify.Size = New System.Drawing.Size(126, 22)
        Me.mnuMemberReserveModify.Text = "수정"
        '
        'mnuMemberReserveDelete
        '
        Me.mnuMemberReserveDelete.Name = "mnuMemberReserveDelete"
        Me.mnuMemberReserveDelete.Size = New System.Drawing.Size(126, 22)
        Me.mnuMemberReserveDelete.Text = "삭제"
        '
        'cmsCounsel
        '
        Me.cmsCounsel.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuMemberCounselAdd, Me.mnuMemberCounselReply, Me.mnuMemberCounselAttachFile, Me.ToolStripSeparator6, Me.mnuMemberCounselModify, Me.mnuMemberCounselRemove})
        Me.cmsCounsel.Name = "ContextMenuStrip1"
        Me.cmsCounsel.Size = New System.Drawing.Size(155, 120)
        '
        'mnuMemberCounselAdd
        '
        Me.mnuMemberCounselAdd.Name = "mnuMemberCounselAdd"
        Me.mnuMemberCounselAdd.Size = New System.Drawing.Size(154, 22)
        Me.mnuMemberCounselAdd.Text = "상담 등록"
        '
        'mnuMemberCounselReply
        '
        Me.mnuMemberCounselReply.Name = "mnuMemberCounselReply"
        Me.mnuMemberCounselReply.Size = New System.Drawing.Size(154, 22)
        Me.mnuMemberCounselReply.Text = "상담 답변"
        '
        'mnuMemberCounselAttachFile
        '
        Me.mnuMemberCounselAttachFile.Name = "mnuMemberCounselAttachFile"
        Me.mnuMemberCounselAttachFile.Size = New System.Drawing.Size(154, 22)
        Me.mnuMemberCounselAttachFile.Text = "첨부 파일 저장"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(151, 6)
        '
        'mnuMemberCounselModify
        '
        Me.mnuMemberCounselModify.Name = "mnuMemberCounselModify"
        Me.mnuMemberCounselModify.Size = New System.Drawing.Size(154, 22)
        Me.mnuMemberCounselModify.Text = "수정"
        '
        'mnuMemberCounselRemove
        '
        Me.mnuMemberCounselRemove.Name = "mnuMemberCounselRemove"
        Me.mnuMemberCounselRemove.Size = New System.Drawing.Size(154, 22)
        Me.mnuMemberCounselRemove.Text = "삭제"
        '
        'BackgroundWorker2
        '
        Me.BackgroundWorker2.WorkerSupportsCancellation = True
        '
        'BackgroundWorker3
        '
        Me.BackgroundWorker3.WorkerSupportsCancellation = True
        '
        'chkMemberInfoRent
        '
        Me.chkMemberInfoRent.BackColor = System.Drawing.Color.Transparent
        Me.chkMemberInfoRent.Checked = True
        Me.chkMemberInfoRent.EventEnabled = True
        Me.chkMemberInfoRent.fnGetText = " "
        Me.chkMemberInfoRent.Location = New System.Drawing.Point(8, 9)
        Me.chkMemberInfoRent.Name = "chkMemberInfoRent"
        Me.chkMemberInfoRent.Size = New System.Drawing.Size(24, 23)
        Me.chkMemberInfoRent.TabIndex = 45
        '
        'dtpMemberInfoRent
        '
        Me.dtpMemberInfoRent.BackColor = System.Drawing.Color.WhiteSmoke
        Me.dtpMemberInfoRent.fnSetFastDateView = False
        Me.dtpMemberInfoRent.fnSetViewMode = RiverControl.rcDateTermSearch.ViewMode.YearMonthDay
        Me.dtpMemberInfoRent.Location = New System.Drawing.Point(32, 8)
        Me.dtpMemberInfoRent.Name = "dtpMemberInfoRent"
        Me.dtpMemberInfoRent.Size = New System.Drawing.Size(304, 25)
        Me.dtpMemberInfoRent.TabIndex = 46
        '
        'ucMemberInfoDetail
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.pnlMemberMemo)
        Me.Controls.Add(Me.pnlMemberMemoModify)
        Me.Controls.Add(Me.pnlDetail)
        Me.Controls.Add(Me.Splitter2)
        Me.Controls.Add(Me.pnlBase)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("맑은 고딕", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(129, Byte))
        Me.Name = "ucMemberInfoDetail"
        Me.Size = New System.Drawing.Size(1348, 768)
        Me.pnlBase.ResumeLayout(False)
        Me.pnlMemberTagMain.ResumeLayout(False)
        Me.pnlMemberFriendMain.ResumeLayout(False)
        Me.pnlMemberInfo.ResumeLayout(False)
        Me.pnlMemberInfo.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.pnlNoPhoto.ResumeLayout(False)
        Me.pnlNoPhoto.PerformLayout()
        Me.pnlMemberName.ResumeLayout(False)
        Me.pnlPhoto.ResumeLayout(False)
        Me.pnlSummaryInfo.ResumeLayout(False)
        Me.pnlSummaryInfo.PerformLayout()
        Me.pnlCompanyInfo.ResumeLayout(False)
        Me.pnlCompanyInfo.PerformLayout()
        Me.pnlMemberPlan.ResumeLayout(False)
        Me.pnlMemberMemo.ResumeLayout(False)
        Me.pnlMemberMemo.PerformLayout()
        Me.pnlMemberMemoModify.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.tabMemberPayNewService.ResumeLayout(False)
        Me.RiverPanel13.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.tabMemberPayRent.ResumeLayout(False)
        Me.RiverPanel15.ResumeLayout(False)
        Me.Panel17.ResumeLayout(False)
        Me.tabMemberPayNew.ResumeLayout(False)
        Me.RiverPanel14.ResumeLayout(False)
        Me.Panel16.ResumeLayout(False)
        Me.Panel15.ResumeLayout(False)
        Me.tabMemberPayTransaction.ResumeLayout(False)
        Me.RiverPanel16.ResumeLayout(False)
        Me.Panel18.ResumeLayout(False)
        Me.tabMemberPayment.ResumeLayout(False)
        Me.RiverPanel8.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.tabMemberPlan.ResumeLayout(False)
        Me.RiverPanel6.ResumeLayout(False)
        Me.Panel9.ResumeLayout(False)
        Me.tabMemberMemo.ResumeLayout(False)
        Me.RiverPanel11.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.tabMemberReserve.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.tabMemberCounsel.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.tabMemberAttend.ResumeLayout(False)
        Me.RiverPanel3.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.tabMemberPoint.ResumeLayout(False)
        Me.RiverPanel4.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.tabMemberFile.ResumeLayout(False)
        Me.RiverPanel12.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.Panel12.PerformLayout()
        Me.tabMemberLogis.ResumeLayout(False)
        Me.RiverPanel5.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.tabMemberMessage.ResumeLayout(False)
        Me.RiverPanel9.ResumeLayout(False)
        Me.Panel11.ResumeLayout(False)
        Me.tabMemberCall.ResumeLayout(False)
        Me.RiverPanel7.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.pnlDetail.ResumeLayout(False)
        Me.pnlMemberInfoDetail.ResumeLayout(False)
        Me.cmsPayment.ResumeLayout(False)
        Me.cmsReserve.ResumeLayout(False)
        Me.cmsCounsel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
