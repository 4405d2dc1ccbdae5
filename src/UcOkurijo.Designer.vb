<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcOkurijo
    Inherits System.Windows.Forms.UserControl

    'UserControl はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(UcOkurijo))
		Me.pnlTok = New System.Windows.Forms.Panel
		Me.lblTokNm2 = New System.Windows.Forms.Label
		Me.lblTokKeisho = New System.Windows.Forms.Label
		Me.lblTokNm1 = New System.Windows.Forms.Label
		Me.pnlJisha = New System.Windows.Forms.Panel
		Me.lblJishaFax = New System.Windows.Forms.Label
		Me.lblJishaTel = New System.Windows.Forms.Label
		Me.lblJishaNm2 = New System.Windows.Forms.Label
		Me.lblJishaYubinNo = New System.Windows.Forms.Label
		Me.lblJishaAdr1 = New System.Windows.Forms.Label
		Me.lblJishaNm1 = New System.Windows.Forms.Label
		Me.lblJishaAdr2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.txtOkurijoTitleStr = New CsControl.CsTextBox
		Me.txtOkurijoMemoStr = New CsControl.CsTextBox
		Me.txtOkurijoAnnaiStr = New CsControl.CsTextBox
		Me.pnlTok.SuspendLayout()
		Me.pnlJisha.SuspendLayout()
		Me.SuspendLayout()
		' 
		' pnlTok
		' 
		Me.pnlTok.BackColor = System.Drawing.Color.FloralWhite
		Me.pnlTok.Controls.Add(Me.lblTokNm2)
		Me.pnlTok.Controls.Add(Me.lblTokKeisho)
		Me.pnlTok.Controls.Add(Me.lblTokNm1)
		Me.pnlTok.Cursor = System.Windows.Forms.Cursors.Hand
		Me.pnlTok.Font = New System.Drawing.Font("ＭＳ ゴシック", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.pnlTok.Location = New System.Drawing.Point(18, 18)
		Me.pnlTok.Name = "pnlTok"
		Me.pnlTok.Size = New System.Drawing.Size(268, 36)
		Me.pnlTok.TabIndex = 0
		' 
		' lblTokNm2
		' 
		Me.lblTokNm2.AutoSize = True
		Me.lblTokNm2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblTokNm2.Location = New System.Drawing.Point(3, 21)
		Me.lblTokNm2.Name = "lblTokNm2"
		Me.lblTokNm2.Size = New System.Drawing.Size(65, 12)
		Me.lblTokNm2.TabIndex = 1
		Me.lblTokNm2.Text = "得意先名２"
		' 
		' lblTokKeisho
		' 
		Me.lblTokKeisho.AutoSize = True
		Me.lblTokKeisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblTokKeisho.Location = New System.Drawing.Point(236, 21)
		Me.lblTokKeisho.Name = "lblTokKeisho"
		Me.lblTokKeisho.Size = New System.Drawing.Size(29, 12)
		Me.lblTokKeisho.TabIndex = 2
		Me.lblTokKeisho.Text = "敬称"
		' 
		' lblTokNm1
		' 
		Me.lblTokNm1.AutoSize = True
		Me.lblTokNm1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblTokNm1.Location = New System.Drawing.Point(3, 3)
		Me.lblTokNm1.Name = "lblTokNm1"
		Me.lblTokNm1.Size = New System.Drawing.Size(65, 12)
		Me.lblTokNm1.TabIndex = 0
		Me.lblTokNm1.Text = "得意先名１"
		' 
		' pnlJisha
		' 
		Me.pnlJisha.BackColor = System.Drawing.Color.FloralWhite
		Me.pnlJisha.Controls.Add(Me.lblJishaFax)
		Me.pnlJisha.Controls.Add(Me.lblJishaTel)
		Me.pnlJisha.Controls.Add(Me.lblJishaNm2)
		Me.pnlJisha.Controls.Add(Me.lblJishaYubinNo)
		Me.pnlJisha.Controls.Add(Me.lblJishaAdr1)
		Me.pnlJisha.Controls.Add(Me.lblJishaNm1)
		Me.pnlJisha.Controls.Add(Me.lblJishaAdr2)
		Me.pnlJisha.Cursor = System.Windows.Forms.Cursors.Hand
		Me.pnlJisha.Font = New System.Drawing.Font("ＭＳ ゴシック", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.pnlJisha.Location = New System.Drawing.Point(400, 34)
		Me.pnlJisha.Name = "pnlJisha"
		Me.pnlJisha.Size = New System.Drawing.Size(254, 116)
		Me.pnlJisha.TabIndex = 1
		' 
		' lblJishaFax
		' 
		Me.lblJishaFax.AutoSize = True
		Me.lblJishaFax.Font = New System.Drawing.Font("ＭＳ ゴシック", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblJishaFax.Location = New System.Drawing.Point(128, 98)
		Me.lblJishaFax.Name = "lblJishaFax"
		Me.lblJishaFax.Size = New System.Drawing.Size(125, 12)
		Me.lblJishaFax.TabIndex = 6
		Me.lblJishaFax.Text = "FAX 1234567890123456"
		' 
		' lblJishaTel
		' 
		Me.lblJishaTel.AutoSize = True
		Me.lblJishaTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblJishaTel.Location = New System.Drawing.Point(3, 98)
		Me.lblJishaTel.Name = "lblJishaTel"
		Me.lblJishaTel.Size = New System.Drawing.Size(125, 12)
		Me.lblJishaTel.TabIndex = 5
		Me.lblJishaTel.Text = "TEL 1234567890123456"
		' 
		' lblJishaNm2
		' 
		Me.lblJishaNm2.AutoSize = True
		Me.lblJishaNm2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblJishaNm2.Location = New System.Drawing.Point(3, 26)
		Me.lblJishaNm2.Name = "lblJishaNm2"
		Me.lblJishaNm2.Size = New System.Drawing.Size(53, 12)
		Me.lblJishaNm2.TabIndex = 1
		Me.lblJishaNm2.Text = "自社名２"
		' 
		' lblJishaYubinNo
		' 
		Me.lblJishaYubinNo.AutoSize = True
		Me.lblJishaYubinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblJishaYubinNo.Location = New System.Drawing.Point(3, 44)
		Me.lblJishaYubinNo.Name = "lblJishaYubinNo"
		Me.lblJishaYubinNo.Size = New System.Drawing.Size(17, 12)
		Me.lblJishaYubinNo.TabIndex = 2
		Me.lblJishaYubinNo.Text = "〒"
		' 
		' lblJishaAdr1
		' 
		Me.lblJishaAdr1.AutoSize = True
		Me.lblJishaAdr1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblJishaAdr1.Location = New System.Drawing.Point(3, 62)
		Me.lblJishaAdr1.Name = "lblJishaAdr1"
		Me.lblJishaAdr1.Size = New System.Drawing.Size(257, 12)
		Me.lblJishaAdr1.TabIndex = 3
		Me.lblJishaAdr1.Text = "住所１--５６７８９０１２３４５６７８９０あ"
		' 
		' lblJishaNm1
		' 
		Me.lblJishaNm1.AutoSize = True
		Me.lblJishaNm1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblJishaNm1.Location = New System.Drawing.Point(3, 8)
		Me.lblJishaNm1.Name = "lblJishaNm1"
		Me.lblJishaNm1.Size = New System.Drawing.Size(53, 12)
		Me.lblJishaNm1.TabIndex = 0
		Me.lblJishaNm1.Text = "自社名１"
		' 
		' lblJishaAdr2
		' 
		Me.lblJishaAdr2.AutoSize = True
		Me.lblJishaAdr2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lblJishaAdr2.Location = New System.Drawing.Point(3, 80)
		Me.lblJishaAdr2.Name = "lblJishaAdr2"
		Me.lblJishaAdr2.Size = New System.Drawing.Size(41, 12)
		Me.lblJishaAdr2.TabIndex = 4
		Me.lblJishaAdr2.Text = "住所２"
		' 
		' Label1
		' 
		Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label1.Location = New System.Drawing.Point(3, 303)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(669, 22)
		Me.Label1.TabIndex = 4
		Me.Label1.Text = "記"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		' 
		' txtOkurijoTitleStr
		' 
		Me.txtOkurijoTitleStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtOkurijoTitleStr.Font = New System.Drawing.Font("ＭＳ ゴシック", 15.75F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtOkurijoTitleStr.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtOkurijoTitleStr.IsEnterToNextControl = True
		Me.txtOkurijoTitleStr.Location = New System.Drawing.Point(20, 156)
		Me.txtOkurijoTitleStr.MaxByteLength = 40
		Me.txtOkurijoTitleStr.Name = "txtOkurijoTitleStr"
		Me.txtOkurijoTitleStr.Size = New System.Drawing.Size(634, 28)
		Me.txtOkurijoTitleStr.TabIndex = 2
		Me.txtOkurijoTitleStr.Text = "書 類 送 付 の ご 案 内"
		Me.txtOkurijoTitleStr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		' 
		' txtOkurijoMemoStr
		' 
		Me.txtOkurijoMemoStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtOkurijoMemoStr.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtOkurijoMemoStr.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtOkurijoMemoStr.Location = New System.Drawing.Point(20, 327)
		Me.txtOkurijoMemoStr.MaxByteLength = 1800
		Me.txtOkurijoMemoStr.Multiline = True
		Me.txtOkurijoMemoStr.Name = "txtOkurijoMemoStr"
		Me.txtOkurijoMemoStr.Size = New System.Drawing.Size(634, 267)
		Me.txtOkurijoMemoStr.TabIndex = 5
		Me.txtOkurijoMemoStr.Text = "送付書類" & ControlChars.Cr & ControlChars.Lf & "　1、請求書" & "　　　　　　　　　　" & "　　　　　　　　　　" & "　　　　　　　　　　" & "1通"
		' 
		' txtOkurijoAnnaiStr
		' 
		Me.txtOkurijoAnnaiStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtOkurijoAnnaiStr.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.txtOkurijoAnnaiStr.ImeMode = System.Windows.Forms.ImeMode.Hiragana
		Me.txtOkurijoAnnaiStr.Location = New System.Drawing.Point(20, 190)
		Me.txtOkurijoAnnaiStr.MaxByteLength = 720
		Me.txtOkurijoAnnaiStr.Multiline = True
		Me.txtOkurijoAnnaiStr.Name = "txtOkurijoAnnaiStr"
		Me.txtOkurijoAnnaiStr.Size = New System.Drawing.Size(634, 111)
		Me.txtOkurijoAnnaiStr.TabIndex = 3
		Me.txtOkurijoAnnaiStr.Text = resources.GetString("txtOkurijoAnnaiStr.Text")
		' 
		' UcOkurijo
		' 
		Me.AutoScaleDimensions = New System.Drawing.SizeF(96F, 96F)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
		Me.BackColor = System.Drawing.Color.WhiteSmoke
		Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
		Me.Controls.Add(Me.txtOkurijoTitleStr)
		Me.Controls.Add(Me.txtOkurijoMemoStr)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.txtOkurijoAnnaiStr)
		Me.Controls.Add(Me.pnlTok)
		Me.Controls.Add(Me.pnlJisha)
		Me.Name = "UcOkurijo"
		Me.Size = New System.Drawing.Size(675, 610)
		Me.pnlTok.ResumeLayout(False)
		Me.pnlTok.PerformLayout()
		Me.pnlJisha.ResumeLayout(False)
		Me.pnlJisha.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub
	Friend WithEvents pnlTok As System.Windows.Forms.Panel
	Friend WithEvents lblTokNm2 As System.Windows.Forms.Label
	Friend WithEvents lblTokKeisho As System.Windows.Forms.Label
	Friend WithEvents lblTokNm1 As System.Windows.Forms.Label
	Friend WithEvents pnlJisha As System.Windows.Forms.Panel
	Friend WithEvents lblJishaFax As System.Windows.Forms.Label
	Friend WithEvents lblJishaTel As System.Windows.Forms.Label
	Friend WithEvents lblJishaNm2 As System.Windows.Forms.Label
	Friend WithEvents lblJishaYubinNo As System.Windows.Forms.Label
	Friend WithEvents lblJishaAdr1 As System.Windows.Forms.Label
	Friend WithEvents lblJishaNm1 As System.Windows.Forms.Label
	Friend WithEvents lblJishaAdr2 As System.Windows.Forms.Label
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents txtOkurijoAnnaiStr As CsControl.CsTextBox
	Friend WithEvents txtOkurijoMemoStr As CsControl.CsTextBox
	Friend WithEvents txtOkurijoTitleStr As CsControl.CsTextBox
End Class
