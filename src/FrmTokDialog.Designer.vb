<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTokDialog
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
        Me.lblTokKana = New System.Windows.Forms.Label()
        Me.txtTokKana = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblTokNm1 = New System.Windows.Forms.Label()
        Me.txtTokNm1 = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblTokNm2 = New System.Windows.Forms.Label()
        Me.txtTokNm2 = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblTokKeisho = New System.Windows.Forms.Label()
        Me.txtTokKeisho = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblTokYubinNo = New System.Windows.Forms.Label()
        Me.txtTokYubinNo = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblTokAddr1 = New System.Windows.Forms.Label()
        Me.txtTokAddr1 = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblTokAddr2 = New System.Windows.Forms.Label()
        Me.txtTokAddr2 = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblZeiKbn = New System.Windows.Forms.Label()
        Me.cboZeiKbn = New KantanSeikyusho.CsControl.CsComboBox()
        Me.lblZeiMarumeKbn = New System.Windows.Forms.Label()
        Me.cboZeiMarumeKbn = New KantanSeikyusho.CsControl.CsComboBox()
        Me.lblKinMarumeKbn = New System.Windows.Forms.Label()
        Me.cboKinMarumeKbn = New KantanSeikyusho.CsControl.CsComboBox()
        Me.lblPrnTypeKbn = New System.Windows.Forms.Label()
        Me.cboPrnTypeKbn = New KantanSeikyusho.CsControl.CsComboBox()
        Me.cmdOk = New KantanSeikyusho.CsControl.CsButton()
        Me.cmdClose = New KantanSeikyusho.CsControl.CsButton()
        Me.cmdTokList = New KantanSeikyusho.CsControl.CsButton()
        Me.SuspendLayout()
        '
        'lblTokKana
        '
        Me.lblTokKana.AutoSize = True
        Me.lblTokKana.BackColor = System.Drawing.Color.Transparent
        Me.lblTokKana.Location = New System.Drawing.Point(12, 17)
        Me.lblTokKana.Name = "lblTokKana"
        Me.lblTokKana.Text = "ふりがな"
        '
        'txtTokKana
        '
        Me.txtTokKana.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTokKana.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTokKana.IsEnterToNextControl = True
        Me.txtTokKana.Location = New System.Drawing.Point(100, 14)
        Me.txtTokKana.MaxByteLength = 40
        Me.txtTokKana.Name = "txtTokKana"
        Me.txtTokKana.Size = New System.Drawing.Size(260, 19)
        Me.txtTokKana.TabIndex = 0
        '
        'lblTokNm1
        '
        Me.lblTokNm1.AutoSize = True
        Me.lblTokNm1.BackColor = System.Drawing.Color.Transparent
        Me.lblTokNm1.Location = New System.Drawing.Point(12, 43)
        Me.lblTokNm1.Name = "lblTokNm1"
        Me.lblTokNm1.Text = "得意先名１"
        '
        'txtTokNm1
        '
        Me.txtTokNm1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTokNm1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTokNm1.IsEnterToNextControl = True
        Me.txtTokNm1.Location = New System.Drawing.Point(100, 40)
        Me.txtTokNm1.MaxByteLength = 40
        Me.txtTokNm1.Name = "txtTokNm1"
        Me.txtTokNm1.Size = New System.Drawing.Size(300, 19)
        Me.txtTokNm1.TabIndex = 1
        '
        'lblTokNm2
        '
        Me.lblTokNm2.AutoSize = True
        Me.lblTokNm2.BackColor = System.Drawing.Color.Transparent
        Me.lblTokNm2.Location = New System.Drawing.Point(12, 69)
        Me.lblTokNm2.Name = "lblTokNm2"
        Me.lblTokNm2.Text = "得意先名２"
        '
        'txtTokNm2
        '
        Me.txtTokNm2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTokNm2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTokNm2.IsEnterToNextControl = True
        Me.txtTokNm2.Location = New System.Drawing.Point(100, 66)
        Me.txtTokNm2.MaxByteLength = 40
        Me.txtTokNm2.Name = "txtTokNm2"
        Me.txtTokNm2.Size = New System.Drawing.Size(300, 19)
        Me.txtTokNm2.TabIndex = 2
        '
        'lblTokKeisho
        '
        Me.lblTokKeisho.AutoSize = True
        Me.lblTokKeisho.BackColor = System.Drawing.Color.Transparent
        Me.lblTokKeisho.Location = New System.Drawing.Point(12, 95)
        Me.lblTokKeisho.Name = "lblTokKeisho"
        Me.lblTokKeisho.Text = "敬称"
        '
        'txtTokKeisho
        '
        Me.txtTokKeisho.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTokKeisho.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTokKeisho.IsEnterToNextControl = True
        Me.txtTokKeisho.Location = New System.Drawing.Point(100, 92)
        Me.txtTokKeisho.MaxByteLength = 8
        Me.txtTokKeisho.Name = "txtTokKeisho"
        Me.txtTokKeisho.Size = New System.Drawing.Size(60, 19)
        Me.txtTokKeisho.TabIndex = 3
        '
        'lblTokYubinNo
        '
        Me.lblTokYubinNo.AutoSize = True
        Me.lblTokYubinNo.BackColor = System.Drawing.Color.Transparent
        Me.lblTokYubinNo.Location = New System.Drawing.Point(12, 121)
        Me.lblTokYubinNo.Name = "lblTokYubinNo"
        Me.lblTokYubinNo.Text = "郵便番号"
        '
        'txtTokYubinNo
        '
        Me.txtTokYubinNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTokYubinNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTokYubinNo.InputMode = Nicevision.NvControls.InputModeType.HalfAlpha
        Me.txtTokYubinNo.IsEnterToNextControl = True
        Me.txtTokYubinNo.Location = New System.Drawing.Point(100, 118)
        Me.txtTokYubinNo.MaxByteLength = 8
        Me.txtTokYubinNo.Name = "txtTokYubinNo"
        Me.txtTokYubinNo.Size = New System.Drawing.Size(80, 19)
        Me.txtTokYubinNo.TabIndex = 4
        '
        'lblTokAddr1
        '
        Me.lblTokAddr1.AutoSize = True
        Me.lblTokAddr1.BackColor = System.Drawing.Color.Transparent
        Me.lblTokAddr1.Location = New System.Drawing.Point(12, 147)
        Me.lblTokAddr1.Name = "lblTokAddr1"
        Me.lblTokAddr1.Text = "住所１"
        '
        'txtTokAddr1
        '
        Me.txtTokAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTokAddr1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTokAddr1.IsEnterToNextControl = True
        Me.txtTokAddr1.Location = New System.Drawing.Point(100, 144)
        Me.txtTokAddr1.MaxByteLength = 60
        Me.txtTokAddr1.Name = "txtTokAddr1"
        Me.txtTokAddr1.Size = New System.Drawing.Size(300, 19)
        Me.txtTokAddr1.TabIndex = 5
        '
        'lblTokAddr2
        '
        Me.lblTokAddr2.AutoSize = True
        Me.lblTokAddr2.BackColor = System.Drawing.Color.Transparent
        Me.lblTokAddr2.Location = New System.Drawing.Point(12, 173)
        Me.lblTokAddr2.Name = "lblTokAddr2"
        Me.lblTokAddr2.Text = "住所２"
        '
        'txtTokAddr2
        '
        Me.txtTokAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTokAddr2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTokAddr2.IsEnterToNextControl = True
        Me.txtTokAddr2.Location = New System.Drawing.Point(100, 170)
        Me.txtTokAddr2.MaxByteLength = 60
        Me.txtTokAddr2.Name = "txtTokAddr2"
        Me.txtTokAddr2.Size = New System.Drawing.Size(300, 19)
        Me.txtTokAddr2.TabIndex = 6
        '
        'lblZeiKbn
        '
        Me.lblZeiKbn.AutoSize = True
        Me.lblZeiKbn.BackColor = System.Drawing.Color.Transparent
        Me.lblZeiKbn.Location = New System.Drawing.Point(12, 199)
        Me.lblZeiKbn.Name = "lblZeiKbn"
        Me.lblZeiKbn.Text = "消費税"
        '
        'cboZeiKbn
        '
        Me.cboZeiKbn.DisplayMember = "Name"
        Me.cboZeiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZeiKbn.IsEnterToNextControl = True
        Me.cboZeiKbn.Location = New System.Drawing.Point(100, 196)
        Me.cboZeiKbn.Name = "cboZeiKbn"
        Me.cboZeiKbn.Size = New System.Drawing.Size(120, 20)
        Me.cboZeiKbn.TabIndex = 7
        '
        'lblZeiMarumeKbn
        '
        Me.lblZeiMarumeKbn.AutoSize = True
        Me.lblZeiMarumeKbn.BackColor = System.Drawing.Color.Transparent
        Me.lblZeiMarumeKbn.Location = New System.Drawing.Point(12, 225)
        Me.lblZeiMarumeKbn.Name = "lblZeiMarumeKbn"
        Me.lblZeiMarumeKbn.Text = "消費税端数"
        '
        'cboZeiMarumeKbn
        '
        Me.cboZeiMarumeKbn.DisplayMember = "Name"
        Me.cboZeiMarumeKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZeiMarumeKbn.IsEnterToNextControl = True
        Me.cboZeiMarumeKbn.Location = New System.Drawing.Point(100, 222)
        Me.cboZeiMarumeKbn.Name = "cboZeiMarumeKbn"
        Me.cboZeiMarumeKbn.Size = New System.Drawing.Size(120, 20)
        Me.cboZeiMarumeKbn.TabIndex = 8
        '
        'lblKinMarumeKbn
        '
        Me.lblKinMarumeKbn.AutoSize = True
        Me.lblKinMarumeKbn.BackColor = System.Drawing.Color.Transparent
        Me.lblKinMarumeKbn.Location = New System.Drawing.Point(12, 251)
        Me.lblKinMarumeKbn.Name = "lblKinMarumeKbn"
        Me.lblKinMarumeKbn.Text = "金額端数"
        '
        'cboKinMarumeKbn
        '
        Me.cboKinMarumeKbn.DisplayMember = "Name"
        Me.cboKinMarumeKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKinMarumeKbn.IsEnterToNextControl = True
        Me.cboKinMarumeKbn.Location = New System.Drawing.Point(100, 248)
        Me.cboKinMarumeKbn.Name = "cboKinMarumeKbn"
        Me.cboKinMarumeKbn.Size = New System.Drawing.Size(120, 20)
        Me.cboKinMarumeKbn.TabIndex = 9
        '
        'lblPrnTypeKbn
        '
        Me.lblPrnTypeKbn.AutoSize = True
        Me.lblPrnTypeKbn.BackColor = System.Drawing.Color.Transparent
        Me.lblPrnTypeKbn.Location = New System.Drawing.Point(12, 277)
        Me.lblPrnTypeKbn.Name = "lblPrnTypeKbn"
        Me.lblPrnTypeKbn.Text = "印刷用紙"
        '
        'cboPrnTypeKbn
        '
        Me.cboPrnTypeKbn.DisplayMember = "Name"
        Me.cboPrnTypeKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrnTypeKbn.IsEnterToNextControl = True
        Me.cboPrnTypeKbn.Location = New System.Drawing.Point(100, 274)
        Me.cboPrnTypeKbn.Name = "cboPrnTypeKbn"
        Me.cboPrnTypeKbn.Size = New System.Drawing.Size(120, 20)
        Me.cboPrnTypeKbn.TabIndex = 10
        '
        'cmdOk
        '
        Me.cmdOk.Image = My.Resources.Resources.btn_save
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(414, 12)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(70, 40)
        Me.cmdOk.TabIndex = 11
        Me.cmdOk.TabStop = False
        Me.cmdOk.Text = "登録"
        Me.cmdOk.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdOk.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdOk.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Image = My.Resources.Resources.btn_close
        Me.cmdClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClose.Location = New System.Drawing.Point(414, 58)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(70, 40)
        Me.cmdClose.TabIndex = 12
        Me.cmdClose.TabStop = False
        Me.cmdClose.Text = "終了"
        Me.cmdClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'cmdTokList
        '
        Me.cmdTokList.Image = My.Resources.Resources.btn_select
        Me.cmdTokList.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdTokList.Location = New System.Drawing.Point(414, 104)
        Me.cmdTokList.Name = "cmdTokList"
        Me.cmdTokList.Size = New System.Drawing.Size(70, 40)
        Me.cmdTokList.TabIndex = 13
        Me.cmdTokList.TabStop = False
        Me.cmdTokList.Text = "一覧"
        Me.cmdTokList.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdTokList.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdTokList.UseVisualStyleBackColor = True
        '
        'FrmTokDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.dialogbackground
        Me.ClientSize = New System.Drawing.Size(496, 304)
        Me.Controls.Add(Me.lblTokKana)
        Me.Controls.Add(Me.txtTokKana)
        Me.Controls.Add(Me.lblTokNm1)
        Me.Controls.Add(Me.txtTokNm1)
        Me.Controls.Add(Me.lblTokNm2)
        Me.Controls.Add(Me.txtTokNm2)
        Me.Controls.Add(Me.lblTokKeisho)
        Me.Controls.Add(Me.txtTokKeisho)
        Me.Controls.Add(Me.lblTokYubinNo)
        Me.Controls.Add(Me.txtTokYubinNo)
        Me.Controls.Add(Me.lblTokAddr1)
        Me.Controls.Add(Me.txtTokAddr1)
        Me.Controls.Add(Me.lblTokAddr2)
        Me.Controls.Add(Me.txtTokAddr2)
        Me.Controls.Add(Me.lblZeiKbn)
        Me.Controls.Add(Me.cboZeiKbn)
        Me.Controls.Add(Me.lblZeiMarumeKbn)
        Me.Controls.Add(Me.cboZeiMarumeKbn)
        Me.Controls.Add(Me.lblKinMarumeKbn)
        Me.Controls.Add(Me.cboKinMarumeKbn)
        Me.Controls.Add(Me.lblPrnTypeKbn)
        Me.Controls.Add(Me.cboPrnTypeKbn)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdTokList)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmTokDialog"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "得意先情報"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblTokKana As System.Windows.Forms.Label
    Friend WithEvents txtTokKana As CsControl.CsTextBox
    Friend WithEvents lblTokNm1 As System.Windows.Forms.Label
    Friend WithEvents txtTokNm1 As CsControl.CsTextBox
    Friend WithEvents lblTokNm2 As System.Windows.Forms.Label
    Friend WithEvents txtTokNm2 As CsControl.CsTextBox
    Friend WithEvents lblTokKeisho As System.Windows.Forms.Label
    Friend WithEvents txtTokKeisho As CsControl.CsTextBox
    Friend WithEvents lblTokYubinNo As System.Windows.Forms.Label
    Friend WithEvents txtTokYubinNo As CsControl.CsTextBox
    Friend WithEvents lblTokAddr1 As System.Windows.Forms.Label
    Friend WithEvents txtTokAddr1 As CsControl.CsTextBox
    Friend WithEvents lblTokAddr2 As System.Windows.Forms.Label
    Friend WithEvents txtTokAddr2 As CsControl.CsTextBox
    Friend WithEvents lblZeiKbn As System.Windows.Forms.Label
    Friend WithEvents cboZeiKbn As CsControl.CsComboBox
    Friend WithEvents lblZeiMarumeKbn As System.Windows.Forms.Label
    Friend WithEvents cboZeiMarumeKbn As CsControl.CsComboBox
    Friend WithEvents lblKinMarumeKbn As System.Windows.Forms.Label
    Friend WithEvents cboKinMarumeKbn As CsControl.CsComboBox
    Friend WithEvents lblPrnTypeKbn As System.Windows.Forms.Label
    Friend WithEvents cboPrnTypeKbn As CsControl.CsComboBox
    Friend WithEvents cmdOk As CsControl.CsButton
    Friend WithEvents cmdClose As CsControl.CsButton
    Friend WithEvents cmdTokList As CsControl.CsButton
End Class
