Partial Public Class UcSeikyu
    Inherits System.Windows.Forms.UserControl

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeLowerRows()
        '
        'txtTani_17
        '
        Me.txtTani_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_17.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_17.IsEnterToNextControl = True
        Me.txtTani_17.Location = New System.Drawing.Point(485, 307)
        Me.txtTani_17.MaxByteLength = 4
        Me.txtTani_17.Name = "txtTani_17"
        Me.txtTani_17.OwnerDraw = True
        Me.txtTani_17.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_17.TabIndex = 105
        '
        'txtHinNm_17
        '
        Me.txtHinNm_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_17.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_17.IsEnterToNextControl = True
        Me.txtHinNm_17.Location = New System.Drawing.Point(45, 307)
        Me.txtHinNm_17.MaxByteLength = 60
        Me.txtHinNm_17.Name = "txtHinNm_17"
        Me.txtHinNm_17.OwnerDraw = True
        Me.txtHinNm_17.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_17.TabIndex = 103
        '
        'txtNo_17
        '
        Me.txtNo_17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_17.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_17.InputMode = Nicevision.NvControls.InputModeType.Numeric
        Me.txtNo_17.IsEnterToNextControl = True
        Me.txtNo_17.Location = New System.Drawing.Point(16, 307)
        Me.txtNo_17.MaxByteLength = 4
        Me.txtNo_17.Name = "txtNo_17"
        Me.txtNo_17.OwnerDraw = True
        Me.txtNo_17.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_17.TabIndex = 102
        Me.txtNo_17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_16
        '
        Me.txtKin_16.AllowNull = True
        Me.txtKin_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKin_16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_16.IsEnterToNextControl = True
        Me.txtKin_16.IsThousandsSeparator = True
        Me.txtKin_16.Location = New System.Drawing.Point(586, 289)
        Me.txtKin_16.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_16.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_16.Name = "txtKin_16"
        Me.txtKin_16.OwnerDraw = True
        Me.txtKin_16.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_16.TabIndex = 101
        Me.txtKin_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_16.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKin_16.ValueIsNull = True
        '
        'txtTanka_16
        '
        Me.txtTanka_16.AllowNull = True
        Me.txtTanka_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTanka_16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_16.IsEnterToNextControl = True
        Me.txtTanka_16.IsThousandsSeparator = True
        Me.txtTanka_16.Location = New System.Drawing.Point(514, 289)
        Me.txtTanka_16.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_16.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_16.Name = "txtTanka_16"
        Me.txtTanka_16.OwnerDraw = True
        Me.txtTanka_16.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_16.TabIndex = 100
        Me.txtTanka_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_16.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_16.ValueIsNull = True
        '
        'txtTani_16
        '
        Me.txtTani_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_16.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_16.IsEnterToNextControl = True
        Me.txtTani_16.Location = New System.Drawing.Point(485, 289)
        Me.txtTani_16.MaxByteLength = 4
        Me.txtTani_16.Name = "txtTani_16"
        Me.txtTani_16.OwnerDraw = True
        Me.txtTani_16.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_16.TabIndex = 99
        '
        'txtHinNm_16
        '
        Me.txtHinNm_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_16.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_16.IsEnterToNextControl = True
        Me.txtHinNm_16.Location = New System.Drawing.Point(45, 289)
        Me.txtHinNm_16.MaxByteLength = 60
        Me.txtHinNm_16.Name = "txtHinNm_16"
        Me.txtHinNm_16.OwnerDraw = True
        Me.txtHinNm_16.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_16.TabIndex = 97
        '
        'txtNo_16
        '
        Me.txtNo_16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_16.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_16.InputMode = Nicevision.NvControls.InputModeType.Numeric
        Me.txtNo_16.IsEnterToNextControl = True
        Me.txtNo_16.Location = New System.Drawing.Point(16, 289)
        Me.txtNo_16.MaxByteLength = 4
        Me.txtNo_16.Name = "txtNo_16"
        Me.txtNo_16.OwnerDraw = True
        Me.txtNo_16.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_16.TabIndex = 96
        Me.txtNo_16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSuu_m
        '
        Me.txtSuu_m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_m.Enabled = False
        Me.txtSuu_m.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_m.Location = New System.Drawing.Point(420, 1)
        Me.txtSuu_m.Name = "txtSuu_m"
        Me.txtSuu_m.OwnerDraw = True
        Me.txtSuu_m.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_m.TabIndex = 2
        Me.txtSuu_m.Text = "数量"
        Me.txtSuu_m.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSuu_15
        '
        Me.txtSuu_15.AllowNull = True
        Me.txtSuu_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuu_15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_15.IsEnterToNextControl = True
        Me.txtSuu_15.IsThousandsSeparator = True
        Me.txtSuu_15.Location = New System.Drawing.Point(420, 271)
        Me.txtSuu_15.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_15.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_15.Name = "txtSuu_15"
        Me.txtSuu_15.OwnerDraw = True
        Me.txtSuu_15.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_15.TabIndex = 92
        Me.txtSuu_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_15.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuu_15.ValueIsNull = True
        '
        'txtSuu_14
        '
        Me.txtSuu_14.AllowNull = True
        Me.txtSuu_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuu_14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_14.IsEnterToNextControl = True
        Me.txtSuu_14.IsThousandsSeparator = True
        Me.txtSuu_14.Location = New System.Drawing.Point(420, 253)
        Me.txtSuu_14.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_14.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_14.Name = "txtSuu_14"
        Me.txtSuu_14.OwnerDraw = True
        Me.txtSuu_14.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_14.TabIndex = 86
        Me.txtSuu_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_14.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuu_14.ValueIsNull = True
        '
        'txtSuu_13
        '
        Me.txtSuu_13.AllowNull = True
        Me.txtSuu_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuu_13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_13.IsEnterToNextControl = True
        Me.txtSuu_13.IsThousandsSeparator = True
        Me.txtSuu_13.Location = New System.Drawing.Point(420, 235)
        Me.txtSuu_13.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_13.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_13.Name = "txtSuu_13"
        Me.txtSuu_13.OwnerDraw = True
        Me.txtSuu_13.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_13.TabIndex = 80
        Me.txtSuu_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_13.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuu_13.ValueIsNull = True
        '
        'txtSuu_12
        '
        Me.txtSuu_12.AllowNull = True
        Me.txtSuu_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuu_12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_12.IsEnterToNextControl = True
        Me.txtSuu_12.IsThousandsSeparator = True
        Me.txtSuu_12.Location = New System.Drawing.Point(420, 217)
        Me.txtSuu_12.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_12.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_12.Name = "txtSuu_12"
        Me.txtSuu_12.OwnerDraw = True
        Me.txtSuu_12.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_12.TabIndex = 74
        Me.txtSuu_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_12.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuu_12.ValueIsNull = True
        '
        'txtSuu_11
        '
        Me.txtSuu_11.AllowNull = True
        Me.txtSuu_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuu_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_11.IsEnterToNextControl = True
        Me.txtSuu_11.IsThousandsSeparator = True
        Me.txtSuu_11.Location = New System.Drawing.Point(420, 199)
        Me.txtSuu_11.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_11.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_11.Name = "txtSuu_11"
        Me.txtSuu_11.OwnerDraw = True
        Me.txtSuu_11.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_11.TabIndex = 68
        Me.txtSuu_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_11.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuu_11.ValueIsNull = True
        '
        'txtSuu_10
        '
        Me.txtSuu_10.AllowNull = True
        Me.txtSuu_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuu_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_10.IsEnterToNextControl = True
        Me.txtSuu_10.IsThousandsSeparator = True
        Me.txtSuu_10.Location = New System.Drawing.Point(420, 181)
        Me.txtSuu_10.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_10.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_10.Name = "txtSuu_10"
        Me.txtSuu_10.OwnerDraw = True
        Me.txtSuu_10.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_10.TabIndex = 62
        Me.txtSuu_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_10.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuu_10.ValueIsNull = True
        '
        'txtSuu_9
        '
        Me.txtSuu_9.AllowNull = True
        Me.txtSuu_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuu_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_9.IsEnterToNextControl = True
        Me.txtSuu_9.IsThousandsSeparator = True
        Me.txtSuu_9.Location = New System.Drawing.Point(420, 163)
        Me.txtSuu_9.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_9.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_9.Name = "txtSuu_9"
        Me.txtSuu_9.OwnerDraw = True
        Me.txtSuu_9.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_9.TabIndex = 56
        Me.txtSuu_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_9.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuu_9.ValueIsNull = True
        '
        'txtSuu_8
        '
        Me.txtSuu_8.AllowNull = True
        Me.txtSuu_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuu_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_8.IsEnterToNextControl = True
        Me.txtSuu_8.IsThousandsSeparator = True
        Me.txtSuu_8.Location = New System.Drawing.Point(420, 145)
        Me.txtSuu_8.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_8.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_8.Name = "txtSuu_8"
        Me.txtSuu_8.OwnerDraw = True
        Me.txtSuu_8.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_8.TabIndex = 50
        Me.txtSuu_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_8.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuu_8.ValueIsNull = True
        '
        'txtSuu_7
        '
        Me.txtSuu_7.AllowNull = True
        Me.txtSuu_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuu_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_7.IsEnterToNextControl = True
        Me.txtSuu_7.IsThousandsSeparator = True
        Me.txtSuu_7.Location = New System.Drawing.Point(420, 127)
        Me.txtSuu_7.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_7.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_7.Name = "txtSuu_7"
        Me.txtSuu_7.OwnerDraw = True
        Me.txtSuu_7.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_7.TabIndex = 44
        Me.txtSuu_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_7.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuu_7.ValueIsNull = True
        '
        'txtSuu_6
        '
        Me.txtSuu_6.AllowNull = True
        Me.txtSuu_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuu_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_6.IsEnterToNextControl = True
        Me.txtSuu_6.IsThousandsSeparator = True
        Me.txtSuu_6.Location = New System.Drawing.Point(420, 109)
        Me.txtSuu_6.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_6.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_6.Name = "txtSuu_6"
        Me.txtSuu_6.OwnerDraw = True
        Me.txtSuu_6.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_6.TabIndex = 38
        Me.txtSuu_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_6.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuu_6.ValueIsNull = True
        '
        'txtSuu_5
        '
        Me.txtSuu_5.AllowNull = True
        Me.txtSuu_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuu_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_5.IsEnterToNextControl = True
        Me.txtSuu_5.IsThousandsSeparator = True
        Me.txtSuu_5.Location = New System.Drawing.Point(420, 91)
        Me.txtSuu_5.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_5.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_5.Name = "txtSuu_5"
        Me.txtSuu_5.OwnerDraw = True
        Me.txtSuu_5.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_5.TabIndex = 32
        Me.txtSuu_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_5.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuu_5.ValueIsNull = True
        '
        'txtSuu_4
        '
        Me.txtSuu_4.AllowNull = True
        Me.txtSuu_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuu_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_4.IsEnterToNextControl = True
        Me.txtSuu_4.IsThousandsSeparator = True
        Me.txtSuu_4.Location = New System.Drawing.Point(420, 73)
        Me.txtSuu_4.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_4.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_4.Name = "txtSuu_4"
        Me.txtSuu_4.OwnerDraw = True
        Me.txtSuu_4.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_4.TabIndex = 26
        Me.txtSuu_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_4.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuu_4.ValueIsNull = True
        '
        'txtSuu_3
        '
        Me.txtSuu_3.AllowNull = True
        Me.txtSuu_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuu_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_3.IsEnterToNextControl = True
        Me.txtSuu_3.IsThousandsSeparator = True
        Me.txtSuu_3.Location = New System.Drawing.Point(420, 55)
        Me.txtSuu_3.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_3.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_3.Name = "txtSuu_3"
        Me.txtSuu_3.OwnerDraw = True
        Me.txtSuu_3.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_3.TabIndex = 20
        Me.txtSuu_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuu_3.ValueIsNull = True
        '
        'txtSuu_2
        '
        Me.txtSuu_2.AllowNull = True
        Me.txtSuu_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSuu_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSuu_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSuu_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSuu_2.IsEnterToNextControl = True
        Me.txtSuu_2.IsThousandsSeparator = True
        Me.txtSuu_2.Location = New System.Drawing.Point(420, 37)
        Me.txtSuu_2.MaximumValue = New Decimal(New Integer() {1410065407, 2, 0, 196608})
        Me.txtSuu_2.MinimumValue = New Decimal(New Integer() {1410065407, 2, 0, -2147287040})
        Me.txtSuu_2.Name = "txtSuu_2"
        Me.txtSuu_2.OwnerDraw = True
        Me.txtSuu_2.Size = New System.Drawing.Size(66, 19)
        Me.txtSuu_2.TabIndex = 14
        Me.txtSuu_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtSuu_2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtSuu_2.ValueIsNull = True
        '
        'txtGokei
        '
        Me.txtGokei.AllowNull = True
        Me.txtGokei.BackColor = System.Drawing.Color.Gainsboro
        Me.txtGokei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGokei.Enabled = False
        Me.txtGokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGokei.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGokei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGokei.IsEnterToNextControl = True
        Me.txtGokei.IsThousandsSeparator = True
        Me.txtGokei.Location = New System.Drawing.Point(586, 379)
        Me.txtGokei.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtGokei.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtGokei.Name = "txtGokei"
        Me.txtGokei.OwnerDraw = True
        Me.txtGokei.ReadOnly = True
        Me.txtGokei.Size = New System.Drawing.Size(79, 19)
        Me.txtGokei.TabIndex = 119
        Me.txtGokei.TabStop = False
        Me.txtGokei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtGokei.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtGokei.ValueIsNull = True
        '
        'txtGokei_m
        '
        Me.txtGokei_m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGokei_m.Enabled = False
        Me.txtGokei_m.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGokei_m.Location = New System.Drawing.Point(473, 379)
        Me.txtGokei_m.Name = "txtGokei_m"
        Me.txtGokei_m.OwnerDraw = True
        Me.txtGokei_m.Size = New System.Drawing.Size(114, 19)
        Me.txtGokei_m.TabIndex = 118
        Me.txtGokei_m.TabStop = False
        Me.txtGokei_m.Text = "合計金額"
        Me.txtGokei_m.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtZei
        '
        Me.txtZei.AllowNull = True
        Me.txtZei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZei.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtZei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtZei.IsEnterToNextControl = True
        Me.txtZei.IsThousandsSeparator = True
        Me.txtZei.Location = New System.Drawing.Point(586, 361)
        Me.txtZei.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtZei.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtZei.Name = "txtZei"
        Me.txtZei.OwnerDraw = True
        Me.txtZei.Size = New System.Drawing.Size(79, 19)
        Me.txtZei.TabIndex = 117
        Me.txtZei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtZei.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtZei.ValueIsNull = True
        '
        'txtZei_m
        '
        Me.txtZei_m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtZei_m.Enabled = False
        Me.txtZei_m.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtZei_m.Location = New System.Drawing.Point(473, 361)
        Me.txtZei_m.Name = "txtZei_m"
        Me.txtZei_m.OwnerDraw = True
        Me.txtZei_m.Size = New System.Drawing.Size(114, 19)
        Me.txtZei_m.TabIndex = 116
        Me.txtZei_m.TabStop = False
        Me.txtZei_m.Text = "消 費 税(9.99%)"
        Me.txtZei_m.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtShokei
        '
        Me.txtShokei.AllowNull = True
        Me.txtShokei.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShokei.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShokei.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtShokei.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtShokei.IsEnterToNextControl = True
        Me.txtShokei.IsThousandsSeparator = True
        Me.txtShokei.Location = New System.Drawing.Point(586, 343)
        Me.txtShokei.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtShokei.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtShokei.Name = "txtShokei"
        Me.txtShokei.OwnerDraw = True
        Me.txtShokei.Size = New System.Drawing.Size(79, 19)
        Me.txtShokei.TabIndex = 115
        Me.txtShokei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtShokei.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtShokei.ValueIsNull = True
        '
        'txtShokei_m
        '
        Me.txtShokei_m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtShokei_m.Enabled = False
        Me.txtShokei_m.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtShokei_m.Location = New System.Drawing.Point(473, 343)
        Me.txtShokei_m.Name = "txtShokei_m"
        Me.txtShokei_m.OwnerDraw = True
        Me.txtShokei_m.Size = New System.Drawing.Size(114, 19)
        Me.txtShokei_m.TabIndex = 114
        Me.txtShokei_m.TabStop = False
        Me.txtShokei_m.Text = "小　　計"
        Me.txtShokei_m.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_m
        '
        Me.txtKin_m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_m.Enabled = False
        Me.txtKin_m.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_m.Location = New System.Drawing.Point(586, 1)
        Me.txtKin_m.Name = "txtKin_m"
        Me.txtKin_m.OwnerDraw = True
        Me.txtKin_m.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_m.TabIndex = 5
        Me.txtKin_m.Text = "金額"
        Me.txtKin_m.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTani_m
        '
        Me.txtTani_m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_m.Enabled = False
        Me.txtTani_m.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_m.Location = New System.Drawing.Point(485, 1)
        Me.txtTani_m.Name = "txtTani_m"
        Me.txtTani_m.OwnerDraw = True
        Me.txtTani_m.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_m.TabIndex = 3
        Me.txtTani_m.Text = "単位"
        Me.txtTani_m.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTanka_m
        '
        Me.txtTanka_m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_m.Enabled = False
        Me.txtTanka_m.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_m.Location = New System.Drawing.Point(514, 1)
        Me.txtTanka_m.Name = "txtTanka_m"
        Me.txtTanka_m.OwnerDraw = True
        Me.txtTanka_m.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_m.TabIndex = 4
        Me.txtTanka_m.Text = "単価"
        Me.txtTanka_m.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHinNm_m
        '
        Me.txtHinNm_m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_m.Enabled = False
        Me.txtHinNm_m.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_m.Location = New System.Drawing.Point(45, 1)
        Me.txtHinNm_m.Name = "txtHinNm_m"
        Me.txtHinNm_m.OwnerDraw = True
        Me.txtHinNm_m.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_m.TabIndex = 1
        Me.txtHinNm_m.Text = "品名"
        Me.txtHinNm_m.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtNo_m
        '
        Me.txtNo_m.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_m.Enabled = False
        Me.txtNo_m.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_m.Location = New System.Drawing.Point(16, 1)
        Me.txtNo_m.Name = "txtNo_m"
        Me.txtNo_m.OwnerDraw = True
        Me.txtNo_m.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_m.TabIndex = 0
        Me.txtNo_m.Text = "No"
        Me.txtNo_m.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_15
        '
        Me.txtKin_15.AllowNull = True
        Me.txtKin_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKin_15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_15.IsEnterToNextControl = True
        Me.txtKin_15.IsThousandsSeparator = True
        Me.txtKin_15.Location = New System.Drawing.Point(586, 271)
        Me.txtKin_15.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_15.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_15.Name = "txtKin_15"
        Me.txtKin_15.OwnerDraw = True
        Me.txtKin_15.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_15.TabIndex = 95
        Me.txtKin_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_15.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKin_15.ValueIsNull = True
        '
        'txtTanka_15
        '
        Me.txtTanka_15.AllowNull = True
        Me.txtTanka_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTanka_15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_15.IsEnterToNextControl = True
        Me.txtTanka_15.IsThousandsSeparator = True
        Me.txtTanka_15.Location = New System.Drawing.Point(514, 271)
    End Sub

End Class
