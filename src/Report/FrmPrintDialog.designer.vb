Namespace Report
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrintDialog
    Inherits System.Windows.Forms.Form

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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpMargin = New System.Windows.Forms.GroupBox
        Me.nudMarginTop = New KantanSeikyusho.CsControl.CsNumericUpDown
        Me.nudMarginLeft = New KantanSeikyusho.CsControl.CsNumericUpDown
        Me.CsLabel7 = New System.Windows.Forms.Label
        Me.CsLabel8 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.nudCopy = New KantanSeikyusho.CsControl.CsNumericUpDown
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmdPrinterSettei = New KantanSeikyusho.CsControl.CsButton
        Me.cboPrinterNm = New KantanSeikyusho.CsControl.CsComboBox
        Me.CsLabel6 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.cboReportPaper = New KantanSeikyusho.CsControl.CsComboBox
        Me.CsLabel5 = New System.Windows.Forms.Label
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel
        Me.cmdPrn = New KantanSeikyusho.CsControl.CsButton
        Me.cmdPreview = New KantanSeikyusho.CsControl.CsButton
        Me.cmdFile = New KantanSeikyusho.CsControl.CsButton
        Me.cmdExit = New KantanSeikyusho.CsControl.CsButton
        Me.grpPrnKind = New System.Windows.Forms.GroupBox
        Me.rdoPrnKind_Both = New KantanSeikyusho.CsControl.CsRadioButton
        Me.rdoPrnKind_Naiyo = New KantanSeikyusho.CsControl.CsRadioButton
        Me.rdoPrnKind_Atena = New KantanSeikyusho.CsControl.CsRadioButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.grpMargin.SuspendLayout()
        CType(Me.nudMarginTop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.nudMarginLeft, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.nudCopy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.grpPrnKind.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpMargin
        '
        Me.grpMargin.Controls.Add(Me.nudMarginTop)
        Me.grpMargin.Controls.Add(Me.nudMarginLeft)
        Me.grpMargin.Controls.Add(Me.CsLabel7)
        Me.grpMargin.Controls.Add(Me.CsLabel8)
        Me.grpMargin.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpMargin.Location = New System.Drawing.Point(12, 276)
        Me.grpMargin.Name = "grpMargin"
        Me.grpMargin.Size = New System.Drawing.Size(332, 54)
        Me.grpMargin.TabIndex = 3
        Me.grpMargin.TabStop = False
        Me.grpMargin.Text = "印刷開始位置調整（-5mm～5mm）"
        '
        'nudMarginTop
        '
        Me.nudMarginTop.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudMarginTop.IsEnterToNextControl = True
        Me.nudMarginTop.Location = New System.Drawing.Point(184, 21)
        Me.nudMarginTop.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudMarginTop.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.nudMarginTop.Name = "nudMarginTop"
        Me.nudMarginTop.Size = New System.Drawing.Size(46, 20)
        Me.nudMarginTop.TabIndex = 3
        Me.nudMarginTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'nudMarginLeft
        '
        Me.nudMarginLeft.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudMarginLeft.IsEnterToNextControl = True
        Me.nudMarginLeft.Location = New System.Drawing.Point(65, 21)
        Me.nudMarginLeft.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.nudMarginLeft.Minimum = New Decimal(New Integer() {5, 0, 0, -2147483648})
        Me.nudMarginLeft.Name = "nudMarginLeft"
        Me.nudMarginLeft.Size = New System.Drawing.Size(46, 20)
        Me.nudMarginLeft.TabIndex = 1
        Me.nudMarginLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'CsLabel7
        '
        Me.CsLabel7.AutoSize = True
        Me.CsLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CsLabel7.Location = New System.Drawing.Point(16, 24)
        Me.CsLabel7.Name = "CsLabel7"
        Me.CsLabel7.Size = New System.Drawing.Size(49, 13)
        Me.CsLabel7.TabIndex = 0
        Me.CsLabel7.Text = "左右："
        '
        'CsLabel8
        '
        Me.CsLabel8.AutoSize = True
        Me.CsLabel8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CsLabel8.Location = New System.Drawing.Point(135, 24)
        Me.CsLabel8.Name = "CsLabel8"
        Me.CsLabel8.Size = New System.Drawing.Size(49, 13)
        Me.CsLabel8.TabIndex = 2
        Me.CsLabel8.Text = "上下："
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.nudCopy)
        Me.GroupBox6.Location = New System.Drawing.Point(350, 276)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(162, 54)
        Me.GroupBox6.TabIndex = 4
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "部数"
        '
        'nudCopy
        '
        Me.nudCopy.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.nudCopy.IsEnterToNextControl = True
        Me.nudCopy.Location = New System.Drawing.Point(54, 21)
        Me.nudCopy.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.nudCopy.Name = "nudCopy"
        Me.nudCopy.Size = New System.Drawing.Size(54, 20)
        Me.nudCopy.TabIndex = 0
        Me.nudCopy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudCopy.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.cmdPrinterSettei)
        Me.GroupBox1.Controls.Add(Me.cboPrinterNm)
        Me.GroupBox1.Controls.Add(Me.CsLabel6)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 184)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(500, 86)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "プリンタ"
        '
        'cmdPrinterSettei
        '
        Me.cmdPrinterSettei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdPrinterSettei.Location = New System.Drawing.Point(93, 48)
        Me.cmdPrinterSettei.Name = "cmdPrinterSettei"
        Me.cmdPrinterSettei.Size = New System.Drawing.Size(90, 23)
        Me.cmdPrinterSettei.TabIndex = 2
        Me.cmdPrinterSettei.TabStop = False
        Me.cmdPrinterSettei.Text = "詳細設定"
        Me.cmdPrinterSettei.UseVisualStyleBackColor = True
        '
        'cboPrinterNm
        '
        Me.cboPrinterNm.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrinterNm.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboPrinterNm.FormattingEnabled = True
        Me.cboPrinterNm.IsEnterToNextControl = True
        Me.cboPrinterNm.Location = New System.Drawing.Point(93, 21)
        Me.cboPrinterNm.Name = "cboPrinterNm"
        Me.cboPrinterNm.Size = New System.Drawing.Size(386, 21)
        Me.cboPrinterNm.TabIndex = 1
        '
        'CsLabel6
        '
        Me.CsLabel6.AutoSize = True
        Me.CsLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CsLabel6.Location = New System.Drawing.Point(16, 24)
        Me.CsLabel6.Name = "CsLabel6"
        Me.CsLabel6.Size = New System.Drawing.Size(49, 13)
        Me.CsLabel6.TabIndex = 0
        Me.CsLabel6.Text = "名前："
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.cboReportPaper)
        Me.GroupBox5.Controls.Add(Me.CsLabel5)
        Me.GroupBox5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox5.Location = New System.Drawing.Point(12, 122)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(500, 56)
        Me.GroupBox5.TabIndex = 1
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "プリンタに次の用紙を準備してください"
        '
        'cboReportPaper
        '
        Me.cboReportPaper.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cboReportPaper.FormattingEnabled = True
        Me.cboReportPaper.IsEnterToNextControl = True
        Me.cboReportPaper.Location = New System.Drawing.Point(93, 21)
        Me.cboReportPaper.Name = "cboReportPaper"
        Me.cboReportPaper.Size = New System.Drawing.Size(386, 21)
        Me.cboReportPaper.TabIndex = 1
        '
        'CsLabel5
        '
        Me.CsLabel5.AutoSize = True
        Me.CsLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CsLabel5.Location = New System.Drawing.Point(16, 24)
        Me.CsLabel5.Name = "CsLabel5"
        Me.CsLabel5.Size = New System.Drawing.Size(77, 13)
        Me.CsLabel5.TabIndex = 0
        Me.CsLabel5.Text = "用紙種類："
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdPrn)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdPreview)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdFile)
        Me.FlowLayoutPanel1.Controls.Add(Me.cmdExit)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(521, 9)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(66, 321)
        Me.FlowLayoutPanel1.TabIndex = 5
        '
        'cmdPrn
        '
        Me.cmdPrn.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdPrn.Image = Global.KantanSeikyusho.My.Resources.Resources.cmdPrint_Image
        Me.cmdPrn.Location = New System.Drawing.Point(3, 3)
        Me.cmdPrn.Name = "cmdPrn"
        Me.cmdPrn.Size = New System.Drawing.Size(60, 60)
        Me.cmdPrn.TabIndex = 0
        Me.cmdPrn.TabStop = False
        Me.cmdPrn.Text = "印刷"
        Me.cmdPrn.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.cmdPrn.UseVisualStyleBackColor = True
        '
        'cmdPreview
        '
        Me.cmdPreview.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdPreview.Image = Global.KantanSeikyusho.My.Resources.Resources.cmdPrev_Image
        Me.cmdPreview.Location = New System.Drawing.Point(3, 69)
        Me.cmdPreview.Name = "cmdPreview"
        Me.cmdPreview.Size = New System.Drawing.Size(60, 60)
        Me.cmdPreview.TabIndex = 1
        Me.cmdPreview.TabStop = False
        Me.cmdPreview.Text = "ﾌﾟﾚﾋﾞｭｰ"
        Me.cmdPreview.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.cmdPreview.UseVisualStyleBackColor = True
        '
        'cmdFile
        '
        Me.cmdFile.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdFile.Image = Global.KantanSeikyusho.My.Resources.Resources.cmdFile_Image
        Me.cmdFile.Location = New System.Drawing.Point(3, 135)
        Me.cmdFile.Name = "cmdFile"
        Me.cmdFile.Size = New System.Drawing.Size(60, 60)
        Me.cmdFile.TabIndex = 2
        Me.cmdFile.TabStop = False
        Me.cmdFile.Text = "ﾌｧｲﾙ"
        Me.cmdFile.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.cmdFile.UseVisualStyleBackColor = True
        Me.cmdFile.Visible = False
        '
        'cmdExit
        '
        Me.cmdExit.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmdExit.Image = Global.KantanSeikyusho.My.Resources.Resources.cmdExit_Image
        Me.cmdExit.Location = New System.Drawing.Point(3, 201)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(60, 60)
        Me.cmdExit.TabIndex = 3
        Me.cmdExit.TabStop = False
        Me.cmdExit.Text = "中止"
        Me.cmdExit.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.cmdExit.UseVisualStyleBackColor = True
        '
        'grpPrnKind
        '
        Me.grpPrnKind.Controls.Add(Me.rdoPrnKind_Both)
        Me.grpPrnKind.Controls.Add(Me.rdoPrnKind_Naiyo)
        Me.grpPrnKind.Controls.Add(Me.rdoPrnKind_Atena)
        Me.grpPrnKind.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpPrnKind.Location = New System.Drawing.Point(12, 12)
        Me.grpPrnKind.Name = "grpPrnKind"
        Me.grpPrnKind.Size = New System.Drawing.Size(500, 104)
        Me.grpPrnKind.TabIndex = 0
        Me.grpPrnKind.TabStop = False
        Me.grpPrnKind.Text = "印刷種別"
        '
        'rdoPrnKind_Both
        '
        Me.rdoPrnKind_Both.AutoSize = True
        Me.rdoPrnKind_Both.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoPrnKind_Both.IsEnterToNextControl = True
        Me.rdoPrnKind_Both.Location = New System.Drawing.Point(16, 71)
        Me.rdoPrnKind_Both.Name = "rdoPrnKind_Both"
        Me.rdoPrnKind_Both.Size = New System.Drawing.Size(193, 17)
        Me.rdoPrnKind_Both.TabIndex = 2
        Me.rdoPrnKind_Both.TabStop = True
        Me.rdoPrnKind_Both.Text = "宛名面・内容面を両面印刷"
        Me.rdoPrnKind_Both.UseVisualStyleBackColor = True
        '
        'rdoPrnKind_Naiyo
        '
        Me.rdoPrnKind_Naiyo.AutoSize = True
        Me.rdoPrnKind_Naiyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoPrnKind_Naiyo.IsEnterToNextControl = True
        Me.rdoPrnKind_Naiyo.Location = New System.Drawing.Point(16, 46)
        Me.rdoPrnKind_Naiyo.Name = "rdoPrnKind_Naiyo"
        Me.rdoPrnKind_Naiyo.Size = New System.Drawing.Size(151, 17)
        Me.rdoPrnKind_Naiyo.TabIndex = 1
        Me.rdoPrnKind_Naiyo.TabStop = True
        Me.rdoPrnKind_Naiyo.Text = "内容面のみ印刷する"
        Me.rdoPrnKind_Naiyo.UseVisualStyleBackColor = True
        '
        'rdoPrnKind_Atena
        '
        Me.rdoPrnKind_Atena.AutoSize = True
        Me.rdoPrnKind_Atena.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoPrnKind_Atena.IsEnterToNextControl = True
        Me.rdoPrnKind_Atena.Location = New System.Drawing.Point(16, 21)
        Me.rdoPrnKind_Atena.Name = "rdoPrnKind_Atena"
        Me.rdoPrnKind_Atena.Size = New System.Drawing.Size(151, 17)
        Me.rdoPrnKind_Atena.TabIndex = 0
        Me.rdoPrnKind_Atena.TabStop = True
        Me.rdoPrnKind_Atena.Text = "宛名面のみ印刷する"
        Me.rdoPrnKind_Atena.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 342)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(525, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "ハガキ請求書印刷時、開いた時に請求書内容面が上下正しくなるようにするため、"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 361)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(245, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "宛名面は上下反転して印刷されます。"
        '
        'FrmPrintDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(596, 386)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.grpPrnKind)
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.grpMargin)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FrmPrintDialog"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "印刷設定"
        Me.grpMargin.ResumeLayout(False)
        Me.grpMargin.PerformLayout()
        CType(Me.nudMarginTop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.nudMarginLeft, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox6.ResumeLayout(False)
        CType(Me.nudCopy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.grpPrnKind.ResumeLayout(False)
        Me.grpPrnKind.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grpMargin As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents grpPrnKind As System.Windows.Forms.GroupBox
    Friend WithEvents rdoPrnKind_Both As KantanSeikyusho.CsControl.CsRadioButton
    Friend WithEvents rdoPrnKind_Naiyo As KantanSeikyusho.CsControl.CsRadioButton
    Friend WithEvents rdoPrnKind_Atena As KantanSeikyusho.CsControl.CsRadioButton
    Friend WithEvents cmdPrinterSettei As KantanSeikyusho.CsControl.CsButton
    Friend WithEvents cboPrinterNm As KantanSeikyusho.CsControl.CsComboBox
    Friend WithEvents CsLabel6 As System.Windows.Forms.Label
    Friend WithEvents cboReportPaper As KantanSeikyusho.CsControl.CsComboBox
    Friend WithEvents CsLabel5 As System.Windows.Forms.Label
    Friend WithEvents nudMarginLeft As KantanSeikyusho.CsControl.CsNumericUpDown
    Friend WithEvents CsLabel8 As System.Windows.Forms.Label
    Friend WithEvents CsLabel7 As System.Windows.Forms.Label
    Friend WithEvents nudMarginTop As KantanSeikyusho.CsControl.CsNumericUpDown
    Friend WithEvents nudCopy As KantanSeikyusho.CsControl.CsNumericUpDown
    Friend WithEvents cmdPrn As KantanSeikyusho.CsControl.CsButton
    Friend WithEvents cmdPreview As KantanSeikyusho.CsControl.CsButton
    Friend WithEvents cmdFile As KantanSeikyusho.CsControl.CsButton
    Friend WithEvents cmdExit As KantanSeikyusho.CsControl.CsButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
End Namespace
