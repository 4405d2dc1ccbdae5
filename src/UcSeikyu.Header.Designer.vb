Partial Class UcSeikyu
    Inherits System.Windows.Forms.UserControl

    'メモ : 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeHeader()
        Me.txtTanka_1.TabIndex = 10
        Me.txtTanka_1.Text = "999,999,999"
        Me.txtTanka_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_1.Value = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtTani_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_1.IsEnterToNextControl = True
        Me.txtTani_1.Location = New System.Drawing.Point(485, 19)
        Me.txtTani_1.MaxByteLength = 4
        Me.txtTani_1.Name = "txtTani_1"
        Me.txtTani_1.OwnerDraw = True
        Me.txtTani_1.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_1.TabIndex = 9
        Me.txtTani_1.Text = "ああ"
        Me.txtHinNm_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_1.IsEnterToNextControl = True
        Me.txtHinNm_1.Location = New System.Drawing.Point(45, 19)
        Me.txtHinNm_1.MaxByteLength = 60
        Me.txtHinNm_1.Name = "txtHinNm_1"
        Me.txtHinNm_1.OwnerDraw = True
        Me.txtHinNm_1.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_1.TabIndex = 7
        Me.txtHinNm_1.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        Me.txtNo_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_1.InputMode = Nicevision.NvControls.InputModeType.DEC_NUM
        Me.txtNo_1.IsEnterToNextControl = True
        Me.txtNo_1.Location = New System.Drawing.Point(16, 19)
        Me.txtNo_1.MaxByteLength = 4
        Me.txtNo_1.Name = "txtNo_1"
        Me.txtNo_1.OwnerDraw = True
        Me.txtNo_1.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_1.TabIndex = 6
        Me.txtNo_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblRow_3.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_3.Location = New System.Drawing.Point(0, 55)
        Me.lblRow_3.Name = "lblRow_3"
        Me.lblRow_3.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_3.TabIndex = 124
        Me.lblRow_2.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_2.Location = New System.Drawing.Point(0, 37)
        Me.lblRow_2.Name = "lblRow_2"
        Me.lblRow_2.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_2.TabIndex = 123
        Me.lblRow_1.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_1.Location = New System.Drawing.Point(0, 19)
        Me.lblRow_1.Name = "lblRow_1"
        Me.lblRow_1.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_1.TabIndex = 122
        Me.lblRow_m.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_m.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_m.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_m.Location = New System.Drawing.Point(0, 1)
        Me.lblRow_m.Name = "lblRow_m"
        Me.lblRow_m.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_m.TabIndex = 121
        Me.txtSuu_1.AllowNull = True
        Me.txtSuu_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_1.IsEnterToNextControl = True
        Me.txtSuu_1.IsThousandsSeparator = True
        Me.txtSuu_1.Location = New System.Drawing.Point(420, 19)
        Me.txtSuu_1.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_1.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_1.Name = "txtSuu_1"
        Me.txtSuu_1.OwnerDraw = True
        Me.txtSuu_1.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_1.TabIndex = 8
        Me.txtSuu_1.Text = "-9,999,999"
        Me.txtSuu_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_1.Value = New Decimal(New Integer() {9999999, 0, 0, -2147483648})
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(3, 156)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(148, 21)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "御請求金額："
        Me.lblGokei.AutoSize = True
        Me.lblGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGokei.Location = New System.Drawing.Point(137, 156)
        Me.lblGokei.Name = "lblGokei"
        Me.lblGokei.Size = New System.Drawing.Size(46, 21)
        Me.lblGokei.TabIndex = 8
        Me.lblGokei.Text = "\0-"
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(489, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "請求日："
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(636, 24)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "請　求　書"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblAnnai.BackColor = System.Drawing.Color.FloralWhite
        Me.lblAnnai.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblAnnai.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblAnnai.Location = New System.Drawing.Point(6, 74)
        Me.lblAnnai.Name = "lblAnnai"
        Me.lblAnnai.Size = New System.Drawing.Size(402, 50)
        Me.lblAnnai.TabIndex = 4
        Me.lblAnnai.Text = "案内文" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "１２３４５６７８９０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "１２３４５６７８９０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "１２３４５６７８９０"
        Me.lblAnnai.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.dtpSeikyuDate.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dtpSeikyuDate.IsEnterToNextControl = True
        Me.dtpSeikyuDate.Location = New System.Drawing.Point(548, 25)
        Me.dtpSeikyuDate.Name = "dtpSeikyuDate"
        Me.dtpSeikyuDate.Size = New System.Drawing.Size(120, 19)
        Me.dtpSeikyuDate.TabIndex = 2
        Me.txtSeiKenmei.BorderColor = System.Drawing.Color.Empty
        Me.txtSeiKenmei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeiKenmei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSeiKenmei.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeiKenmei.IsEnterToNextControl = True
        Me.txtSeiKenmei.Location = New System.Drawing.Point(53, 130)
        Me.txtSeiKenmei.MaxByteLength = 40
        Me.txtSeiKenmei.Name = "txtSeiKenmei"
        Me.txtSeiKenmei.Size = New System.Drawing.Size(262, 19)
        Me.txtSeiKenmei.TabIndex = 6
        Me.txtSeiKenmei.Text = "１２３４５６７８９０１２３４５６７８９０"
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.dtpSeikyuDate)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lblAnnai)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblGokei)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtSeiKenmei)
        Me.Controls.Add(Me.pnlTok)
        Me.Controls.Add(Me.pnlJisha)
        Me.Controls.Add(Me.pnlBody)
        Me.Name = "UcSeikyu"
        Me.Size = New System.Drawing.Size(675, 610)
        Me.pnlJisha.ResumeLayout(False)
        Me.pnlJisha.PerformLayout()
        Me.pnlTok.ResumeLayout(False)
        Me.pnlTok.PerformLayout()
        Me.pnlBody.ResumeLayout(False)
        Me.pnlBody.PerformLayout()
        Me.pnlJishaSub.ResumeLayout(False)
        Me.pnlJishaSub.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
