<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmKankyoSetteiDialog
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
        Me.lblSeikyuAnnaiStr = New System.Windows.Forms.Label()
        Me.txtSeikyuAnnaiStr = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblSeikyuOkurijoTitleStr = New System.Windows.Forms.Label()
        Me.txtSeikyuOkurijoTitleStr = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblSeikyuOkurijoAnnaiStr = New System.Windows.Forms.Label()
        Me.txtSeikyuOkurijoAnnaiStr = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblSeikyuOkurijoMemoStr = New System.Windows.Forms.Label()
        Me.txtSeikyuOkurijoMemoStr = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblDecPlacesSuu = New System.Windows.Forms.Label()
        Me.nudDecPlacesSuu = New KantanSeikyusho.CsControl.CsNumericUpDown()
        Me.lblDecPlacesTanka = New System.Windows.Forms.Label()
        Me.nudDecPlacesTanka = New KantanSeikyusho.CsControl.CsNumericUpDown()
        Me.lblZeiKbn = New System.Windows.Forms.Label()
        Me.cboZeiKbn = New KantanSeikyusho.CsControl.CsComboBox()
        Me.lblZeiMarumeKbn = New System.Windows.Forms.Label()
        Me.cboZeiMarumeKbn = New KantanSeikyusho.CsControl.CsComboBox()
        Me.lblKinMarumeKbn = New System.Windows.Forms.Label()
        Me.cboKinMarumeKbn = New KantanSeikyusho.CsControl.CsComboBox()
        Me.lblZeiChangeDate = New System.Windows.Forms.Label()
        Me.dtpZeiChangeDate = New KantanSeikyusho.CsControl.CsDateTimePicker()
        Me.lblOldZeiritsu = New System.Windows.Forms.Label()
        Me.txtOldZeiritsu = New KantanSeikyusho.CsControl.CsNumericTextBox()
        Me.lblNewZeiritsu = New System.Windows.Forms.Label()
        Me.txtNewZeiritsu = New KantanSeikyusho.CsControl.CsNumericTextBox()
        Me.lblBodyColor = New System.Windows.Forms.Label()
        Me.cboBodyColor = New KantanSeikyusho.CsControl.ColorComboBox()
        Me.cmdOk = New KantanSeikyusho.CsControl.CsButton()
        Me.cmdClose = New KantanSeikyusho.CsControl.CsButton()
        Me.SuspendLayout()
        '
        'lblSeikyuAnnaiStr
        '
        Me.lblSeikyuAnnaiStr.AutoSize = True
        Me.lblSeikyuAnnaiStr.BackColor = System.Drawing.Color.Transparent
        Me.lblSeikyuAnnaiStr.Location = New System.Drawing.Point(12, 15)
        Me.lblSeikyuAnnaiStr.Name = "lblSeikyuAnnaiStr"
        Me.lblSeikyuAnnaiStr.Text = "請求書案内文"
        '
        'txtSeikyuAnnaiStr
        '
        Me.txtSeikyuAnnaiStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeikyuAnnaiStr.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeikyuAnnaiStr.Location = New System.Drawing.Point(130, 12)
        Me.txtSeikyuAnnaiStr.MaxByteLength = 200
        Me.txtSeikyuAnnaiStr.Multiline = True
        Me.txtSeikyuAnnaiStr.Name = "txtSeikyuAnnaiStr"
        Me.txtSeikyuAnnaiStr.Size = New System.Drawing.Size(402, 64)
        Me.txtSeikyuAnnaiStr.TabIndex = 0
        '
        'lblSeikyuOkurijoTitleStr
        '
        Me.lblSeikyuOkurijoTitleStr.AutoSize = True
        Me.lblSeikyuOkurijoTitleStr.BackColor = System.Drawing.Color.Transparent
        Me.lblSeikyuOkurijoTitleStr.Location = New System.Drawing.Point(12, 87)
        Me.lblSeikyuOkurijoTitleStr.Name = "lblSeikyuOkurijoTitleStr"
        Me.lblSeikyuOkurijoTitleStr.Text = "送付状タイトル"
        '
        'txtSeikyuOkurijoTitleStr
        '
        Me.txtSeikyuOkurijoTitleStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeikyuOkurijoTitleStr.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeikyuOkurijoTitleStr.IsEnterToNextControl = True
        Me.txtSeikyuOkurijoTitleStr.Location = New System.Drawing.Point(130, 84)
        Me.txtSeikyuOkurijoTitleStr.MaxByteLength = 40
        Me.txtSeikyuOkurijoTitleStr.Name = "txtSeikyuOkurijoTitleStr"
        Me.txtSeikyuOkurijoTitleStr.Size = New System.Drawing.Size(300, 19)
        Me.txtSeikyuOkurijoTitleStr.TabIndex = 1
        '
        'lblSeikyuOkurijoAnnaiStr
        '
        Me.lblSeikyuOkurijoAnnaiStr.AutoSize = True
        Me.lblSeikyuOkurijoAnnaiStr.BackColor = System.Drawing.Color.Transparent
        Me.lblSeikyuOkurijoAnnaiStr.Location = New System.Drawing.Point(12, 113)
        Me.lblSeikyuOkurijoAnnaiStr.Name = "lblSeikyuOkurijoAnnaiStr"
        Me.lblSeikyuOkurijoAnnaiStr.Text = "送付状案内文"
        '
        'txtSeikyuOkurijoAnnaiStr
        '
        Me.txtSeikyuOkurijoAnnaiStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeikyuOkurijoAnnaiStr.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeikyuOkurijoAnnaiStr.Location = New System.Drawing.Point(130, 110)
        Me.txtSeikyuOkurijoAnnaiStr.MaxByteLength = 720
        Me.txtSeikyuOkurijoAnnaiStr.Multiline = True
        Me.txtSeikyuOkurijoAnnaiStr.Name = "txtSeikyuOkurijoAnnaiStr"
        Me.txtSeikyuOkurijoAnnaiStr.Size = New System.Drawing.Size(440, 80)
        Me.txtSeikyuOkurijoAnnaiStr.TabIndex = 2
        '
        'lblSeikyuOkurijoMemoStr
        '
        Me.lblSeikyuOkurijoMemoStr.AutoSize = True
        Me.lblSeikyuOkurijoMemoStr.BackColor = System.Drawing.Color.Transparent
        Me.lblSeikyuOkurijoMemoStr.Location = New System.Drawing.Point(12, 203)
        Me.lblSeikyuOkurijoMemoStr.Name = "lblSeikyuOkurijoMemoStr"
        Me.lblSeikyuOkurijoMemoStr.Text = "送付状備考"
        '
        'txtSeikyuOkurijoMemoStr
        '
        Me.txtSeikyuOkurijoMemoStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeikyuOkurijoMemoStr.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeikyuOkurijoMemoStr.Location = New System.Drawing.Point(130, 200)
        Me.txtSeikyuOkurijoMemoStr.MaxByteLength = 1800
        Me.txtSeikyuOkurijoMemoStr.Multiline = True
        Me.txtSeikyuOkurijoMemoStr.Name = "txtSeikyuOkurijoMemoStr"
        Me.txtSeikyuOkurijoMemoStr.Size = New System.Drawing.Size(440, 100)
        Me.txtSeikyuOkurijoMemoStr.TabIndex = 3
        '
        'lblDecPlacesSuu
        '
        Me.lblDecPlacesSuu.AutoSize = True
        Me.lblDecPlacesSuu.BackColor = System.Drawing.Color.Transparent
        Me.lblDecPlacesSuu.Location = New System.Drawing.Point(12, 313)
        Me.lblDecPlacesSuu.Name = "lblDecPlacesSuu"
        Me.lblDecPlacesSuu.Text = "数量の小数桁数"
        '
        'nudDecPlacesSuu
        '
        Me.nudDecPlacesSuu.IsEnterToNextControl = True
        Me.nudDecPlacesSuu.Location = New System.Drawing.Point(130, 310)
        Me.nudDecPlacesSuu.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudDecPlacesSuu.Name = "nudDecPlacesSuu"
        Me.nudDecPlacesSuu.Size = New System.Drawing.Size(50, 19)
        Me.nudDecPlacesSuu.TabIndex = 4
        '
        'lblDecPlacesTanka
        '
        Me.lblDecPlacesTanka.AutoSize = True
        Me.lblDecPlacesTanka.BackColor = System.Drawing.Color.Transparent
        Me.lblDecPlacesTanka.Location = New System.Drawing.Point(12, 339)
        Me.lblDecPlacesTanka.Name = "lblDecPlacesTanka"
        Me.lblDecPlacesTanka.Text = "単価の小数桁数"
        '
        'nudDecPlacesTanka
        '
        Me.nudDecPlacesTanka.IsEnterToNextControl = True
        Me.nudDecPlacesTanka.Location = New System.Drawing.Point(130, 336)
        Me.nudDecPlacesTanka.Maximum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.nudDecPlacesTanka.Name = "nudDecPlacesTanka"
        Me.nudDecPlacesTanka.Size = New System.Drawing.Size(50, 19)
        Me.nudDecPlacesTanka.TabIndex = 5
        '
        'lblZeiKbn
        '
        Me.lblZeiKbn.AutoSize = True
        Me.lblZeiKbn.BackColor = System.Drawing.Color.Transparent
        Me.lblZeiKbn.Location = New System.Drawing.Point(12, 365)
        Me.lblZeiKbn.Name = "lblZeiKbn"
        Me.lblZeiKbn.Text = "消費税"
        '
        'cboZeiKbn
        '
        Me.cboZeiKbn.DisplayMember = "Name"
        Me.cboZeiKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZeiKbn.IsEnterToNextControl = True
        Me.cboZeiKbn.Location = New System.Drawing.Point(130, 362)
        Me.cboZeiKbn.Name = "cboZeiKbn"
        Me.cboZeiKbn.Size = New System.Drawing.Size(120, 20)
        Me.cboZeiKbn.TabIndex = 6
        '
        'lblZeiMarumeKbn
        '
        Me.lblZeiMarumeKbn.AutoSize = True
        Me.lblZeiMarumeKbn.BackColor = System.Drawing.Color.Transparent
        Me.lblZeiMarumeKbn.Location = New System.Drawing.Point(12, 391)
        Me.lblZeiMarumeKbn.Name = "lblZeiMarumeKbn"
        Me.lblZeiMarumeKbn.Text = "消費税端数"
        '
        'cboZeiMarumeKbn
        '
        Me.cboZeiMarumeKbn.DisplayMember = "Name"
        Me.cboZeiMarumeKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboZeiMarumeKbn.IsEnterToNextControl = True
        Me.cboZeiMarumeKbn.Location = New System.Drawing.Point(130, 388)
        Me.cboZeiMarumeKbn.Name = "cboZeiMarumeKbn"
        Me.cboZeiMarumeKbn.Size = New System.Drawing.Size(120, 20)
        Me.cboZeiMarumeKbn.TabIndex = 7
        '
        'lblKinMarumeKbn
        '
        Me.lblKinMarumeKbn.AutoSize = True
        Me.lblKinMarumeKbn.BackColor = System.Drawing.Color.Transparent
        Me.lblKinMarumeKbn.Location = New System.Drawing.Point(12, 417)
        Me.lblKinMarumeKbn.Name = "lblKinMarumeKbn"
        Me.lblKinMarumeKbn.Text = "金額端数"
        '
        'cboKinMarumeKbn
        '
        Me.cboKinMarumeKbn.DisplayMember = "Name"
        Me.cboKinMarumeKbn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboKinMarumeKbn.IsEnterToNextControl = True
        Me.cboKinMarumeKbn.Location = New System.Drawing.Point(130, 414)
        Me.cboKinMarumeKbn.Name = "cboKinMarumeKbn"
        Me.cboKinMarumeKbn.Size = New System.Drawing.Size(120, 20)
        Me.cboKinMarumeKbn.TabIndex = 8
        '
        'lblZeiChangeDate
        '
        Me.lblZeiChangeDate.AutoSize = True
        Me.lblZeiChangeDate.BackColor = System.Drawing.Color.Transparent
        Me.lblZeiChangeDate.Location = New System.Drawing.Point(12, 443)
        Me.lblZeiChangeDate.Name = "lblZeiChangeDate"
        Me.lblZeiChangeDate.Text = "税率変更日"
        '
        'dtpZeiChangeDate
        '
        Me.dtpZeiChangeDate.IsEnterToNextControl = True
        Me.dtpZeiChangeDate.Location = New System.Drawing.Point(130, 440)
        Me.dtpZeiChangeDate.Name = "dtpZeiChangeDate"
        Me.dtpZeiChangeDate.Size = New System.Drawing.Size(120, 19)
        Me.dtpZeiChangeDate.TabIndex = 9
        '
        'lblOldZeiritsu
        '
        Me.lblOldZeiritsu.AutoSize = True
        Me.lblOldZeiritsu.BackColor = System.Drawing.Color.Transparent
        Me.lblOldZeiritsu.Location = New System.Drawing.Point(12, 469)
        Me.lblOldZeiritsu.Name = "lblOldZeiritsu"
        Me.lblOldZeiritsu.Text = "変更前税率(％)"
        '
        'txtOldZeiritsu
        '
        Me.txtOldZeiritsu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtOldZeiritsu.DecimalPlaces = 2
        Me.txtOldZeiritsu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtOldZeiritsu.IsEnterToNextControl = True
        Me.txtOldZeiritsu.Location = New System.Drawing.Point(130, 466)
        Me.txtOldZeiritsu.MaximumValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.txtOldZeiritsu.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtOldZeiritsu.Name = "txtOldZeiritsu"
        Me.txtOldZeiritsu.Size = New System.Drawing.Size(60, 19)
        Me.txtOldZeiritsu.TabIndex = 10
        Me.txtOldZeiritsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblNewZeiritsu
        '
        Me.lblNewZeiritsu.AutoSize = True
        Me.lblNewZeiritsu.BackColor = System.Drawing.Color.Transparent
        Me.lblNewZeiritsu.Location = New System.Drawing.Point(12, 495)
        Me.lblNewZeiritsu.Name = "lblNewZeiritsu"
        Me.lblNewZeiritsu.Text = "変更後税率(％)"
        '
        'txtNewZeiritsu
        '
        Me.txtNewZeiritsu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNewZeiritsu.DecimalPlaces = 2
        Me.txtNewZeiritsu.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNewZeiritsu.IsEnterToNextControl = True
        Me.txtNewZeiritsu.Location = New System.Drawing.Point(130, 492)
        Me.txtNewZeiritsu.MaximumValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.txtNewZeiritsu.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtNewZeiritsu.Name = "txtNewZeiritsu"
        Me.txtNewZeiritsu.Size = New System.Drawing.Size(60, 19)
        Me.txtNewZeiritsu.TabIndex = 11
        Me.txtNewZeiritsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblBodyColor
        '
        Me.lblBodyColor.AutoSize = True
        Me.lblBodyColor.BackColor = System.Drawing.Color.Transparent
        Me.lblBodyColor.Location = New System.Drawing.Point(12, 521)
        Me.lblBodyColor.Name = "lblBodyColor"
        Me.lblBodyColor.Text = "明細の色"
        '
        'cboBodyColor
        '
        Me.cboBodyColor.ColorMember1 = "HeaderBackColor"
        Me.cboBodyColor.ColorMember2 = "AlternateBackColor"
        Me.cboBodyColor.DisplayMember = "PtnNm"
        Me.cboBodyColor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboBodyColor.IsEnterToNextControl = True
        Me.cboBodyColor.Location = New System.Drawing.Point(130, 518)
        Me.cboBodyColor.Name = "cboBodyColor"
        Me.cboBodyColor.Size = New System.Drawing.Size(200, 20)
        Me.cboBodyColor.TabIndex = 12
        Me.cboBodyColor.ValueMember = "PtnCd"
        '
        'cmdOk
        '
        Me.cmdOk.Image = My.Resources.Resources.btn_save
        Me.cmdOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdOk.Location = New System.Drawing.Point(590, 12)
        Me.cmdOk.Name = "cmdOk"
        Me.cmdOk.Size = New System.Drawing.Size(70, 40)
        Me.cmdOk.TabIndex = 13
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
        Me.cmdClose.Location = New System.Drawing.Point(590, 58)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(70, 40)
        Me.cmdClose.TabIndex = 14
        Me.cmdClose.TabStop = False
        Me.cmdClose.Text = "終了"
        Me.cmdClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'FrmKankyoSetteiDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.dialogbackground
        Me.ClientSize = New System.Drawing.Size(672, 550)
        Me.Controls.Add(Me.lblSeikyuAnnaiStr)
        Me.Controls.Add(Me.txtSeikyuAnnaiStr)
        Me.Controls.Add(Me.lblSeikyuOkurijoTitleStr)
        Me.Controls.Add(Me.txtSeikyuOkurijoTitleStr)
        Me.Controls.Add(Me.lblSeikyuOkurijoAnnaiStr)
        Me.Controls.Add(Me.txtSeikyuOkurijoAnnaiStr)
        Me.Controls.Add(Me.lblSeikyuOkurijoMemoStr)
        Me.Controls.Add(Me.txtSeikyuOkurijoMemoStr)
        Me.Controls.Add(Me.lblDecPlacesSuu)
        Me.Controls.Add(Me.nudDecPlacesSuu)
        Me.Controls.Add(Me.lblDecPlacesTanka)
        Me.Controls.Add(Me.nudDecPlacesTanka)
        Me.Controls.Add(Me.lblZeiKbn)
        Me.Controls.Add(Me.cboZeiKbn)
        Me.Controls.Add(Me.lblZeiMarumeKbn)
        Me.Controls.Add(Me.cboZeiMarumeKbn)
        Me.Controls.Add(Me.lblKinMarumeKbn)
        Me.Controls.Add(Me.cboKinMarumeKbn)
        Me.Controls.Add(Me.lblZeiChangeDate)
        Me.Controls.Add(Me.dtpZeiChangeDate)
        Me.Controls.Add(Me.lblOldZeiritsu)
        Me.Controls.Add(Me.txtOldZeiritsu)
        Me.Controls.Add(Me.lblNewZeiritsu)
        Me.Controls.Add(Me.txtNewZeiritsu)
        Me.Controls.Add(Me.lblBodyColor)
        Me.Controls.Add(Me.cboBodyColor)
        Me.Controls.Add(Me.cmdOk)
        Me.Controls.Add(Me.cmdClose)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmKankyoSetteiDialog"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "環境設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblSeikyuAnnaiStr As System.Windows.Forms.Label
    Friend WithEvents txtSeikyuAnnaiStr As CsControl.CsTextBox
    Friend WithEvents lblSeikyuOkurijoTitleStr As System.Windows.Forms.Label
    Friend WithEvents txtSeikyuOkurijoTitleStr As CsControl.CsTextBox
    Friend WithEvents lblSeikyuOkurijoAnnaiStr As System.Windows.Forms.Label
    Friend WithEvents txtSeikyuOkurijoAnnaiStr As CsControl.CsTextBox
    Friend WithEvents lblSeikyuOkurijoMemoStr As System.Windows.Forms.Label
    Friend WithEvents txtSeikyuOkurijoMemoStr As CsControl.CsTextBox
    Friend WithEvents lblDecPlacesSuu As System.Windows.Forms.Label
    Friend WithEvents nudDecPlacesSuu As CsControl.CsNumericUpDown
    Friend WithEvents lblDecPlacesTanka As System.Windows.Forms.Label
    Friend WithEvents nudDecPlacesTanka As CsControl.CsNumericUpDown
    Friend WithEvents lblZeiKbn As System.Windows.Forms.Label
    Friend WithEvents cboZeiKbn As CsControl.CsComboBox
    Friend WithEvents lblZeiMarumeKbn As System.Windows.Forms.Label
    Friend WithEvents cboZeiMarumeKbn As CsControl.CsComboBox
    Friend WithEvents lblKinMarumeKbn As System.Windows.Forms.Label
    Friend WithEvents cboKinMarumeKbn As CsControl.CsComboBox
    Friend WithEvents lblZeiChangeDate As System.Windows.Forms.Label
    Friend WithEvents dtpZeiChangeDate As CsControl.CsDateTimePicker
    Friend WithEvents lblOldZeiritsu As System.Windows.Forms.Label
    Friend WithEvents txtOldZeiritsu As CsControl.CsNumericTextBox
    Friend WithEvents lblNewZeiritsu As System.Windows.Forms.Label
    Friend WithEvents txtNewZeiritsu As CsControl.CsNumericTextBox
    Friend WithEvents lblBodyColor As System.Windows.Forms.Label
    Friend WithEvents cboBodyColor As CsControl.ColorComboBox
    Friend WithEvents cmdOk As CsControl.CsButton
    Friend WithEvents cmdClose As CsControl.CsButton
End Class
