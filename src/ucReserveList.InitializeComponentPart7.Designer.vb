Partial Class ucReserveList
    Inherits uc00UserControl

    'NOTE: 다음 프로시저는 Windows Form 디자이너에 필요합니다.
    'Windows Form 디자이너를 사용하여 수정할 수 있습니다.  
    'Windows Form 디자이너에서는 코드 편집기를 사용하여 수정하지 마십시오.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(ucReserveList))
        Me.btnListExcel.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.sbsLight
        Me.btnListExcel.fnHelpButton = False
        Me.btnListExcel.fnRightPadding = 0
        Me.btnListExcel.fnSoftButton = True
        Me.btnListExcel.Location = New System.Drawing.Point(1168, 8)
        Me.btnListExcel.Name = "btnListExcel"
        Me.btnListExcel.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.LGFlat
        Me.btnListExcel.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnListExcel.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnListExcel.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnListExcel.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnListExcel.SetFocusMark = True
        Me.btnListExcel.SetImageXGap = 0
        Me.btnListExcel.SetImageYGap = 0
        Me.btnListExcel.SetLeftRounding = True
        Me.btnListExcel.SetOnOff = True
        Me.btnListExcel.SetRightRounding = True
        Me.btnListExcel.SetSubTextMode = False
        Me.btnListExcel.SetXGap = 0
        Me.btnListExcel.SetYGap = 0
        Me.btnListExcel.Size = New System.Drawing.Size(72, 32)
        Me.btnListExcel.TabIndex = 11
        Me.btnListExcel.Text = "엑셀"
        Me.btnListExcel.UseVisualStyleBackColor = False
        '
        'btnListReserveRemove
        '
        Me.btnListReserveRemove.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnListReserveRemove.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.sbsDark
        Me.btnListReserveRemove.fnHelpButton = False
        Me.btnListReserveRemove.fnRightPadding = 0
        Me.btnListReserveRemove.fnSoftButton = True
        Me.btnListReserveRemove.Location = New System.Drawing.Point(416, 8)
        Me.btnListReserveRemove.Name = "btnListReserveRemove"
        Me.btnListReserveRemove.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.LGFlat
        Me.btnListReserveRemove.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnListReserveRemove.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnListReserveRemove.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnListReserveRemove.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnListReserveRemove.SetFocusMark = True
        Me.btnListReserveRemove.SetImageXGap = 0
        Me.btnListReserveRemove.SetImageYGap = 0
        Me.btnListReserveRemove.SetLeftRounding = True
        Me.btnListReserveRemove.SetOnOff = True
        Me.btnListReserveRemove.SetRightRounding = True
        Me.btnListReserveRemove.SetSubTextMode = False
        Me.btnListReserveRemove.SetXGap = 0
        Me.btnListReserveRemove.SetYGap = 0
        Me.btnListReserveRemove.Size = New System.Drawing.Size(72, 32)
        Me.btnListReserveRemove.TabIndex = 5
        Me.btnListReserveRemove.Text = "예약 삭제"
        Me.btnListReserveRemove.UseVisualStyleBackColor = False
        '
        'btnListReserveModify
        '
        Me.btnListReserveModify.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnListReserveModify.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.sbsDark
        Me.btnListReserveModify.fnHelpButton = False
        Me.btnListReserveModify.fnRightPadding = 0
        Me.btnListReserveModify.fnSoftButton = True
        Me.btnListReserveModify.Location = New System.Drawing.Point(256, 8)
        Me.btnListReserveModify.Name = "btnListReserveModify"
        Me.btnListReserveModify.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.LGFlat
        Me.btnListReserveModify.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnListReserveModify.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnListReserveModify.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnListReserveModify.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnListReserveModify.SetFocusMark = True
        Me.btnListReserveModify.SetImageXGap = 0
        Me.btnListReserveModify.SetImageYGap = 0
        Me.btnListReserveModify.SetLeftRounding = True
        Me.btnListReserveModify.SetOnOff = True
        Me.btnListReserveModify.SetRightRounding = True
        Me.btnListReserveModify.SetSubTextMode = False
        Me.btnListReserveModify.SetXGap = 0
        Me.btnListReserveModify.SetYGap = 0
        Me.btnListReserveModify.Size = New System.Drawing.Size(72, 32)
        Me.btnListReserveModify.TabIndex = 3
        Me.btnListReserveModify.Text = "예약 수정"
        Me.btnListReserveModify.UseVisualStyleBackColor = False
        '
        'btnReserveRefresh2
        '
        Me.btnReserveRefresh2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnReserveRefresh2.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.sbsImageOnly
        Me.btnReserveRefresh2.fnHelpButton = False
        Me.btnReserveRefresh2.fnRightPadding = 0
        Me.btnReserveRefresh2.fnSoftButton = True
        Me.btnReserveRefresh2.Image = My.Resources.Resources.arrow_refresh
        Me.btnReserveRefresh2.Location = New System.Drawing.Point(8, 8)
        Me.btnReserveRefresh2.Name = "btnReserveRefresh2"
        Me.btnReserveRefresh2.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.LGFlat
        Me.btnReserveRefresh2.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnReserveRefresh2.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnReserveRefresh2.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnReserveRefresh2.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnReserveRefresh2.SetFocusMark = True
        Me.btnReserveRefresh2.SetImageXGap = 0
        Me.btnReserveRefresh2.SetImageYGap = 0
        Me.btnReserveRefresh2.SetLeftRounding = True
        Me.btnReserveRefresh2.SetOnOff = True
        Me.btnReserveRefresh2.SetRightRounding = True
        Me.btnReserveRefresh2.SetSubTextMode = False
        Me.btnReserveRefresh2.SetXGap = 0
        Me.btnReserveRefresh2.SetYGap = 0
        Me.btnReserveRefresh2.Size = New System.Drawing.Size(32, 32)
        Me.btnReserveRefresh2.TabIndex = 0
        Me.btnReserveRefresh2.Text = " "
        Me.btnReserveRefresh2.UseVisualStyleBackColor = False
        '
        'imgNew
        '
        Me.imgNew.ImageStream = CType(resources.GetObject("imgNew.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgNew.TransparentColor = System.Drawing.Color.Transparent
        Me.imgNew.Images.SetKeyName(0, "default_newarticle_10x10.png")
        '
        'BackgroundWorker1
        '
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        '
        'imgReserve
        '
        Me.imgReserve.ImageStream = CType(resources.GetObject("imgReserve.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgReserve.TransparentColor = System.Drawing.Color.Transparent
        Me.imgReserve.Images.SetKeyName(0, "icon_reserve_ing.png")
        Me.imgReserve.Images.SetKeyName(1, "icon_reserve_new.png")
        Me.imgReserve.Images.SetKeyName(2, "icon_reserve_close.png")
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.Location = New System.Drawing.Point(656, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(8, 32)
        Me.Label1.TabIndex = 9
        '
        'btnListReserveRemoveAll
        '
        Me.btnListReserveRemoveAll.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnListReserveRemoveAll.fnButtonStyle = RiverControl.RiverButtonTop.ButtonStyle.sbsDark
        Me.btnListReserveRemoveAll.fnHelpButton = False
        Me.btnListReserveRemoveAll.fnRightPadding = 0
        Me.btnListReserveRemoveAll.fnSoftButton = True
        Me.btnListReserveRemoveAll.Location = New System.Drawing.Point(496, 8)
        Me.btnListReserveRemoveAll.Name = "btnListReserveRemoveAll"
        Me.btnListReserveRemoveAll.SetButtonStyle = RiverControl.RiverButton.ButtonColorStyle.LGFlat
        Me.btnListReserveRemoveAll.SetFlatColorClick = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(99, Byte), Integer), CType(CType(164, Byte), Integer))
        Me.btnListReserveRemoveAll.SetFlatColorNormal = System.Drawing.Color.FromArgb(CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer), CType(CType(42, Byte), Integer))
        Me.btnListReserveRemoveAll.SetFlatColorOutline = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.btnListReserveRemoveAll.SetFlatColorOver = System.Drawing.Color.FromArgb(CType(CType(70, Byte), Integer), CType(CType(146, Byte), Integer), CType(CType(216, Byte), Integer))
        Me.btnListReserveRemoveAll.SetFocusMark = True
        Me.btnListReserveRemoveAll.SetImageXGap = 0
        Me.btnListReserveRemoveAll.SetImageYGap = 0
        Me.btnListReserveRemoveAll.SetLeftRounding = True
        Me.btnListReserveRemoveAll.SetOnOff = True
        Me.btnListReserveRemoveAll.SetRightRounding = True
        Me.btnListReserveRemoveAll.SetSubTextMode = False
        Me.btnListReserveRemoveAll.SetXGap = 0
        Me.btnListReserveRemoveAll.SetYGap = 0
        Me.btnListReserveRemoveAll.Size = New System.Drawing.Size(72, 32)
        Me.btnListReserveRemoveAll.TabIndex = 39
        Me.btnListReserveRemoveAll.Text = "일괄 삭제"
        Me.btnListReserveRemoveAll.UseVisualStyleBackColor = False
        '
        'ucReserveList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ucReserveList"
        Me.Size = New System.Drawing.Size(1330, 600)
        Me.Controls.SetChildIndex(Me.TabControl1, 0)
        Me.Controls.SetChildIndex(Me.pnlProgress, 0)
        CType(Me.dt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabToday.ResumeLayout(False)
        Me.RiverPanel3.ResumeLayout(False)
        Me.pnlSearchToday.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.tabOutReserve.ResumeLayout(False)
        Me.RiverPanel7.ResumeLayout(False)
        Me.Panel13.ResumeLayout(False)
        Me.Panel13.PerformLayout()
        Me.Panel14.ResumeLayout(False)
        Me.tabWeek.ResumeLayout(False)
        Me.RiverPanel4.ResumeLayout(False)
        CType(Me.dayWeek, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel7.ResumeLayout(False)
        Me.Panel8.ResumeLayout(False)
        Me.tabUserList.ResumeLayout(False)
        Me.RiverPanel5.ResumeLayout(False)
        CType(Me.dayUser, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel9.ResumeLayout(False)
        Me.Panel10.ResumeLayout(False)
        Me.tabRoom.ResumeLayout(False)
        Me.RiverPanel6.ResumeLayout(False)
        CType(Me.dayRoom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel11.ResumeLayout(False)
        Me.Panel12.ResumeLayout(False)
        Me.tabTable.ResumeLayout(False)
        Me.RiverPanel1.ResumeLayout(False)
        Me.pnlSearchOption.ResumeLayout(False)
        Me.pnlSearchOption.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.tabReserveList.ResumeLayout(False)
        Me.RiverPanel2.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
