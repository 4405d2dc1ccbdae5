<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSeikyuAnnaiDialog
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblAnnai = New System.Windows.Forms.Label()
        Me.txtAnnai = New KantanSeikyusho.CsControl.CsTextBox()
        Me.cmdOk = New KantanSeikyusho.CsControl.CsButton()
        Me.cmdClose = New KantanSeikyusho.CsControl.CsButton()
        Me.SuspendLayout()
        '
        'lblAnnai
        '
        Me.lblAnnai.AutoSize = True
        Me.lblAnnai.BackColor = System.Drawing.Color.Transparent
        Me.lblAnnai.Location = New System.Drawing.Point(12, 12)
        Me.lblAnnai.Name = "lblAnnai"
        Me.lblAnnai.Text = "請求書の案内文"
        '
        'txtAnnai
        '
        Me.txtAnnai.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtAnnai.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtAnnai.Location = New System.Drawing.Point(12, 30)
        Me.txtAnnai.MaxByteLength = 200
        Me.txtAnnai.Multiline = True
        Me.txtAnnai.Name = "txtAnnai"
        Me.txtAnnai.Size = New System.Drawing.Size(402, 64)
        Me.txtAnnai.TabIndex = 0
        '
        'cmdOk
        '
        Me.cmdOk.Image = My.Resources.Resources.btn_save
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(426, 12)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(70, 40)
        Me.cmdOk.TabIndex = 1
        Me.cmdOk.Text = "確定"
        Me.cmdOk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdOk.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Image = My.Resources.Resources.btn_close
        Me.cmdClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClose.Location = New System.Drawing.Point(426, 58)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(70, 40)
        Me.cmdClose.TabIndex = 2
        Me.cmdClose.Text = "終了"
        Me.cmdClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'FrmSeikyuAnnaiDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.dialogbackground
        Me.ClientSize = New System.Drawing.Size(508, 110)
        Me.Controls.Add(Me.lblAnnai)
        Me.Controls.Add(Me.txtAnnai)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.cmdClose)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSeikyuAnnaiDialog"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "案内文"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblAnnai As System.Windows.Forms.Label
    Friend WithEvents txtAnnai As CsControl.CsTextBox
    Friend WithEvents cmdOk As CsControl.CsButton
    Friend WithEvents cmdClose As CsControl.CsButton
End Class
