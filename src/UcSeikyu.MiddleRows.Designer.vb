Partial Class UcSeikyu
    Inherits System.Windows.Forms.UserControl

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeMiddleRows()
        '
        'txtTanka_15
        '
        Me.txtTanka_15.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_15.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_15.Name = "txtTanka_15"
        Me.txtTanka_15.OwnerDraw = True
        Me.txtTanka_15.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_15.TabIndex = 94
        Me.txtTanka_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_15.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_15.ValueIsNull = True
        '
        'txtTani_15
        '
        Me.txtTani_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_15.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_15.IsEnterToNextControl = True
        Me.txtTani_15.Location = New System.Drawing.Point(485, 271)
        Me.txtTani_15.MaxByteLength = 4
        Me.txtTani_15.Name = "txtTani_15"
        Me.txtTani_15.OwnerDraw = True
        Me.txtTani_15.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_15.TabIndex = 93
        '
        'txtHinNm_15
        '
        Me.txtHinNm_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_15.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_15.IsEnterToNextControl = True
        Me.txtHinNm_15.Location = New System.Drawing.Point(45, 271)
        Me.txtHinNm_15.MaxByteLength = 60
        Me.txtHinNm_15.Name = "txtHinNm_15"
        Me.txtHinNm_15.OwnerDraw = True
        Me.txtHinNm_15.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_15.TabIndex = 91
        '
        'txtNo_15
        '
        Me.txtNo_15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_15.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_15.InputMode = Nicevision.NvControls.InputModeType.HalfAlpha
        Me.txtNo_15.IsEnterToNextControl = True
        Me.txtNo_15.Location = New System.Drawing.Point(16, 271)
        Me.txtNo_15.MaxByteLength = 4
        Me.txtNo_15.Name = "txtNo_15"
        Me.txtNo_15.OwnerDraw = True
        Me.txtNo_15.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_15.TabIndex = 90
        Me.txtNo_15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_14
        '
        Me.txtKin_14.AllowNull = True
        Me.txtKin_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKin_14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_14.IsEnterToNextControl = True
        Me.txtKin_14.IsThousandsSeparator = True
        Me.txtKin_14.Location = New System.Drawing.Point(586, 253)
        Me.txtKin_14.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_14.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_14.Name = "txtKin_14"
        Me.txtKin_14.OwnerDraw = True
        Me.txtKin_14.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_14.TabIndex = 89
        Me.txtKin_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_14.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKin_14.ValueIsNull = True
        '
        'txtTanka_14
        '
        Me.txtTanka_14.AllowNull = True
        Me.txtTanka_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTanka_14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_14.IsEnterToNextControl = True
        Me.txtTanka_14.IsThousandsSeparator = True
        Me.txtTanka_14.Location = New System.Drawing.Point(514, 253)
        Me.txtTanka_14.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_14.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_14.Name = "txtTanka_14"
        Me.txtTanka_14.OwnerDraw = True
        Me.txtTanka_14.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_14.TabIndex = 88
        Me.txtTanka_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_14.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_14.ValueIsNull = True
        '
        'txtTani_14
        '
        Me.txtTani_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_14.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_14.IsEnterToNextControl = True
        Me.txtTani_14.Location = New System.Drawing.Point(485, 253)
        Me.txtTani_14.MaxByteLength = 4
        Me.txtTani_14.Name = "txtTani_14"
        Me.txtTani_14.OwnerDraw = True
        Me.txtTani_14.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_14.TabIndex = 87
        '
        'txtHinNm_14
        '
        Me.txtHinNm_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_14.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_14.IsEnterToNextControl = True
        Me.txtHinNm_14.Location = New System.Drawing.Point(45, 253)
        Me.txtHinNm_14.MaxByteLength = 60
        Me.txtHinNm_14.Name = "txtHinNm_14"
        Me.txtHinNm_14.OwnerDraw = True
        Me.txtHinNm_14.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_14.TabIndex = 85
        '
        'txtNo_14
        '
        Me.txtNo_14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_14.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_14.InputMode = Nicevision.NvControls.InputModeType.HalfAlpha
        Me.txtNo_14.IsEnterToNextControl = True
        Me.txtNo_14.Location = New System.Drawing.Point(16, 253)
        Me.txtNo_14.MaxByteLength = 4
        Me.txtNo_14.Name = "txtNo_14"
        Me.txtNo_14.OwnerDraw = True
        Me.txtNo_14.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_14.TabIndex = 84
        Me.txtNo_14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_13
        '
        Me.txtKin_13.AllowNull = True
        Me.txtKin_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKin_13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_13.IsEnterToNextControl = True
        Me.txtKin_13.IsThousandsSeparator = True
        Me.txtKin_13.Location = New System.Drawing.Point(586, 235)
        Me.txtKin_13.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_13.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_13.Name = "txtKin_13"
        Me.txtKin_13.OwnerDraw = True
        Me.txtKin_13.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_13.TabIndex = 83
        Me.txtKin_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_13.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKin_13.ValueIsNull = True
        '
        'txtTanka_13
        '
        Me.txtTanka_13.AllowNull = True
        Me.txtTanka_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTanka_13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_13.IsEnterToNextControl = True
        Me.txtTanka_13.IsThousandsSeparator = True
        Me.txtTanka_13.Location = New System.Drawing.Point(514, 235)
        Me.txtTanka_13.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_13.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_13.Name = "txtTanka_13"
        Me.txtTanka_13.OwnerDraw = True
        Me.txtTanka_13.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_13.TabIndex = 82
        Me.txtTanka_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_13.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_13.ValueIsNull = True
        '
        'txtTani_13
        '
        Me.txtTani_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_13.IsEnterToNextControl = True
        Me.txtTani_13.Location = New System.Drawing.Point(485, 235)
        Me.txtTani_13.MaxByteLength = 4
        Me.txtTani_13.Name = "txtTani_13"
        Me.txtTani_13.OwnerDraw = True
        Me.txtTani_13.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_13.TabIndex = 81
        '
        'txtHinNm_13
        '
        Me.txtHinNm_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_13.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_13.IsEnterToNextControl = True
        Me.txtHinNm_13.Location = New System.Drawing.Point(45, 235)
        Me.txtHinNm_13.MaxByteLength = 60
        Me.txtHinNm_13.Name = "txtHinNm_13"
        Me.txtHinNm_13.OwnerDraw = True
        Me.txtHinNm_13.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_13.TabIndex = 79
        '
        'txtNo_13
        '
        Me.txtNo_13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_13.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_13.InputMode = Nicevision.NvControls.InputModeType.HalfAlpha
        Me.txtNo_13.IsEnterToNextControl = True
        Me.txtNo_13.Location = New System.Drawing.Point(16, 235)
        Me.txtNo_13.MaxByteLength = 4
        Me.txtNo_13.Name = "txtNo_13"
        Me.txtNo_13.OwnerDraw = True
        Me.txtNo_13.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_13.TabIndex = 78
        Me.txtNo_13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_12
        '
        Me.txtKin_12.AllowNull = True
        Me.txtKin_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKin_12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_12.IsEnterToNextControl = True
        Me.txtKin_12.IsThousandsSeparator = True
        Me.txtKin_12.Location = New System.Drawing.Point(586, 217)
        Me.txtKin_12.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_12.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_12.Name = "txtKin_12"
        Me.txtKin_12.OwnerDraw = True
        Me.txtKin_12.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_12.TabIndex = 77
        Me.txtKin_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_12.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKin_12.ValueIsNull = True
        '
        'txtTanka_12
        '
        Me.txtTanka_12.AllowNull = True
        Me.txtTanka_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTanka_12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_12.IsEnterToNextControl = True
        Me.txtTanka_12.IsThousandsSeparator = True
        Me.txtTanka_12.Location = New System.Drawing.Point(514, 217)
        Me.txtTanka_12.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_12.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_12.Name = "txtTanka_12"
        Me.txtTanka_12.OwnerDraw = True
        Me.txtTanka_12.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_12.TabIndex = 76
        Me.txtTanka_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_12.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_12.ValueIsNull = True
        '
        'txtTani_12
        '
        Me.txtTani_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_12.IsEnterToNextControl = True
        Me.txtTani_12.Location = New System.Drawing.Point(485, 217)
        Me.txtTani_12.MaxByteLength = 4
        Me.txtTani_12.Name = "txtTani_12"
        Me.txtTani_12.OwnerDraw = True
        Me.txtTani_12.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_12.TabIndex = 75
        '
        'txtHinNm_12
        '
        Me.txtHinNm_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_12.IsEnterToNextControl = True
        Me.txtHinNm_12.Location = New System.Drawing.Point(45, 217)
        Me.txtHinNm_12.MaxByteLength = 60
        Me.txtHinNm_12.Name = "txtHinNm_12"
        Me.txtHinNm_12.OwnerDraw = True
        Me.txtHinNm_12.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_12.TabIndex = 73
        '
        'txtNo_12
        '
        Me.txtNo_12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_12.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_12.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_12.InputMode = Nicevision.NvControls.InputModeType.HalfAlpha
        Me.txtNo_12.IsEnterToNextControl = True
        Me.txtNo_12.Location = New System.Drawing.Point(16, 217)
        Me.txtNo_12.MaxByteLength = 4
        Me.txtNo_12.Name = "txtNo_12"
        Me.txtNo_12.OwnerDraw = True
        Me.txtNo_12.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_12.TabIndex = 72
        Me.txtNo_12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_11
        '
        Me.txtKin_11.AllowNull = True
        Me.txtKin_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKin_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_11.IsEnterToNextControl = True
        Me.txtKin_11.IsThousandsSeparator = True
        Me.txtKin_11.Location = New System.Drawing.Point(586, 199)
        Me.txtKin_11.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_11.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_11.Name = "txtKin_11"
        Me.txtKin_11.OwnerDraw = True
        Me.txtKin_11.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_11.TabIndex = 71
        Me.txtKin_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_11.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKin_11.ValueIsNull = True
        '
        'txtTanka_11
        '
        Me.txtTanka_11.AllowNull = True
        Me.txtTanka_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTanka_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_11.IsEnterToNextControl = True
        Me.txtTanka_11.IsThousandsSeparator = True
        Me.txtTanka_11.Location = New System.Drawing.Point(514, 199)
        Me.txtTanka_11.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_11.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_11.Name = "txtTanka_11"
        Me.txtTanka_11.OwnerDraw = True
        Me.txtTanka_11.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_11.TabIndex = 70
        Me.txtTanka_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_11.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_11.ValueIsNull = True
        '
        'txtTani_11
        '
        Me.txtTani_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_11.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_11.IsEnterToNextControl = True
        Me.txtTani_11.Location = New System.Drawing.Point(485, 199)
        Me.txtTani_11.MaxByteLength = 4
        Me.txtTani_11.Name = "txtTani_11"
        Me.txtTani_11.OwnerDraw = True
        Me.txtTani_11.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_11.TabIndex = 69
        '
        'txtHinNm_11
        '
        Me.txtHinNm_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_11.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_11.IsEnterToNextControl = True
        Me.txtHinNm_11.Location = New System.Drawing.Point(45, 199)
        Me.txtHinNm_11.MaxByteLength = 60
        Me.txtHinNm_11.Name = "txtHinNm_11"
        Me.txtHinNm_11.OwnerDraw = True
        Me.txtHinNm_11.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_11.TabIndex = 67
        '
        'txtNo_11
        '
        Me.txtNo_11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_11.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_11.InputMode = Nicevision.NvControls.InputModeType.HalfAlpha
        Me.txtNo_11.IsEnterToNextControl = True
        Me.txtNo_11.Location = New System.Drawing.Point(16, 199)
        Me.txtNo_11.MaxByteLength = 4
        Me.txtNo_11.Name = "txtNo_11"
        Me.txtNo_11.OwnerDraw = True
        Me.txtNo_11.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_11.TabIndex = 66
        Me.txtNo_11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_10
        '
        Me.txtKin_10.AllowNull = True
        Me.txtKin_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKin_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_10.IsEnterToNextControl = True
        Me.txtKin_10.IsThousandsSeparator = True
        Me.txtKin_10.Location = New System.Drawing.Point(586, 181)
        Me.txtKin_10.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_10.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_10.Name = "txtKin_10"
        Me.txtKin_10.OwnerDraw = True
        Me.txtKin_10.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_10.TabIndex = 65
        Me.txtKin_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_10.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKin_10.ValueIsNull = True
        '
        'txtTanka_10
        '
        Me.txtTanka_10.AllowNull = True
        Me.txtTanka_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTanka_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_10.IsEnterToNextControl = True
        Me.txtTanka_10.IsThousandsSeparator = True
        Me.txtTanka_10.Location = New System.Drawing.Point(514, 181)
        Me.txtTanka_10.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_10.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_10.Name = "txtTanka_10"
        Me.txtTanka_10.OwnerDraw = True
        Me.txtTanka_10.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_10.TabIndex = 64
        Me.txtTanka_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_10.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_10.ValueIsNull = True
        '
        'txtTani_10
        '
        Me.txtTani_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_10.IsEnterToNextControl = True
        Me.txtTani_10.Location = New System.Drawing.Point(485, 181)
        Me.txtTani_10.MaxByteLength = 4
        Me.txtTani_10.Name = "txtTani_10"
        Me.txtTani_10.OwnerDraw = True
        Me.txtTani_10.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_10.TabIndex = 63
        '
        'txtHinNm_10
        '
        Me.txtHinNm_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_10.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_10.IsEnterToNextControl = True
        Me.txtHinNm_10.Location = New System.Drawing.Point(45, 181)
        Me.txtHinNm_10.MaxByteLength = 60
        Me.txtHinNm_10.Name = "txtHinNm_10"
        Me.txtHinNm_10.OwnerDraw = True
        Me.txtHinNm_10.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_10.TabIndex = 61
        '
        'txtNo_10
        '
        Me.txtNo_10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_10.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_10.InputMode = Nicevision.NvControls.InputModeType.HalfAlpha
        Me.txtNo_10.IsEnterToNextControl = True
        Me.txtNo_10.Location = New System.Drawing.Point(16, 181)
        Me.txtNo_10.MaxByteLength = 4
        Me.txtNo_10.Name = "txtNo_10"
        Me.txtNo_10.OwnerDraw = True
        Me.txtNo_10.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_10.TabIndex = 60
        Me.txtNo_10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_9
        '
        Me.txtKin_9.AllowNull = True
        Me.txtKin_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKin_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_9.IsEnterToNextControl = True
        Me.txtKin_9.IsThousandsSeparator = True
        Me.txtKin_9.Location = New System.Drawing.Point(586, 163)
        Me.txtKin_9.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_9.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_9.Name = "txtKin_9"
        Me.txtKin_9.OwnerDraw = True
        Me.txtKin_9.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_9.TabIndex = 59
        Me.txtKin_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_9.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKin_9.ValueIsNull = True
        '
        'txtTanka_9
        '
        Me.txtTanka_9.AllowNull = True
        Me.txtTanka_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTanka_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_9.IsEnterToNextControl = True
        Me.txtTanka_9.IsThousandsSeparator = True
        Me.txtTanka_9.Location = New System.Drawing.Point(514, 163)
        Me.txtTanka_9.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_9.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_9.Name = "txtTanka_9"
        Me.txtTanka_9.OwnerDraw = True
        Me.txtTanka_9.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_9.TabIndex = 58
        Me.txtTanka_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_9.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_9.ValueIsNull = True
        '
        'txtTani_9
        '
        Me.txtTani_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_9.IsEnterToNextControl = True
        Me.txtTani_9.Location = New System.Drawing.Point(485, 163)
        Me.txtTani_9.MaxByteLength = 4
        Me.txtTani_9.Name = "txtTani_9"
        Me.txtTani_9.OwnerDraw = True
        Me.txtTani_9.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_9.TabIndex = 57
        '
        'txtHinNm_9
        '
        Me.txtHinNm_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_9.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_9.IsEnterToNextControl = True
        Me.txtHinNm_9.Location = New System.Drawing.Point(45, 163)
        Me.txtHinNm_9.MaxByteLength = 60
        Me.txtHinNm_9.Name = "txtHinNm_9"
        Me.txtHinNm_9.OwnerDraw = True
        Me.txtHinNm_9.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_9.TabIndex = 55
        '
        'txtNo_9
        '
        Me.txtNo_9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_9.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_9.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_9.InputMode = Nicevision.NvControls.InputModeType.HalfAlpha
        Me.txtNo_9.IsEnterToNextControl = True
        Me.txtNo_9.Location = New System.Drawing.Point(16, 163)
        Me.txtNo_9.MaxByteLength = 4
        Me.txtNo_9.Name = "txtNo_9"
        Me.txtNo_9.OwnerDraw = True
        Me.txtNo_9.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_9.TabIndex = 54
        Me.txtNo_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_8
        '
        Me.txtKin_8.AllowNull = True
        Me.txtKin_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKin_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_8.IsEnterToNextControl = True
        Me.txtKin_8.IsThousandsSeparator = True
        Me.txtKin_8.Location = New System.Drawing.Point(586, 145)
        Me.txtKin_8.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_8.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_8.Name = "txtKin_8"
        Me.txtKin_8.OwnerDraw = True
        Me.txtKin_8.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_8.TabIndex = 53
        Me.txtKin_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_8.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKin_8.ValueIsNull = True
        '
        'txtTanka_8
        '
        Me.txtTanka_8.AllowNull = True
        Me.txtTanka_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTanka_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_8.IsEnterToNextControl = True
        Me.txtTanka_8.IsThousandsSeparator = True
        Me.txtTanka_8.Location = New System.Drawing.Point(514, 145)
        Me.txtTanka_8.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_8.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_8.Name = "txtTanka_8"
        Me.txtTanka_8.OwnerDraw = True
        Me.txtTanka_8.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_8.TabIndex = 52
        Me.txtTanka_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_8.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_8.ValueIsNull = True
        '
        'txtTani_8
        '
        Me.txtTani_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_8.IsEnterToNextControl = True
        Me.txtTani_8.Location = New System.Drawing.Point(485, 145)
        Me.txtTani_8.MaxByteLength = 4
        Me.txtTani_8.Name = "txtTani_8"
        Me.txtTani_8.OwnerDraw = True
        Me.txtTani_8.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_8.TabIndex = 51
        '
        'txtHinNm_8
        '
        Me.txtHinNm_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_8.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_8.IsEnterToNextControl = True
        Me.txtHinNm_8.Location = New System.Drawing.Point(45, 145)
        Me.txtHinNm_8.MaxByteLength = 60
        Me.txtHinNm_8.Name = "txtHinNm_8"
        Me.txtHinNm_8.OwnerDraw = True
        Me.txtHinNm_8.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_8.TabIndex = 49
        '
        'txtNo_8
        '
        Me.txtNo_8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_8.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_8.InputMode = Nicevision.NvControls.InputModeType.HalfAlpha
        Me.txtNo_8.IsEnterToNextControl = True
        Me.txtNo_8.Location = New System.Drawing.Point(16, 145)
        Me.txtNo_8.MaxByteLength = 4
        Me.txtNo_8.Name = "txtNo_8"
        Me.txtNo_8.OwnerDraw = True
        Me.txtNo_8.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_8.TabIndex = 48
        Me.txtNo_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_7
        '
        Me.txtKin_7.AllowNull = True
        Me.txtKin_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKin_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_7.IsEnterToNextControl = True
        Me.txtKin_7.IsThousandsSeparator = True
        Me.txtKin_7.Location = New System.Drawing.Point(586, 127)
        Me.txtKin_7.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_7.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_7.Name = "txtKin_7"
        Me.txtKin_7.OwnerDraw = True
        Me.txtKin_7.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_7.TabIndex = 47
        Me.txtKin_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_7.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKin_7.ValueIsNull = True
        '
        'txtTanka_7
        '
        Me.txtTanka_7.AllowNull = True
        Me.txtTanka_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_7.ForeColor = System.Drawing.SystemColors.WindowText

    End Sub

End Class
