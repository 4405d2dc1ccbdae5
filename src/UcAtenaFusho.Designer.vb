<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UcAtenaFusho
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.pnlJisha = New System.Windows.Forms.Panel
        Me.lblJishaFax = New System.Windows.Forms.Label
        Me.lblJishaTel = New System.Windows.Forms.Label
        Me.lblJishaNm2 = New System.Windows.Forms.Label
        Me.lblJishaYubinNo = New System.Windows.Forms.Label
        Me.lblJishaAdr1 = New System.Windows.Forms.Label
        Me.lblJishaNm1 = New System.Windows.Forms.Label
        Me.lblJishaAdr2 = New System.Windows.Forms.Label
        Me.pnlTok = New System.Windows.Forms.Panel
        Me.lblTokNm2 = New System.Windows.Forms.Label
        Me.lblTokKeisho = New System.Windows.Forms.Label
        Me.lblTokYubinNo = New System.Windows.Forms.Label
        Me.lblTokAdr1 = New System.Windows.Forms.Label
        Me.lblTokNm1 = New System.Windows.Forms.Label
        Me.lblTokAdr2 = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.pnlJisha.SuspendLayout()
        Me.pnlTok.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BackgroundImage = My.Resources.Resources.atena_fusho
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.pnlJisha)
        Me.Panel1.Controls.Add(Me.pnlTok)
        Me.Panel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Panel1.Location = New System.Drawing.Point(176, 8)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(306, 602)
        Me.Panel1.TabIndex = 0
        '
        'pnlJisha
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
        Me.pnlJisha.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlJisha.Location = New System.Drawing.Point(38, 470)
        Me.pnlJisha.Name = "pnlJisha"
        Me.pnlJisha.Size = New System.Drawing.Size(254, 116)
        Me.pnlJisha.TabIndex = 15
        '
        'lblJishaFax
        '
        Me.lblJishaFax.AutoSize = True
        Me.lblJishaFax.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJishaFax.Location = New System.Drawing.Point(128, 98)
        Me.lblJishaFax.Margin = New System.Windows.Forms.Padding(3)
        Me.lblJishaFax.Name = "lblJishaFax"
        Me.lblJishaFax.Size = New System.Drawing.Size(125, 12)
        Me.lblJishaFax.TabIndex = 12
        Me.lblJishaFax.Text = "FAX 1234567890123456"
        '
        'lblJishaTel
        '
        Me.lblJishaTel.AutoSize = True
        Me.lblJishaTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJishaTel.Location = New System.Drawing.Point(3, 98)
        Me.lblJishaTel.Margin = New System.Windows.Forms.Padding(3)
        Me.lblJishaTel.Name = "lblJishaTel"
        Me.lblJishaTel.Size = New System.Drawing.Size(125, 12)
        Me.lblJishaTel.TabIndex = 11
        Me.lblJishaTel.Text = "TEL 1234567890123456"
        '
        'lblJishaNm2
        '
        Me.lblJishaNm2.AutoSize = True
        Me.lblJishaNm2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJishaNm2.Location = New System.Drawing.Point(3, 26)
        Me.lblJishaNm2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblJishaNm2.Name = "lblJishaNm2"
        Me.lblJishaNm2.Size = New System.Drawing.Size(53, 12)
        Me.lblJishaNm2.TabIndex = 10
        Me.lblJishaNm2.Text = "自社名２"
        '
        'lblJishaYubinNo
        '
        Me.lblJishaYubinNo.AutoSize = True
        Me.lblJishaYubinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJishaYubinNo.Location = New System.Drawing.Point(3, 44)
        Me.lblJishaYubinNo.Margin = New System.Windows.Forms.Padding(3)
        Me.lblJishaYubinNo.Name = "lblJishaYubinNo"
        Me.lblJishaYubinNo.Size = New System.Drawing.Size(17, 12)
        Me.lblJishaYubinNo.TabIndex = 6
        Me.lblJishaYubinNo.Text = "〒"
        '
        'lblJishaAdr1
        '
        Me.lblJishaAdr1.AutoSize = True
        Me.lblJishaAdr1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJishaAdr1.Location = New System.Drawing.Point(3, 62)
        Me.lblJishaAdr1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblJishaAdr1.Name = "lblJishaAdr1"
        Me.lblJishaAdr1.Size = New System.Drawing.Size(41, 12)
        Me.lblJishaAdr1.TabIndex = 7
        Me.lblJishaAdr1.Text = "住所１"
        '
        'lblJishaNm1
        '
        Me.lblJishaNm1.AutoSize = True
        Me.lblJishaNm1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJishaNm1.Location = New System.Drawing.Point(3, 8)
        Me.lblJishaNm1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblJishaNm1.Name = "lblJishaNm1"
        Me.lblJishaNm1.Size = New System.Drawing.Size(53, 12)
        Me.lblJishaNm1.TabIndex = 9
        Me.lblJishaNm1.Text = "自社名１"
        '
        'lblJishaAdr2
        '
        Me.lblJishaAdr2.AutoSize = True
        Me.lblJishaAdr2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJishaAdr2.Location = New System.Drawing.Point(3, 80)
        Me.lblJishaAdr2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblJishaAdr2.Name = "lblJishaAdr2"
        Me.lblJishaAdr2.Size = New System.Drawing.Size(41, 12)
        Me.lblJishaAdr2.TabIndex = 8
        Me.lblJishaAdr2.Text = "住所２"
        '
        'pnlTok
        '
        Me.pnlTok.BackColor = System.Drawing.Color.FloralWhite
        Me.pnlTok.Controls.Add(Me.lblTokNm2)
        Me.pnlTok.Controls.Add(Me.lblTokKeisho)
        Me.pnlTok.Controls.Add(Me.lblTokYubinNo)
        Me.pnlTok.Controls.Add(Me.lblTokAdr1)
        Me.pnlTok.Controls.Add(Me.lblTokNm1)
        Me.pnlTok.Controls.Add(Me.lblTokAdr2)
        Me.pnlTok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnlTok.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlTok.Location = New System.Drawing.Point(18, 176)
        Me.pnlTok.Name = "pnlTok"
        Me.pnlTok.Size = New System.Drawing.Size(268, 112)
        Me.pnlTok.TabIndex = 12
        '
        'lblTokNm2
        '
        Me.lblTokNm2.AutoSize = True
        Me.lblTokNm2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokNm2.Location = New System.Drawing.Point(3, 92)
        Me.lblTokNm2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTokNm2.Name = "lblTokNm2"
        Me.lblTokNm2.Size = New System.Drawing.Size(65, 12)
        Me.lblTokNm2.TabIndex = 10
        Me.lblTokNm2.Text = "得意先名２"
        '
        'lblTokKeisho
        '
        Me.lblTokKeisho.AutoSize = True
        Me.lblTokKeisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokKeisho.Location = New System.Drawing.Point(236, 92)
        Me.lblTokKeisho.Name = "lblTokKeisho"
        Me.lblTokKeisho.Size = New System.Drawing.Size(29, 12)
        Me.lblTokKeisho.TabIndex = 11
        Me.lblTokKeisho.Text = "敬称"
        '
        'lblTokYubinNo
        '
        Me.lblTokYubinNo.AutoSize = True
        Me.lblTokYubinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokYubinNo.Location = New System.Drawing.Point(3, 8)
        Me.lblTokYubinNo.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTokYubinNo.Name = "lblTokYubinNo"
        Me.lblTokYubinNo.Size = New System.Drawing.Size(65, 12)
        Me.lblTokYubinNo.TabIndex = 6
        Me.lblTokYubinNo.Text = "〒123-4567"
        '
        'lblTokAdr1
        '
        Me.lblTokAdr1.AutoSize = True
        Me.lblTokAdr1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokAdr1.Location = New System.Drawing.Point(3, 26)
        Me.lblTokAdr1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTokAdr1.Name = "lblTokAdr1"
        Me.lblTokAdr1.Size = New System.Drawing.Size(245, 12)
        Me.lblTokAdr1.TabIndex = 7
        Me.lblTokAdr1.Text = "住所１--５６７８９０１２３４５６７８９０"
        '
        'lblTokNm1
        '
        Me.lblTokNm1.AutoSize = True
        Me.lblTokNm1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokNm1.Location = New System.Drawing.Point(3, 74)
        Me.lblTokNm1.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTokNm1.Name = "lblTokNm1"
        Me.lblTokNm1.Size = New System.Drawing.Size(221, 12)
        Me.lblTokNm1.TabIndex = 9
        Me.lblTokNm1.Text = "得意先名１--７８９０１２３４５６７８"
        '
        'lblTokAdr2
        '
        Me.lblTokAdr2.AutoSize = True
        Me.lblTokAdr2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokAdr2.Location = New System.Drawing.Point(3, 44)
        Me.lblTokAdr2.Margin = New System.Windows.Forms.Padding(3)
        Me.lblTokAdr2.Name = "lblTokAdr2"
        Me.lblTokAdr2.Size = New System.Drawing.Size(41, 12)
        Me.lblTokAdr2.TabIndex = 8
        Me.lblTokAdr2.Text = "住所２"
        '
        'UcAtenaFusho
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Controls.Add(Me.Panel1)
        Me.Name = "UcAtenaFusho"
        Me.Size = New System.Drawing.Size(675, 748)
        Me.Panel1.ResumeLayout(False)
        Me.pnlJisha.ResumeLayout(False)
        Me.pnlJisha.PerformLayout()
        Me.pnlTok.ResumeLayout(False)
        Me.pnlTok.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pnlTok As System.Windows.Forms.Panel
    Friend WithEvents lblTokNm2 As System.Windows.Forms.Label
    Friend WithEvents lblTokKeisho As System.Windows.Forms.Label
    Friend WithEvents lblTokYubinNo As System.Windows.Forms.Label
    Friend WithEvents lblTokAdr1 As System.Windows.Forms.Label
    Friend WithEvents lblTokNm1 As System.Windows.Forms.Label
    Friend WithEvents lblTokAdr2 As System.Windows.Forms.Label
    Friend WithEvents pnlJisha As System.Windows.Forms.Panel
    Friend WithEvents lblJishaFax As System.Windows.Forms.Label
    Friend WithEvents lblJishaTel As System.Windows.Forms.Label
    Friend WithEvents lblJishaNm2 As System.Windows.Forms.Label
    Friend WithEvents lblJishaYubinNo As System.Windows.Forms.Label
    Friend WithEvents lblJishaAdr1 As System.Windows.Forms.Label
    Friend WithEvents lblJishaNm1 As System.Windows.Forms.Label
    Friend WithEvents lblJishaAdr2 As System.Windows.Forms.Label

End Class
