<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTokListDialog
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

    'Windows フォーム デザイナーで必要です。
    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grdList = New System.Windows.Forms.DataGridView()
        Me.colName1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colName2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pnlTreeViewSearch = New System.Windows.Forms.Panel()
        Me.rdoTokKana_Other = New KantanSeikyusho.CsControl.CsRadioButton()
        Me.rdoTokKana_Wa = New KantanSeikyusho.CsControl.CsRadioButton()
        Me.rdoTokKana_Ra = New KantanSeikyusho.CsControl.CsRadioButton()
        Me.rdoTokKana_Ya = New KantanSeikyusho.CsControl.CsRadioButton()
        Me.rdoTokKana_Ma = New KantanSeikyusho.CsControl.CsRadioButton()
        Me.rdoTokKana_Ha = New KantanSeikyusho.CsControl.CsRadioButton()
        Me.rdoTokKana_Na = New KantanSeikyusho.CsControl.CsRadioButton()
        Me.rdoTokKana_Ta = New KantanSeikyusho.CsControl.CsRadioButton()
        Me.rdoTokKana_Sa = New KantanSeikyusho.CsControl.CsRadioButton()
        Me.rdoTokKana_Ka = New KantanSeikyusho.CsControl.CsRadioButton()
        Me.rdoTokKana_A = New KantanSeikyusho.CsControl.CsRadioButton()
        Me.rdoTokKana_All = New KantanSeikyusho.CsControl.CsRadioButton()
        Me.cmdClose = New KantanSeikyusho.CsControl.CsButton()
        Me.cmdSelect = New KantanSeikyusho.CsControl.CsButton()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTreeViewSearch.SuspendLayout()
        Me.SuspendLayout()
        '
        'grdList
        '
        Me.grdList.AllowUserToAddRows = False
        Me.grdList.AllowUserToDeleteRows = False
        Me.grdList.AllowUserToResizeRows = False
        Me.grdList.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.grdList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colName1, Me.colName2})
        Me.grdList.Location = New System.Drawing.Point(12, 46)
        Me.grdList.MultiSelect = False
        Me.grdList.Name = "grdList"
        Me.grdList.RowHeadersVisible = False
        Me.grdList.RowTemplate.Height = 21
        Me.grdList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdList.Size = New System.Drawing.Size(488, 229)
        Me.grdList.TabIndex = 1
        '
        'colName1
        '
        Me.colName1.HeaderText = "得意先名１"
        Me.colName1.Name = "colName1"
        Me.colName1.ReadOnly = True
        Me.colName1.Width = 234
        '
        'colName2
        '
        Me.colName2.HeaderText = "得意先名２"
        Me.colName2.Name = "colName2"
        Me.colName2.ReadOnly = True
        Me.colName2.Width = 234
        '
        'pnlTreeViewSearch
        '
        Me.pnlTreeViewSearch.BackColor = System.Drawing.Color.Transparent
        Me.pnlTreeViewSearch.Controls.Add(Me.rdoTokKana_Other)
        Me.pnlTreeViewSearch.Controls.Add(Me.rdoTokKana_Wa)
        Me.pnlTreeViewSearch.Controls.Add(Me.rdoTokKana_Ra)
        Me.pnlTreeViewSearch.Controls.Add(Me.rdoTokKana_Ya)
        Me.pnlTreeViewSearch.Controls.Add(Me.rdoTokKana_Ma)
        Me.pnlTreeViewSearch.Controls.Add(Me.rdoTokKana_Ha)
        Me.pnlTreeViewSearch.Controls.Add(Me.rdoTokKana_Na)
        Me.pnlTreeViewSearch.Controls.Add(Me.rdoTokKana_Ta)
        Me.pnlTreeViewSearch.Controls.Add(Me.rdoTokKana_Sa)
        Me.pnlTreeViewSearch.Controls.Add(Me.rdoTokKana_Ka)
        Me.pnlTreeViewSearch.Controls.Add(Me.rdoTokKana_A)
        Me.pnlTreeViewSearch.Controls.Add(Me.rdoTokKana_All)
        Me.pnlTreeViewSearch.Location = New System.Drawing.Point(3, 6)
        Me.pnlTreeViewSearch.Name = "pnlTreeViewSearch"
        Me.pnlTreeViewSearch.Size = New System.Drawing.Size(304, 34)
        Me.pnlTreeViewSearch.TabIndex = 0
        '
        'rdoTokKana_Other
        '
        Me.rdoTokKana_Other.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdoTokKana_Other.BackColor = System.Drawing.Color.LightSalmon
        Me.rdoTokKana_Other.Location = New System.Drawing.Point(273, 6)
        Me.rdoTokKana_Other.Margin = New System.Windows.Forms.Padding(1)
        Me.rdoTokKana_Other.Name = "rdoTokKana_Other"
        Me.rdoTokKana_Other.Size = New System.Drawing.Size(22, 22)
        Me.rdoTokKana_Other.TabIndex = 11
        Me.rdoTokKana_Other.Text = "他"
        Me.rdoTokKana_Other.UseVisualStyleBackColor = False
        '
        'rdoTokKana_Wa
        '
        Me.rdoTokKana_Wa.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdoTokKana_Wa.BackColor = System.Drawing.Color.LightSalmon
        Me.rdoTokKana_Wa.Location = New System.Drawing.Point(249, 6)
        Me.rdoTokKana_Wa.Margin = New System.Windows.Forms.Padding(1)
        Me.rdoTokKana_Wa.Name = "rdoTokKana_Wa"
        Me.rdoTokKana_Wa.Size = New System.Drawing.Size(22, 22)
        Me.rdoTokKana_Wa.TabIndex = 10
        Me.rdoTokKana_Wa.Text = "わ"
        Me.rdoTokKana_Wa.UseVisualStyleBackColor = False
        '
        'rdoTokKana_Ra
        '
        Me.rdoTokKana_Ra.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdoTokKana_Ra.BackColor = System.Drawing.Color.LightSalmon
        Me.rdoTokKana_Ra.Location = New System.Drawing.Point(225, 6)
        Me.rdoTokKana_Ra.Margin = New System.Windows.Forms.Padding(1)
        Me.rdoTokKana_Ra.Name = "rdoTokKana_Ra"
        Me.rdoTokKana_Ra.Size = New System.Drawing.Size(22, 22)
        Me.rdoTokKana_Ra.TabIndex = 9
        Me.rdoTokKana_Ra.Text = "ら"
        Me.rdoTokKana_Ra.UseVisualStyleBackColor = False
        '
        'rdoTokKana_Ya
        '
        Me.rdoTokKana_Ya.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdoTokKana_Ya.BackColor = System.Drawing.Color.LightSalmon
        Me.rdoTokKana_Ya.Location = New System.Drawing.Point(201, 6)
        Me.rdoTokKana_Ya.Margin = New System.Windows.Forms.Padding(1)
        Me.rdoTokKana_Ya.Name = "rdoTokKana_Ya"
        Me.rdoTokKana_Ya.Size = New System.Drawing.Size(22, 22)
        Me.rdoTokKana_Ya.TabIndex = 8
        Me.rdoTokKana_Ya.Text = "や"
        Me.rdoTokKana_Ya.UseVisualStyleBackColor = False
        '
        'rdoTokKana_Ma
        '
        Me.rdoTokKana_Ma.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdoTokKana_Ma.BackColor = System.Drawing.Color.LightSalmon
        Me.rdoTokKana_Ma.Location = New System.Drawing.Point(177, 6)
        Me.rdoTokKana_Ma.Margin = New System.Windows.Forms.Padding(1)
        Me.rdoTokKana_Ma.Name = "rdoTokKana_Ma"
        Me.rdoTokKana_Ma.Size = New System.Drawing.Size(22, 22)
        Me.rdoTokKana_Ma.TabIndex = 7
        Me.rdoTokKana_Ma.Text = "ま"
        Me.rdoTokKana_Ma.UseVisualStyleBackColor = False
        '
        'rdoTokKana_Ha
        '
        Me.rdoTokKana_Ha.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdoTokKana_Ha.BackColor = System.Drawing.Color.LightSalmon
        Me.rdoTokKana_Ha.Location = New System.Drawing.Point(153, 6)
        Me.rdoTokKana_Ha.Margin = New System.Windows.Forms.Padding(1)
        Me.rdoTokKana_Ha.Name = "rdoTokKana_Ha"
        Me.rdoTokKana_Ha.Size = New System.Drawing.Size(22, 22)
        Me.rdoTokKana_Ha.TabIndex = 6
        Me.rdoTokKana_Ha.Text = "は"
        Me.rdoTokKana_Ha.UseVisualStyleBackColor = False
        '
        'rdoTokKana_Na
        '
        Me.rdoTokKana_Na.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdoTokKana_Na.BackColor = System.Drawing.Color.LightSalmon
        Me.rdoTokKana_Na.Location = New System.Drawing.Point(129, 6)
        Me.rdoTokKana_Na.Margin = New System.Windows.Forms.Padding(1)
        Me.rdoTokKana_Na.Name = "rdoTokKana_Na"
        Me.rdoTokKana_Na.Size = New System.Drawing.Size(22, 22)
        Me.rdoTokKana_Na.TabIndex = 5
        Me.rdoTokKana_Na.Text = "な"
        Me.rdoTokKana_Na.UseVisualStyleBackColor = False
        '
        'rdoTokKana_Ta
        '
        Me.rdoTokKana_Ta.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdoTokKana_Ta.BackColor = System.Drawing.Color.LightSalmon
        Me.rdoTokKana_Ta.Location = New System.Drawing.Point(105, 6)
        Me.rdoTokKana_Ta.Margin = New System.Windows.Forms.Padding(1)
        Me.rdoTokKana_Ta.Name = "rdoTokKana_Ta"
        Me.rdoTokKana_Ta.Size = New System.Drawing.Size(22, 22)
        Me.rdoTokKana_Ta.TabIndex = 4
        Me.rdoTokKana_Ta.Text = "た"
        Me.rdoTokKana_Ta.UseVisualStyleBackColor = False
        '
        'rdoTokKana_Sa
        '
        Me.rdoTokKana_Sa.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdoTokKana_Sa.BackColor = System.Drawing.Color.LightSalmon
        Me.rdoTokKana_Sa.Location = New System.Drawing.Point(81, 6)
        Me.rdoTokKana_Sa.Margin = New System.Windows.Forms.Padding(1)
        Me.rdoTokKana_Sa.Name = "rdoTokKana_Sa"
        Me.rdoTokKana_Sa.Size = New System.Drawing.Size(22, 22)
        Me.rdoTokKana_Sa.TabIndex = 3
        Me.rdoTokKana_Sa.Text = "さ"
        Me.rdoTokKana_Sa.UseVisualStyleBackColor = False
        '
        'rdoTokKana_Ka
        '
        Me.rdoTokKana_Ka.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdoTokKana_Ka.BackColor = System.Drawing.Color.LightSalmon
        Me.rdoTokKana_Ka.Location = New System.Drawing.Point(57, 6)
        Me.rdoTokKana_Ka.Margin = New System.Windows.Forms.Padding(1)
        Me.rdoTokKana_Ka.Name = "rdoTokKana_Ka"
        Me.rdoTokKana_Ka.Size = New System.Drawing.Size(22, 22)
        Me.rdoTokKana_Ka.TabIndex = 2
        Me.rdoTokKana_Ka.Text = "か"
        Me.rdoTokKana_Ka.UseVisualStyleBackColor = False
        '
        'rdoTokKana_A
        '
        Me.rdoTokKana_A.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdoTokKana_A.BackColor = System.Drawing.Color.LightSalmon
        Me.rdoTokKana_A.Location = New System.Drawing.Point(33, 6)
        Me.rdoTokKana_A.Margin = New System.Windows.Forms.Padding(1)
        Me.rdoTokKana_A.Name = "rdoTokKana_A"
        Me.rdoTokKana_A.Size = New System.Drawing.Size(22, 22)
        Me.rdoTokKana_A.TabIndex = 1
        Me.rdoTokKana_A.Text = "あ"
        Me.rdoTokKana_A.UseVisualStyleBackColor = False
        '
        'rdoTokKana_All
        '
        Me.rdoTokKana_All.Appearance = System.Windows.Forms.Appearance.Button
        Me.rdoTokKana_All.BackColor = System.Drawing.Color.LightSalmon
        Me.rdoTokKana_All.Location = New System.Drawing.Point(9, 6)
        Me.rdoTokKana_All.Margin = New System.Windows.Forms.Padding(1)
        Me.rdoTokKana_All.Name = "rdoTokKana_All"
        Me.rdoTokKana_All.Size = New System.Drawing.Size(22, 22)
        Me.rdoTokKana_All.TabIndex = 0
        Me.rdoTokKana_All.Text = "全"
        Me.rdoTokKana_All.UseVisualStyleBackColor = False
        '
        'cmdClose
        '
        Me.cmdClose.Image = My.Resources.Resources.btn_close
        Me.cmdClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClose.Location = New System.Drawing.Point(512, 58)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(70, 40)
        Me.cmdClose.TabIndex = 3
        Me.cmdClose.TabStop = False
        Me.cmdClose.Text = "終了"
        Me.cmdClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'cmdSelect
        '
        Me.cmdSelect.Image = My.Resources.Resources.btn_select
        Me.cmdSelect.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSelect.Location = New System.Drawing.Point(512, 12)
        Me.cmdSelect.Name = "cmdSelect"
        Me.cmdSelect.Size = New System.Drawing.Size(70, 40)
        Me.cmdSelect.TabIndex = 2
        Me.cmdSelect.TabStop = False
        Me.cmdSelect.Text = "選択"
        Me.cmdSelect.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSelect.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdSelect.UseVisualStyleBackColor = True
        '
        'FrmTokListDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.dialogbackground
        Me.ClientSize = New System.Drawing.Size(594, 287)
        Me.Controls.Add(Me.pnlTreeViewSearch)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.cmdSelect)
        Me.Controls.Add(Me.grdList)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmTokListDialog"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "得意先情報一覧"
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTreeViewSearch.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grdList As System.Windows.Forms.DataGridView
    Friend WithEvents cmdSelect As CsControl.CsButton
    Friend WithEvents cmdClose As CsControl.CsButton
    Friend WithEvents pnlTreeViewSearch As System.Windows.Forms.Panel
    Friend WithEvents rdoTokKana_Other As CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Wa As CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Ra As CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Ya As CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Ma As CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Ha As CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Na As CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Ta As CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Sa As CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Ka As CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_A As CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_All As CsControl.CsRadioButton
    Friend WithEvents colName1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colName2 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
