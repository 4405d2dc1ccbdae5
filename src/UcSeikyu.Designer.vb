Partial Class UcSeikyu
    Inherits System.Windows.Forms.UserControl

    'メモ: 以下の ' プロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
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
        Me.lblTokNm1 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.pnlBody = New System.Windows.Forms.Panel
        Me.pnlJishaSub = New System.Windows.Forms.Panel
        Me.lblJishaFurikomisaki = New System.Windows.Forms.Label
        Me.lblRow_18 = New System.Windows.Forms.Label
        Me.lblRow_17 = New System.Windows.Forms.Label
        Me.lblRow_16 = New System.Windows.Forms.Label
        Me.lblRow_15 = New System.Windows.Forms.Label
        Me.lblRow_14 = New System.Windows.Forms.Label
        Me.lblRow_13 = New System.Windows.Forms.Label
        Me.lblRow_12 = New System.Windows.Forms.Label
        Me.lblRow_11 = New System.Windows.Forms.Label
        Me.lblRow_10 = New System.Windows.Forms.Label
        Me.lblRow_9 = New System.Windows.Forms.Label
        Me.lblRow_8 = New System.Windows.Forms.Label
        Me.lblRow_7 = New System.Windows.Forms.Label
        Me.lblRow_6 = New System.Windows.Forms.Label
        Me.lblRow_5 = New System.Windows.Forms.Label
        Me.lblRow_4 = New System.Windows.Forms.Label
        Me.txtSuu_18 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtSuu_17 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtSuu_16 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtKin_18 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_18 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_18 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_18 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_18 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_17 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_17 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_17 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_17 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_17 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_16 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_16 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_16 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_16 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_16 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtSuu_m = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtSuu_15 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtSuu_14 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtSuu_13 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtSuu_12 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtSuu_11 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtSuu_10 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtSuu_9 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtSuu_8 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtSuu_7 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtSuu_6 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtSuu_5 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtSuu_4 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtSuu_3 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtSuu_2 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtGokei = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtGokei_m = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtZei = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtZei_m = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtShokei = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtShokei_m = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_m = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtTani_m = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtTanka_m = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_m = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_m = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_15 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_15 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_15 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_15 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_15 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_14 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_14 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_14 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_14 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_14 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_13 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_13 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_13 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_13 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_13 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_12 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_12 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_12 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_12 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_12 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_11 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_11 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_11 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_11 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_11 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_10 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_10 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_10 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_10 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_10 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_9 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_9 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_9 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_9 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_9 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_8 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_8 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_8 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_8 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_8 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_7 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_7 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_7 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_7 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_7 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_6 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_6 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_6 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_6 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_6 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_5 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_5 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_5 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_5 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_5 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_4 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_4 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_4 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_4 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_4 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_3 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_3 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_3 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_3 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_3 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_2 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_2 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_2 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_2 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_2 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtKin_1 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTanka_1 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.txtTani_1 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtHinNm_1 = New KantanSeikyusho.CsControl.CsTextBox
        Me.txtNo_1 = New KantanSeikyusho.CsControl.CsTextBox
        Me.lblRow_3 = New System.Windows.Forms.Label
        Me.lblRow_2 = New System.Windows.Forms.Label
        Me.lblRow_1 = New System.Windows.Forms.Label
        Me.lblRow_m = New System.Windows.Forms.Label
        Me.txtSuu_1 = New KantanSeikyusho.CsControl.CsNumericTextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.lblGokei = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblAnnai = New System.Windows.Forms.Label
        Me.dtpSeikyuDate = New KantanSeikyusho.CsControl.CsDateTimePicker
        Me.txtSeiKenmei = New KantanSeikyusho.CsControl.CsTextBox
        Me.pnlJisha.SuspendLayout()
        Me.pnlTok.SuspendLayout()
        Me.pnlBody.SuspendLayout()
        Me.pnlJishaSub.SuspendLayout()
        Me.SuspendLayout()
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
        Me.pnlJisha.Location = New System.Drawing.Point(414, 50)
        Me.pnlJisha.Name = "pnlJisha"
        Me.pnlJisha.Size = New System.Drawing.Size(254, 116)
        Me.pnlJisha.TabIndex = 9
        '
        'lblJishaFax
        '
        Me.lblJishaFax.AutoSize = True
        Me.lblJishaFax.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJishaFax.Location = New System.Drawing.Point(128, 98)
        Me.lblJishaFax.Name = "lblJishaFax"
        Me.lblJishaFax.Size = New System.Drawing.Size(125, 12)
        Me.lblJishaFax.TabIndex = 6
        Me.lblJishaFax.Text = "FAX 1234567890123456"
        '
        'lblJishaTel
        '
        Me.lblJishaTel.AutoSize = True
        Me.lblJishaTel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJishaTel.Location = New System.Drawing.Point(3, 98)
        Me.lblJishaTel.Name = "lblJishaTel"
        Me.lblJishaTel.Size = New System.Drawing.Size(125, 12)
        Me.lblJishaTel.TabIndex = 5
        Me.lblJishaTel.Text = "TEL 1234567890123456"
        '
        'lblJishaNm2
        '
        Me.lblJishaNm2.AutoSize = True
        Me.lblJishaNm2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJishaNm2.Location = New System.Drawing.Point(3, 26)
        Me.lblJishaNm2.Name = "lblJishaNm2"
        Me.lblJishaNm2.Size = New System.Drawing.Size(53, 12)
        Me.lblJishaNm2.TabIndex = 1
        Me.lblJishaNm2.Text = "自社名２"
        '
        'lblJishaYubinNo
        '
        Me.lblJishaYubinNo.AutoSize = True
        Me.lblJishaYubinNo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJishaYubinNo.Location = New System.Drawing.Point(3, 44)
        Me.lblJishaYubinNo.Name = "lblJishaYubinNo"
        Me.lblJishaYubinNo.Size = New System.Drawing.Size(17, 12)
        Me.lblJishaYubinNo.TabIndex = 2
        Me.lblJishaYubinNo.Text = "〒"
        '
        'lblJishaAdr1
        '
        Me.lblJishaAdr1.AutoSize = True
        Me.lblJishaAdr1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJishaAdr1.Location = New System.Drawing.Point(3, 62)
        Me.lblJishaAdr1.Name = "lblJishaAdr1"
        Me.lblJishaAdr1.Size = New System.Drawing.Size(41, 12)
        Me.lblJishaAdr1.TabIndex = 3
        Me.lblJishaAdr1.Text = "住所１"
        '
        'lblJishaNm1
        '
        Me.lblJishaNm1.AutoSize = True
        Me.lblJishaNm1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJishaNm1.Location = New System.Drawing.Point(3, 8)
        Me.lblJishaNm1.Name = "lblJishaNm1"
        Me.lblJishaNm1.Size = New System.Drawing.Size(53, 12)
        Me.lblJishaNm1.TabIndex = 0
        Me.lblJishaNm1.Text = "自社名１"
        '
        'lblJishaAdr2
        '
        Me.lblJishaAdr2.AutoSize = True
        Me.lblJishaAdr2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJishaAdr2.Location = New System.Drawing.Point(3, 80)
        Me.lblJishaAdr2.Name = "lblJishaAdr2"
        Me.lblJishaAdr2.Size = New System.Drawing.Size(41, 12)
        Me.lblJishaAdr2.TabIndex = 4
        Me.lblJishaAdr2.Text = "住所２"
        '
        'pnlTok
        '
        Me.pnlTok.BackColor = System.Drawing.Color.FloralWhite
        Me.pnlTok.Controls.Add(Me.lblTokNm2)
        Me.pnlTok.Controls.Add(Me.lblTokKeisho)
        Me.pnlTok.Controls.Add(Me.lblTokNm1)
        Me.pnlTok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pnlTok.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlTok.Location = New System.Drawing.Point(6, 32)
        Me.pnlTok.Name = "pnlTok"
        Me.pnlTok.Size = New System.Drawing.Size(268, 36)
        Me.pnlTok.TabIndex = 3
        '
        'lblTokNm2
        '
        Me.lblTokNm2.AutoSize = True
        Me.lblTokNm2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokNm2.Location = New System.Drawing.Point(3, 21)
        Me.lblTokNm2.Name = "lblTokNm2"
        Me.lblTokNm2.Size = New System.Drawing.Size(221, 12)
        Me.lblTokNm2.TabIndex = 1
        Me.lblTokNm2.Text = "得意先名２--７８９０１２３４５６７８"
        '
        'lblTokKeisho
        '
        Me.lblTokKeisho.AutoSize = True
        Me.lblTokKeisho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokKeisho.Location = New System.Drawing.Point(236, 21)
        Me.lblTokKeisho.Name = "lblTokKeisho"
        Me.lblTokKeisho.Size = New System.Drawing.Size(29, 12)
        Me.lblTokKeisho.TabIndex = 2
        Me.lblTokKeisho.Text = "敬称"
        '
        'lblTokNm1
        '
        Me.lblTokNm1.AutoSize = True
        Me.lblTokNm1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokNm1.Location = New System.Drawing.Point(3, 3)
        Me.lblTokNm1.Name = "lblTokNm1"
        Me.lblTokNm1.Size = New System.Drawing.Size(221, 12)
        Me.lblTokNm1.TabIndex = 0
        Me.lblTokNm1.Text = "得意先名１--７８９０１２３４５６７８"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 134)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "件名："
        '
        'pnlBody
        '
        Me.pnlBody.Controls.Add(Me.pnlJishaSub)
        Me.pnlBody.Controls.Add(Me.lblRow_18)
        Me.pnlBody.Controls.Add(Me.lblRow_17)
        Me.pnlBody.Controls.Add(Me.lblRow_16)
        Me.pnlBody.Controls.Add(Me.lblRow_15)
        Me.pnlBody.Controls.Add(Me.lblRow_14)
        Me.pnlBody.Controls.Add(Me.lblRow_13)
        Me.pnlBody.Controls.Add(Me.lblRow_12)
        Me.pnlBody.Controls.Add(Me.lblRow_11)
        Me.pnlBody.Controls.Add(Me.lblRow_10)
        Me.pnlBody.Controls.Add(Me.lblRow_9)
        Me.pnlBody.Controls.Add(Me.lblRow_8)
        Me.pnlBody.Controls.Add(Me.lblRow_7)
        Me.pnlBody.Controls.Add(Me.lblRow_6)
        Me.pnlBody.Controls.Add(Me.lblRow_5)
        Me.pnlBody.Controls.Add(Me.lblRow_4)
        Me.pnlBody.Controls.Add(Me.txtSuu_18)
        Me.pnlBody.Controls.Add(Me.txtSuu_17)
        Me.pnlBody.Controls.Add(Me.txtSuu_16)
        Me.pnlBody.Controls.Add(Me.txtKin_18)
        Me.pnlBody.Controls.Add(Me.txtTanka_18)
        Me.pnlBody.Controls.Add(Me.txtTani_18)
        Me.pnlBody.Controls.Add(Me.txtHinNm_18)
        Me.pnlBody.Controls.Add(Me.txtNo_18)
        Me.pnlBody.Controls.Add(Me.txtKin_17)
        Me.pnlBody.Controls.Add(Me.txtTanka_17)
        Me.pnlBody.Controls.Add(Me.txtTani_17)
        Me.pnlBody.Controls.Add(Me.txtHinNm_17)
        Me.pnlBody.Controls.Add(Me.txtNo_17)
        Me.pnlBody.Controls.Add(Me.txtKin_16)
        Me.pnlBody.Controls.Add(Me.txtTanka_16)
        Me.pnlBody.Controls.Add(Me.txtTani_16)
        Me.pnlBody.Controls.Add(Me.txtHinNm_16)
        Me.pnlBody.Controls.Add(Me.txtNo_16)
        Me.pnlBody.Controls.Add(Me.txtSuu_m)
        Me.pnlBody.Controls.Add(Me.txtSuu_15)
        Me.pnlBody.Controls.Add(Me.txtSuu_14)
        Me.pnlBody.Controls.Add(Me.txtSuu_13)
        Me.pnlBody.Controls.Add(Me.txtSuu_12)
        Me.pnlBody.Controls.Add(Me.txtSuu_11)
        Me.pnlBody.Controls.Add(Me.txtSuu_10)
        Me.pnlBody.Controls.Add(Me.txtSuu_9)
        Me.pnlBody.Controls.Add(Me.txtSuu_8)
        Me.pnlBody.Controls.Add(Me.txtSuu_7)
        Me.pnlBody.Controls.Add(Me.txtSuu_6)
        Me.pnlBody.Controls.Add(Me.txtSuu_5)
        Me.pnlBody.Controls.Add(Me.txtSuu_4)
        Me.pnlBody.Controls.Add(Me.txtSuu_3)
        Me.pnlBody.Controls.Add(Me.txtSuu_2)
        Me.pnlBody.Controls.Add(Me.txtGokei)
        Me.pnlBody.Controls.Add(Me.txtGokei_m)
        Me.pnlBody.Controls.Add(Me.txtZei)
        Me.pnlBody.Controls.Add(Me.txtZei_m)
        Me.pnlBody.Controls.Add(Me.txtShokei)
        Me.pnlBody.Controls.Add(Me.txtShokei_m)
        Me.pnlBody.Controls.Add(Me.txtKin_m)
        Me.pnlBody.Controls.Add(Me.txtTani_m)
        Me.pnlBody.Controls.Add(Me.txtTanka_m)
        Me.pnlBody.Controls.Add(Me.txtHinNm_m)
        Me.pnlBody.Controls.Add(Me.txtNo_m)
        Me.pnlBody.Controls.Add(Me.txtKin_15)
        Me.pnlBody.Controls.Add(Me.txtTanka_15)
        Me.pnlBody.Controls.Add(Me.txtTani_15)
        Me.pnlBody.Controls.Add(Me.txtHinNm_15)
        Me.pnlBody.Controls.Add(Me.txtNo_15)
        Me.pnlBody.Controls.Add(Me.txtKin_14)
        Me.pnlBody.Controls.Add(Me.txtTanka_14)
        Me.pnlBody.Controls.Add(Me.txtTani_14)
        Me.pnlBody.Controls.Add(Me.txtHinNm_14)
        Me.pnlBody.Controls.Add(Me.txtNo_14)
        Me.pnlBody.Controls.Add(Me.txtKin_13)
        Me.pnlBody.Controls.Add(Me.txtTanka_13)
        Me.pnlBody.Controls.Add(Me.txtTani_13)
        Me.pnlBody.Controls.Add(Me.txtHinNm_13)
        Me.pnlBody.Controls.Add(Me.txtNo_13)
        Me.pnlBody.Controls.Add(Me.txtKin_12)
        Me.pnlBody.Controls.Add(Me.txtTanka_12)
        Me.pnlBody.Controls.Add(Me.txtTani_12)
        Me.pnlBody.Controls.Add(Me.txtHinNm_12)
        Me.pnlBody.Controls.Add(Me.txtNo_12)
        Me.pnlBody.Controls.Add(Me.txtKin_11)
        Me.pnlBody.Controls.Add(Me.txtTanka_11)
        Me.pnlBody.Controls.Add(Me.txtTani_11)
        Me.pnlBody.Controls.Add(Me.txtHinNm_11)
        Me.pnlBody.Controls.Add(Me.txtNo_11)
        Me.pnlBody.Controls.Add(Me.txtKin_10)
        Me.pnlBody.Controls.Add(Me.txtTanka_10)
        Me.pnlBody.Controls.Add(Me.txtTani_10)
        Me.pnlBody.Controls.Add(Me.txtHinNm_10)
        Me.pnlBody.Controls.Add(Me.txtNo_10)
        Me.pnlBody.Controls.Add(Me.txtKin_9)
        Me.pnlBody.Controls.Add(Me.txtTanka_9)
        Me.pnlBody.Controls.Add(Me.txtTani_9)
        Me.pnlBody.Controls.Add(Me.txtHinNm_9)
        Me.pnlBody.Controls.Add(Me.txtNo_9)
        Me.pnlBody.Controls.Add(Me.txtKin_8)
        Me.pnlBody.Controls.Add(Me.txtTanka_8)
        Me.pnlBody.Controls.Add(Me.txtTani_8)
        Me.pnlBody.Controls.Add(Me.txtHinNm_8)
        Me.pnlBody.Controls.Add(Me.txtNo_8)
        Me.pnlBody.Controls.Add(Me.txtKin_7)
        Me.pnlBody.Controls.Add(Me.txtTanka_7)
        Me.pnlBody.Controls.Add(Me.txtTani_7)
        Me.pnlBody.Controls.Add(Me.txtHinNm_7)
        Me.pnlBody.Controls.Add(Me.txtNo_7)
        Me.pnlBody.Controls.Add(Me.txtKin_6)
        Me.pnlBody.Controls.Add(Me.txtTanka_6)
        Me.pnlBody.Controls.Add(Me.txtTani_6)
        Me.pnlBody.Controls.Add(Me.txtHinNm_6)
        Me.pnlBody.Controls.Add(Me.txtNo_6)
        Me.pnlBody.Controls.Add(Me.txtKin_5)
        Me.pnlBody.Controls.Add(Me.txtTanka_5)
        Me.pnlBody.Controls.Add(Me.txtTani_5)
        Me.pnlBody.Controls.Add(Me.txtHinNm_5)
        Me.pnlBody.Controls.Add(Me.txtNo_5)
        Me.pnlBody.Controls.Add(Me.txtKin_4)
        Me.pnlBody.Controls.Add(Me.txtTanka_4)
        Me.pnlBody.Controls.Add(Me.txtTani_4)
        Me.pnlBody.Controls.Add(Me.txtHinNm_4)
        Me.pnlBody.Controls.Add(Me.txtNo_4)
        Me.pnlBody.Controls.Add(Me.txtKin_3)
        Me.pnlBody.Controls.Add(Me.txtTanka_3)
        Me.pnlBody.Controls.Add(Me.txtTani_3)
        Me.pnlBody.Controls.Add(Me.txtHinNm_3)
        Me.pnlBody.Controls.Add(Me.txtNo_3)
        Me.pnlBody.Controls.Add(Me.txtKin_2)
        Me.pnlBody.Controls.Add(Me.txtTanka_2)
        Me.pnlBody.Controls.Add(Me.txtTani_2)
        Me.pnlBody.Controls.Add(Me.txtHinNm_2)
        Me.pnlBody.Controls.Add(Me.txtNo_2)
        Me.pnlBody.Controls.Add(Me.txtKin_1)
        Me.pnlBody.Controls.Add(Me.txtTanka_1)
        Me.pnlBody.Controls.Add(Me.txtTani_1)
        Me.pnlBody.Controls.Add(Me.txtHinNm_1)
        Me.pnlBody.Controls.Add(Me.txtNo_1)
        Me.pnlBody.Controls.Add(Me.lblRow_3)
        Me.pnlBody.Controls.Add(Me.lblRow_2)
        Me.pnlBody.Controls.Add(Me.lblRow_1)
        Me.pnlBody.Controls.Add(Me.lblRow_m)
        Me.pnlBody.Controls.Add(Me.txtSuu_1)
        Me.pnlBody.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlBody.Location = New System.Drawing.Point(3, 182)
        Me.pnlBody.Name = "pnlBody"
        Me.pnlBody.Size = New System.Drawing.Size(672, 428)
        Me.pnlBody.TabIndex = 10
        '
        'pnlJishaSub
        '
        Me.pnlJishaSub.BackColor = System.Drawing.Color.FloralWhite
        Me.pnlJishaSub.Controls.Add(Me.lblJishaFurikomisaki)
        Me.pnlJishaSub.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pnlJishaSub.Location = New System.Drawing.Point(5, 401)
        Me.pnlJishaSub.Name = "pnlJishaSub"
        Me.pnlJishaSub.Size = New System.Drawing.Size(660, 22)
        Me.pnlJishaSub.TabIndex = 120
        '
        'lblJishaFurikomisaki
        '
        Me.lblJishaFurikomisaki.AutoSize = True
        Me.lblJishaFurikomisaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblJishaFurikomisaki.Location = New System.Drawing.Point(3, 5)
        Me.lblJishaFurikomisaki.Name = "lblJishaFurikomisaki"
        Me.lblJishaFurikomisaki.Size = New System.Drawing.Size(65, 12)
        Me.lblJishaFurikomisaki.TabIndex = 0
        Me.lblJishaFurikomisaki.Text = "【振込先】"
        '
        'lblRow_18
        '
        Me.lblRow_18.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_18.Location = New System.Drawing.Point(0, 325)
        Me.lblRow_18.Name = "lblRow_18"
        Me.lblRow_18.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_18.TabIndex = 139
        '
        'lblRow_17
        '
        Me.lblRow_17.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_17.Location = New System.Drawing.Point(-1, 307)
        Me.lblRow_17.Name = "lblRow_17"
        Me.lblRow_17.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_17.TabIndex = 138
        '
        'lblRow_16
        '
        Me.lblRow_16.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_16.Location = New System.Drawing.Point(0, 288)
        Me.lblRow_16.Name = "lblRow_16"
        Me.lblRow_16.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_16.TabIndex = 137
        '
        'lblRow_15
        '
        Me.lblRow_15.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_15.Location = New System.Drawing.Point(0, 271)
        Me.lblRow_15.Name = "lblRow_15"
        Me.lblRow_15.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_15.TabIndex = 136
        '
        'lblRow_14
        '
        Me.lblRow_14.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_14.Location = New System.Drawing.Point(0, 252)
        Me.lblRow_14.Name = "lblRow_14"
        Me.lblRow_14.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_14.TabIndex = 135
        '
        'lblRow_13
        '
        Me.lblRow_13.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_13.Location = New System.Drawing.Point(0, 233)
        Me.lblRow_13.Name = "lblRow_13"
        Me.lblRow_13.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_13.TabIndex = 134
        '
        'lblRow_12
        '
        Me.lblRow_12.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_12.Location = New System.Drawing.Point(0, 217)
        Me.lblRow_12.Name = "lblRow_12"
        Me.lblRow_12.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_12.TabIndex = 133
        '
        'lblRow_11
        '
        Me.lblRow_11.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_11.Location = New System.Drawing.Point(0, 199)
        Me.lblRow_11.Name = "lblRow_11"
        Me.lblRow_11.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_11.TabIndex = 132
        '
        'lblRow_10
        '
        Me.lblRow_10.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_10.Location = New System.Drawing.Point(0, 181)
        Me.lblRow_10.Name = "lblRow_10"
        Me.lblRow_10.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_10.TabIndex = 131
        '
        'lblRow_9
        '
        Me.lblRow_9.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_9.Location = New System.Drawing.Point(0, 164)
        Me.lblRow_9.Name = "lblRow_9"
        Me.lblRow_9.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_9.TabIndex = 130
        '
        'lblRow_8
        '
        Me.lblRow_8.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_8.Location = New System.Drawing.Point(0, 147)
        Me.lblRow_8.Name = "lblRow_8"
        Me.lblRow_8.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_8.TabIndex = 129
        '
        'lblRow_7
        '
        Me.lblRow_7.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_7.Location = New System.Drawing.Point(0, 128)
        Me.lblRow_7.Name = "lblRow_7"
        Me.lblRow_7.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_7.TabIndex = 128
        '
        'lblRow_6
        '
        Me.lblRow_6.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_6.Location = New System.Drawing.Point(0, 109)
        Me.lblRow_6.Name = "lblRow_6"
        Me.lblRow_6.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_6.TabIndex = 127
        '
        'lblRow_5
        '
        Me.lblRow_5.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_5.Location = New System.Drawing.Point(0, 92)
        Me.lblRow_5.Name = "lblRow_5"
        Me.lblRow_5.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_5.TabIndex = 126
        '
        'lblRow_4
        '
        Me.lblRow_4.BackColor = System.Drawing.Color.Gainsboro
        Me.lblRow_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.lblRow_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRow_4.Location = New System.Drawing.Point(0, 73)
        Me.lblRow_4.Name = "lblRow_4"
        Me.lblRow_4.Size = New System.Drawing.Size(16, 19)
        Me.lblRow_4.TabIndex = 125
        '
        'txtSuu_18
        '
        Me.txtSuu_18.AllowNull = True
        Me.txtSuu_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuu_18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_18.IsEnterToNextControl = True
        Me.txtSuu_18.IsThousandsSeparator = True
        Me.txtSuu_18.Location = New System.Drawing.Point(420, 325)
        Me.txtSuu_18.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_18.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_18.Name = "txtSuu_18"
        Me.txtSuu_18.OwnerDraw = True
        Me.txtSuu_18.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_18.TabIndex = 110
        Me.txtSuu_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_18.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuu_18.ValueIsNull = True
        '
        'txtSuu_17
        '
        Me.txtSuu_17.AllowNull = True
        Me.txtSuu_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuu_17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_17.IsEnterToNextControl = True
        Me.txtSuu_17.IsThousandsSeparator = True
        Me.txtSuu_17.Location = New System.Drawing.Point(420, 307)
        Me.txtSuu_17.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_17.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_17.Name = "txtSuu_17"
        Me.txtSuu_17.OwnerDraw = True
        Me.txtSuu_17.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_17.TabIndex = 104
        Me.txtSuu_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_17.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuu_17.ValueIsNull = True
        '
        'txtSuu_16
        '
        Me.txtSuu_16.AllowNull = True
        Me.txtSuu_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuu_16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_16.IsEnterToNextControl = True
        Me.txtSuu_16.IsThousandsSeparator = True
        Me.txtSuu_16.Location = New System.Drawing.Point(420, 289)
        Me.txtSuu_16.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_16.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_16.Name = "txtSuu_16"
        Me.txtSuu_16.OwnerDraw = True
        Me.txtSuu_16.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_16.TabIndex = 98
        Me.txtSuu_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_16.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuu_16.ValueIsNull = True
        '
        'txtKin_18
        '
        Me.txtKin_18.AllowNull = True
        Me.txtKin_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKin_18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_18.IsEnterToNextControl = True
        Me.txtKin_18.IsThousandsSeparator = True
        Me.txtKin_18.Location = New System.Drawing.Point(586, 325)
        Me.txtKin_18.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_18.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_18.Name = "txtKin_18"
        Me.txtKin_18.OwnerDraw = True
        Me.txtKin_18.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_18.TabIndex = 113
        Me.txtKin_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_18.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKin_18.ValueIsNull = True
        '
        'txtTanka_18
        '
        Me.txtTanka_18.AllowNull = True
        Me.txtTanka_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_18.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTanka_18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_18.IsEnterToNextControl = True
        Me.txtTanka_18.IsThousandsSeparator = True
        Me.txtTanka_18.Location = New System.Drawing.Point(514, 325)
        Me.txtTanka_18.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_18.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_18.Name = "txtTanka_18"
        Me.txtTanka_18.OwnerDraw = True
        Me.txtTanka_18.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_18.TabIndex = 112
        Me.txtTanka_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_18.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_18.ValueIsNull = True
        '
        'txtTani_18
        '
        Me.txtTani_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_18.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_18.IsEnterToNextControl = True
        Me.txtTani_18.Location = New System.Drawing.Point(485, 325)
        Me.txtTani_18.MaxByteLength = 4
        Me.txtTani_18.Name = "txtTani_18"
        Me.txtTani_18.OwnerDraw = True
        Me.txtTani_18.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_18.TabIndex = 111
        '
        'txtHinNm_18
        '
        Me.txtHinNm_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_18.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_18.IsEnterToNextControl = True
        Me.txtHinNm_18.Location = New System.Drawing.Point(45, 325)
        Me.txtHinNm_18.MaxByteLength = 60
        Me.txtHinNm_18.Name = "txtHinNm_18"
        Me.txtHinNm_18.OwnerDraw = True
        Me.txtHinNm_18.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_18.TabIndex = 109
        '
        'txtNo_18
        '
        Me.txtNo_18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_18.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_18.InputMode = Nicevision.NvControls.InputModeType.Int
        Me.txtNo_18.IsEnterToNextControl = True
        Me.txtNo_18.Location = New System.Drawing.Point(16, 325)
        Me.txtNo_18.MaxByteLength = 4
        Me.txtNo_18.Name = "txtNo_18"
        Me.txtNo_18.OwnerDraw = True
        Me.txtNo_18.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_18.TabIndex = 108
        Me.txtNo_18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_17
        '
        Me.txtKin_17.AllowNull = True
        Me.txtKin_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKin_17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_17.IsEnterToNextControl = True
        Me.txtKin_17.IsThousandsSeparator = True
        Me.txtKin_17.Location = New System.Drawing.Point(586, 307)
        Me.txtKin_17.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_17.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_17.Name = "txtKin_17"
        Me.txtKin_17.OwnerDraw = True
        Me.txtKin_17.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_17.TabIndex = 107
        Me.txtKin_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_17.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKin_17.ValueIsNull = True
        '
        'txtTanka_17
        '
        Me.txtTanka_17.AllowNull = True
        Me.txtTanka_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_17.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTanka_17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_17.IsEnterToNextControl = True
        Me.txtTanka_17.IsThousandsSeparator = True
        Me.txtTanka_17.Location = New System.Drawing.Point(514, 307)
        Me.txtTanka_17.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_17.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_17.Name = "txtTanka_17"
        Me.txtTanka_17.OwnerDraw = True
        Me.txtTanka_17.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_17.TabIndex = 106
        Me.txtTanka_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_17.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_17.ValueIsNull = True
        '
        'txtTani_17
        '
        Me.txtTani_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InitializeLowerRows()
        Me.InitializeMiddleRows()
        Me.InitializeUpperRows()
        Me.InitializeHeader()

    End Sub

End Class
