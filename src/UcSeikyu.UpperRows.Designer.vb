Partial Public Class UcSeikyu
    Inherits System.Windows.Forms.UserControl

    '''<summary>
    '''Requires method for Designer support
    '''</summary>
    '''<remarks>
    '''Modification prohibited
    '''</remarks>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeUpperRows()

        '
        'txtTanka_7
        '
        Me.txtTanka_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_7.IsEnterToNextControl = True
        Me.txtTanka_7.IsThousandsSeparator = True
        Me.txtTanka_7.Location = New System.Drawing.Point(514, 127)
        Me.txtTanka_7.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_7.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_7.Name = "txtTanka_7"
        Me.txtTanka_7.OwnerDraw = True
        Me.txtTanka_7.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_7.TabIndex = 46
        Me.txtTanka_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_7.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_7.ValueIsNull = True
        '
        'txtTani_7
        '
        Me.txtTani_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_7.IsEnterToNextControl = True
        Me.txtTani_7.Location = New System.Drawing.Point(485, 127)
        Me.txtTani_7.MaxByteLength = 4
        Me.txtTani_7.Name = "txtTani_7"
        Me.txtTani_7.OwnerDraw = True
        Me.txtTani_7.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_7.TabIndex = 45
        '
        'txtHinNm_7
        '
        Me.txtHinNm_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_7.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_7.IsEnterToNextControl = True
        Me.txtHinNm_7.Location = New System.Drawing.Point(45, 127)
        Me.txtHinNm_7.MaxByteLength = 60
        Me.txtHinNm_7.Name = "txtHinNm_7"
        Me.txtHinNm_7.OwnerDraw = True
        Me.txtHinNm_7.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_7.TabIndex = 43
        '
        'txtNo_7
        '
        Me.txtNo_7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_7.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_7.InputMode = Nicevision.NvControls.InputModeType.RightAligned
        Me.txtNo_7.IsEnterToNextControl = True
        Me.txtNo_7.Location = New System.Drawing.Point(16, 127)
        Me.txtNo_7.MaxByteLength = 4
        Me.txtNo_7.Name = "txtNo_7"
        Me.txtNo_7.OwnerDraw = True
        Me.txtNo_7.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_7.TabIndex = 42
        Me.txtNo_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_6
        '
        Me.txtKin_6.AllowNull = True
        Me.txtKin_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKin_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_6.IsEnterToNextControl = True
        Me.txtKin_6.IsThousandsSeparator = True
        Me.txtKin_6.Location = New System.Drawing.Point(586, 109)
        Me.txtKin_6.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_6.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_6.Name = "txtKin_6"
        Me.txtKin_6.OwnerDraw = True
        Me.txtKin_6.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_6.TabIndex = 41
        Me.txtKin_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_6.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKin_6.ValueIsNull = True
        '
        'txtTanka_6
        '
        Me.txtTanka_6.AllowNull = True
        Me.txtTanka_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTanka_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_6.IsEnterToNextControl = True
        Me.txtTanka_6.IsThousandsSeparator = True
        Me.txtTanka_6.Location = New System.Drawing.Point(514, 109)
        Me.txtTanka_6.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_6.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_6.Name = "txtTanka_6"
        Me.txtTanka_6.OwnerDraw = True
        Me.txtTanka_6.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_6.TabIndex = 40
        Me.txtTanka_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_6.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_6.ValueIsNull = True
        '
        'txtTani_6
        '
        Me.txtTani_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_6.IsEnterToNextControl = True
        Me.txtTani_6.Location = New System.Drawing.Point(485, 109)
        Me.txtTani_6.MaxByteLength = 4
        Me.txtTani_6.Name = "txtTani_6"
        Me.txtTani_6.OwnerDraw = True
        Me.txtTani_6.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_6.TabIndex = 39
        '
        'txtHinNm_6
        '
        Me.txtHinNm_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_6.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_6.IsEnterToNextControl = True
        Me.txtHinNm_6.Location = New System.Drawing.Point(45, 109)
        Me.txtHinNm_6.MaxByteLength = 60
        Me.txtHinNm_6.Name = "txtHinNm_6"
        Me.txtHinNm_6.OwnerDraw = True
        Me.txtHinNm_6.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_6.TabIndex = 37
        '
        'txtNo_6
        '
        Me.txtNo_6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_6.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_6.InputMode = Nicevision.NvControls.InputModeType.RightAligned
        Me.txtNo_6.IsEnterToNextControl = True
        Me.txtNo_6.Location = New System.Drawing.Point(16, 109)
        Me.txtNo_6.MaxByteLength = 4
        Me.txtNo_6.Name = "txtNo_6"
        Me.txtNo_6.OwnerDraw = True
        Me.txtNo_6.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_6.TabIndex = 36
        Me.txtNo_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_5
        '
        Me.txtKin_5.AllowNull = True
        Me.txtKin_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKin_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_5.IsEnterToNextControl = True
        Me.txtKin_5.IsThousandsSeparator = True
        Me.txtKin_5.Location = New System.Drawing.Point(586, 91)
        Me.txtKin_5.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_5.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_5.Name = "txtKin_5"
        Me.txtKin_5.OwnerDraw = True
        Me.txtKin_5.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_5.TabIndex = 35
        Me.txtKin_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_5.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKin_5.ValueIsNull = True
        '
        'txtTanka_5
        '
        Me.txtTanka_5.AllowNull = True
        Me.txtTanka_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTanka_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_5.IsEnterToNextControl = True
        Me.txtTanka_5.IsThousandsSeparator = True
        Me.txtTanka_5.Location = New System.Drawing.Point(514, 91)
        Me.txtTanka_5.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_5.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_5.Name = "txtTanka_5"
        Me.txtTanka_5.OwnerDraw = True
        Me.txtTanka_5.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_5.TabIndex = 34
        Me.txtTanka_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_5.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_5.ValueIsNull = True
        '
        'txtTani_5
        '
        Me.txtTani_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_5.IsEnterToNextControl = True
        Me.txtTani_5.Location = New System.Drawing.Point(485, 91)
        Me.txtTani_5.MaxByteLength = 4
        Me.txtTani_5.Name = "txtTani_5"
        Me.txtTani_5.OwnerDraw = True
        Me.txtTani_5.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_5.TabIndex = 33
        '
        'txtHinNm_5
        '
        Me.txtHinNm_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_5.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_5.IsEnterToNextControl = True
        Me.txtHinNm_5.Location = New System.Drawing.Point(45, 91)
        Me.txtHinNm_5.MaxByteLength = 60
        Me.txtHinNm_5.Name = "txtHinNm_5"
        Me.txtHinNm_5.OwnerDraw = True
        Me.txtHinNm_5.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_5.TabIndex = 31
        '
        'txtNo_5
        '
        Me.txtNo_5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_5.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_5.InputMode = Nicevision.NvControls.InputModeType.RightAligned
        Me.txtNo_5.IsEnterToNextControl = True
        Me.txtNo_5.Location = New System.Drawing.Point(16, 91)
        Me.txtNo_5.MaxByteLength = 4
        Me.txtNo_5.Name = "txtNo_5"
        Me.txtNo_5.OwnerDraw = True
        Me.txtNo_5.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_5.TabIndex = 30
        Me.txtNo_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_4
        '
        Me.txtKin_4.AllowNull = True
        Me.txtKin_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKin_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_4.IsEnterToNextControl = True
        Me.txtKin_4.IsThousandsSeparator = True
        Me.txtKin_4.Location = New System.Drawing.Point(586, 73)
        Me.txtKin_4.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_4.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_4.Name = "txtKin_4"
        Me.txtKin_4.OwnerDraw = True
        Me.txtKin_4.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_4.TabIndex = 29
        Me.txtKin_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_4.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKin_4.ValueIsNull = True
        '
        'txtTanka_4
        '
        Me.txtTanka_4.AllowNull = True
        Me.txtTanka_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTanka_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_4.IsEnterToNextControl = True
        Me.txtTanka_4.IsThousandsSeparator = True
        Me.txtTanka_4.Location = New System.Drawing.Point(514, 73)
        Me.txtTanka_4.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_4.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_4.Name = "txtTanka_4"
        Me.txtTanka_4.OwnerDraw = True
        Me.txtTanka_4.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_4.TabIndex = 28
        Me.txtTanka_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_4.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_4.ValueIsNull = True
        '
        'txtTani_4
        '
        Me.txtTani_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_4.IsEnterToNextControl = True
        Me.txtTani_4.Location = New System.Drawing.Point(485, 73)
        Me.txtTani_4.MaxByteLength = 4
        Me.txtTani_4.Name = "txtTani_4"
        Me.txtTani_4.OwnerDraw = True
        Me.txtTani_4.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_4.TabIndex = 27
        '
        'txtHinNm_4
        '
        Me.txtHinNm_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_4.IsEnterToNextControl = True
        Me.txtHinNm_4.Location = New System.Drawing.Point(45, 73)
        Me.txtHinNm_4.MaxByteLength = 60
        Me.txtHinNm_4.Name = "txtHinNm_4"
        Me.txtHinNm_4.OwnerDraw = True
        Me.txtHinNm_4.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_4.TabIndex = 25
        '
        'txtNo_4
        '
        Me.txtNo_4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_4.InputMode = Nicevision.NvControls.InputModeType.RightAligned
        Me.txtNo_4.IsEnterToNextControl = True
        Me.txtNo_4.Location = New System.Drawing.Point(16, 73)
        Me.txtNo_4.MaxByteLength = 4
        Me.txtNo_4.Name = "txtNo_4"
        Me.txtNo_4.OwnerDraw = True
        Me.txtNo_4.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_4.TabIndex = 24
        Me.txtNo_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_3
        '
        Me.txtKin_3.AllowNull = True
        Me.txtKin_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKin_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_3.IsEnterToNextControl = True
        Me.txtKin_3.IsThousandsSeparator = True
        Me.txtKin_3.Location = New System.Drawing.Point(586, 55)
        Me.txtKin_3.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_3.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_3.Name = "txtKin_3"
        Me.txtKin_3.OwnerDraw = True
        Me.txtKin_3.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_3.TabIndex = 23
        Me.txtKin_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKin_3.ValueIsNull = True
        '
        'txtTanka_3
        '
        Me.txtTanka_3.AllowNull = True
        Me.txtTanka_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTanka_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_3.IsEnterToNextControl = True
        Me.txtTanka_3.IsThousandsSeparator = True
        Me.txtTanka_3.Location = New System.Drawing.Point(514, 55)
        Me.txtTanka_3.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_3.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_3.Name = "txtTanka_3"
        Me.txtTanka_3.OwnerDraw = True
        Me.txtTanka_3.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_3.TabIndex = 22
        Me.txtTanka_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_3.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_3.ValueIsNull = True
        '
        'txtTani_3
        '
        Me.txtTani_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_3.IsEnterToNextControl = True
        Me.txtTani_3.Location = New System.Drawing.Point(485, 55)
        Me.txtTani_3.MaxByteLength = 4
        Me.txtTani_3.Name = "txtTani_3"
        Me.txtTani_3.OwnerDraw = True
        Me.txtTani_3.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_3.TabIndex = 21
        '
        'txtHinNm_3
        '
        Me.txtHinNm_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_3.IsEnterToNextControl = True
        Me.txtHinNm_3.Location = New System.Drawing.Point(45, 55)
        Me.txtHinNm_3.MaxByteLength = 60
        Me.txtHinNm_3.Name = "txtHinNm_3"
        Me.txtHinNm_3.OwnerDraw = True
        Me.txtHinNm_3.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_3.TabIndex = 19
        '
        'txtNo_3
        '
        Me.txtNo_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_3.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_3.InputMode = Nicevision.NvControls.InputModeType.RightAligned
        Me.txtNo_3.IsEnterToNextControl = True
        Me.txtNo_3.Location = New System.Drawing.Point(16, 55)
        Me.txtNo_3.MaxByteLength = 4
        Me.txtNo_3.Name = "txtNo_3"
        Me.txtNo_3.OwnerDraw = True
        Me.txtNo_3.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_3.TabIndex = BODY_MAXROW
        Me.txtNo_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_2
        '
        Me.txtKin_2.AllowNull = True
        Me.txtKin_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtKin_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_2.IsEnterToNextControl = True
        Me.txtKin_2.IsThousandsSeparator = True
        Me.txtKin_2.Location = New System.Drawing.Point(586, 37)
        Me.txtKin_2.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_2.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_2.Name = "txtKin_2"
        Me.txtKin_2.OwnerDraw = True
        Me.txtKin_2.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_2.TabIndex = 17
        Me.txtKin_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtKin_2.ValueIsNull = True
        '
        'txtTanka_2
        '
        Me.txtTanka_2.AllowNull = True
        Me.txtTanka_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTanka_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_2.IsEnterToNextControl = True
        Me.txtTanka_2.IsThousandsSeparator = True
        Me.txtTanka_2.Location = New System.Drawing.Point(514, 37)
        Me.txtTanka_2.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_2.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_2.Name = "txtTanka_2"
        Me.txtTanka_2.OwnerDraw = True
        Me.txtTanka_2.Size = New System.Drawing.Size(73, 19)
        Me.txtTanka_2.TabIndex = 16
        Me.txtTanka_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtTanka_2.Value = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_2.ValueIsNull = True
        '
        'txtTani_2
        '
        Me.txtTani_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTani_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTani_2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtTani_2.IsEnterToNextControl = True
        Me.txtTani_2.Location = New System.Drawing.Point(485, 37)
        Me.txtTani_2.MaxByteLength = 4
        Me.txtTani_2.Name = "txtTani_2"
        Me.txtTani_2.OwnerDraw = True
        Me.txtTani_2.Size = New System.Drawing.Size(30, 19)
        Me.txtTani_2.TabIndex = 15
        '
        'txtHinNm_2
        '
        Me.txtHinNm_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHinNm_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHinNm_2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtHinNm_2.IsEnterToNextControl = True
        Me.txtHinNm_2.Location = New System.Drawing.Point(45, 37)
        Me.txtHinNm_2.MaxByteLength = 60
        Me.txtHinNm_2.Name = "txtHinNm_2"
        Me.txtHinNm_2.OwnerDraw = True
        Me.txtHinNm_2.Size = New System.Drawing.Size(376, 19)
        Me.txtHinNm_2.TabIndex = 13
        '
        'txtNo_2
        '
        Me.txtNo_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNo_2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNo_2.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNo_2.InputMode = Nicevision.NvControls.InputModeType.RightAligned
        Me.txtNo_2.IsEnterToNextControl = True
        Me.txtNo_2.Location = New System.Drawing.Point(16, 37)
        Me.txtNo_2.MaxByteLength = 4
        Me.txtNo_2.Name = "txtNo_2"
        Me.txtNo_2.OwnerDraw = True
        Me.txtNo_2.Size = New System.Drawing.Size(30, 19)
        Me.txtNo_2.TabIndex = 12
        Me.txtNo_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtKin_1
        '
        Me.txtKin_1.AllowNull = True
        Me.txtKin_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKin_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKin_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtKin_1.IsEnterToNextControl = True
        Me.txtKin_1.IsThousandsSeparator = True
        Me.txtKin_1.Location = New System.Drawing.Point(586, 19)
        Me.txtKin_1.MaximumValue = New Decimal(New Integer() {999999999, 0, 0, 0})
        Me.txtKin_1.MinimumValue = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        Me.txtKin_1.Name = "txtKin_1"
        Me.txtKin_1.OwnerDraw = True
        Me.txtKin_1.Size = New System.Drawing.Size(79, 19)
        Me.txtKin_1.TabIndex = 11
        Me.txtKin_1.Text = "-999,999,999"
        Me.txtKin_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txtKin_1.Value = New Decimal(New Integer() {999999999, 0, 0, -2147483648})
        '
        'txtTanka_1
        '
        Me.txtTanka_1.AllowNull = True
        Me.txtTanka_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtTanka_1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTanka_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtTanka_1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTanka_1.IsEnterToNextControl = True
        Me.txtTanka_1.IsThousandsSeparator = True
        Me.txtTanka_1.Location = New System.Drawing.Point(514, 19)
        Me.txtTanka_1.MaximumValue = New Decimal(New Integer() {-727379969, 232, 0, 196608})
        Me.txtTanka_1.MinimumValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.txtTanka_1.Name = "txtTanka_1"
        Me.txtTanka_1.OwnerDraw = True
        Me.txtTanka_1.Size = New System.Drawing.Size(73, 19)
    End Sub

End Class
