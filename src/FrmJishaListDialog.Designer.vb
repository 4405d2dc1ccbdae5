<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmJishaListDialog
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
        Me.grdList = New System.Windows.Forms.DataGridView()
        Me.colDefault = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colName1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.colName2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblJishaNm1 = New System.Windows.Forms.Label()
        Me.txtJishaNm1 = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblJishaNm2 = New System.Windows.Forms.Label()
        Me.txtJishaNm2 = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblJishaYubinNo = New System.Windows.Forms.Label()
        Me.txtJishaYubinNo = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblJishaAddr1 = New System.Windows.Forms.Label()
        Me.txtJishaAddr1 = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblJishaAddr2 = New System.Windows.Forms.Label()
        Me.txtJishaAddr2 = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblJishaTel = New System.Windows.Forms.Label()
        Me.txtJishaTel = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblJishaFax = New System.Windows.Forms.Label()
        Me.txtJishaFax = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblFurikomiStr = New System.Windows.Forms.Label()
        Me.txtFurikomiStr = New KantanSeikyusho.CsControl.CsTextBox()
        Me.lblSeikyuHagakiAnnaiStr = New System.Windows.Forms.Label()
        Me.txtSeikyuHagakiAnnaiStr = New KantanSeikyusho.CsControl.CsTextBox()
        Me.chkDefaultFlg = New System.Windows.Forms.CheckBox()
        Me.cmdSelect = New KantanSeikyusho.CsControl.CsButton()
        Me.cmdNew = New KantanSeikyusho.CsControl.CsButton()
        Me.cmdEntry = New KantanSeikyusho.CsControl.CsButton()
        Me.cmdDelete = New KantanSeikyusho.CsControl.CsButton()
        Me.cmdClose = New KantanSeikyusho.CsControl.CsButton()
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grdList
        '
        Me.grdList.AllowUserToAddRows = False
        Me.grdList.AllowUserToDeleteRows = False
        Me.grdList.AllowUserToResizeRows = False
        Me.grdList.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.colDefault, Me.colName1, Me.colName2})
        Me.grdList.Location = New System.Drawing.Point(12, 12)
        Me.grdList.MultiSelect = False
        Me.grdList.Name = "grdList"
        Me.grdList.ReadOnly = True
        Me.grdList.RowHeadersVisible = False
        Me.grdList.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.grdList.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.grdList.Size = New System.Drawing.Size(488, 150)
        Me.grdList.TabIndex = 0
        '
        'colDefault
        '
        Me.colDefault.HeaderText = "既定"
        Me.colDefault.Name = "colDefault"
        Me.colDefault.Width = 40
        '
        'colName1
        '
        Me.colName1.HeaderText = "自社名１"
        Me.colName1.Name = "colName1"
        Me.colName1.Width = 222
        '
        'colName2
        '
        Me.colName2.HeaderText = "自社名２"
        Me.colName2.Name = "colName2"
        Me.colName2.Width = 222
        '
        'lblJishaNm1
        '
        Me.lblJishaNm1.AutoSize = True
        Me.lblJishaNm1.BackColor = System.Drawing.Color.Transparent
        Me.lblJishaNm1.Location = New System.Drawing.Point(12, 175)
        Me.lblJishaNm1.Name = "lblJishaNm1"
        Me.lblJishaNm1.Text = "自社名１"
        '
        'txtJishaNm1
        '
        Me.txtJishaNm1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtJishaNm1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJishaNm1.IsEnterToNextControl = True
        Me.txtJishaNm1.Location = New System.Drawing.Point(112, 172)
        Me.txtJishaNm1.MaxByteLength = 40
        Me.txtJishaNm1.Name = "txtJishaNm1"
        Me.txtJishaNm1.Size = New System.Drawing.Size(300, 19)
        Me.txtJishaNm1.TabIndex = 1
        '
        'lblJishaNm2
        '
        Me.lblJishaNm2.AutoSize = True
        Me.lblJishaNm2.BackColor = System.Drawing.Color.Transparent
        Me.lblJishaNm2.Location = New System.Drawing.Point(12, 201)
        Me.lblJishaNm2.Name = "lblJishaNm2"
        Me.lblJishaNm2.Text = "自社名２"
        '
        'txtJishaNm2
        '
        Me.txtJishaNm2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtJishaNm2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJishaNm2.IsEnterToNextControl = True
        Me.txtJishaNm2.Location = New System.Drawing.Point(112, 198)
        Me.txtJishaNm2.MaxByteLength = 40
        Me.txtJishaNm2.Name = "txtJishaNm2"
        Me.txtJishaNm2.Size = New System.Drawing.Size(300, 19)
        Me.txtJishaNm2.TabIndex = 2
        '
        'lblJishaYubinNo
        '
        Me.lblJishaYubinNo.AutoSize = True
        Me.lblJishaYubinNo.BackColor = System.Drawing.Color.Transparent
        Me.lblJishaYubinNo.Location = New System.Drawing.Point(12, 227)
        Me.lblJishaYubinNo.Name = "lblJishaYubinNo"
        Me.lblJishaYubinNo.Text = "郵便番号"
        '
        'txtJishaYubinNo
        '
        Me.txtJishaYubinNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtJishaYubinNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJishaYubinNo.InputMode = Nicevision.NvControls.InputModeType.HalfAlpha
        Me.txtJishaYubinNo.IsEnterToNextControl = True
        Me.txtJishaYubinNo.Location = New System.Drawing.Point(112, 224)
        Me.txtJishaYubinNo.MaxByteLength = 8
        Me.txtJishaYubinNo.Name = "txtJishaYubinNo"
        Me.txtJishaYubinNo.Size = New System.Drawing.Size(80, 19)
        Me.txtJishaYubinNo.TabIndex = 3
        '
        'lblJishaAddr1
        '
        Me.lblJishaAddr1.AutoSize = True
        Me.lblJishaAddr1.BackColor = System.Drawing.Color.Transparent
        Me.lblJishaAddr1.Location = New System.Drawing.Point(12, 253)
        Me.lblJishaAddr1.Name = "lblJishaAddr1"
        Me.lblJishaAddr1.Text = "住所１"
        '
        'txtJishaAddr1
        '
        Me.txtJishaAddr1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtJishaAddr1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJishaAddr1.IsEnterToNextControl = True
        Me.txtJishaAddr1.Location = New System.Drawing.Point(112, 250)
        Me.txtJishaAddr1.MaxByteLength = 60
        Me.txtJishaAddr1.Name = "txtJishaAddr1"
        Me.txtJishaAddr1.Size = New System.Drawing.Size(300, 19)
        Me.txtJishaAddr1.TabIndex = 4
        '
        'lblJishaAddr2
        '
        Me.lblJishaAddr2.AutoSize = True
        Me.lblJishaAddr2.BackColor = System.Drawing.Color.Transparent
        Me.lblJishaAddr2.Location = New System.Drawing.Point(12, 279)
        Me.lblJishaAddr2.Name = "lblJishaAddr2"
        Me.lblJishaAddr2.Text = "住所２"
        '
        'txtJishaAddr2
        '
        Me.txtJishaAddr2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtJishaAddr2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtJishaAddr2.IsEnterToNextControl = True
        Me.txtJishaAddr2.Location = New System.Drawing.Point(112, 276)
        Me.txtJishaAddr2.MaxByteLength = 60
        Me.txtJishaAddr2.Name = "txtJishaAddr2"
        Me.txtJishaAddr2.Size = New System.Drawing.Size(300, 19)
        Me.txtJishaAddr2.TabIndex = 5
        '
        'lblJishaTel
        '
        Me.lblJishaTel.AutoSize = True
        Me.lblJishaTel.BackColor = System.Drawing.Color.Transparent
        Me.lblJishaTel.Location = New System.Drawing.Point(12, 305)
        Me.lblJishaTel.Name = "lblJishaTel"
        Me.lblJishaTel.Text = "TEL"
        '
        'txtJishaTel
        '
        Me.txtJishaTel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtJishaTel.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJishaTel.InputMode = Nicevision.NvControls.InputModeType.HalfAlpha
        Me.txtJishaTel.IsEnterToNextControl = True
        Me.txtJishaTel.Location = New System.Drawing.Point(112, 302)
        Me.txtJishaTel.MaxByteLength = 20
        Me.txtJishaTel.Name = "txtJishaTel"
        Me.txtJishaTel.Size = New System.Drawing.Size(140, 19)
        Me.txtJishaTel.TabIndex = 6
        '
        'lblJishaFax
        '
        Me.lblJishaFax.AutoSize = True
        Me.lblJishaFax.BackColor = System.Drawing.Color.Transparent
        Me.lblJishaFax.Location = New System.Drawing.Point(12, 331)
        Me.lblJishaFax.Name = "lblJishaFax"
        Me.lblJishaFax.Text = "FAX"
        '
        'txtJishaFax
        '
        Me.txtJishaFax.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtJishaFax.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtJishaFax.InputMode = Nicevision.NvControls.InputModeType.HalfAlpha
        Me.txtJishaFax.IsEnterToNextControl = True
        Me.txtJishaFax.Location = New System.Drawing.Point(112, 328)
        Me.txtJishaFax.MaxByteLength = 20
        Me.txtJishaFax.Name = "txtJishaFax"
        Me.txtJishaFax.Size = New System.Drawing.Size(140, 19)
        Me.txtJishaFax.TabIndex = 7
        '
        'lblFurikomiStr
        '
        Me.lblFurikomiStr.AutoSize = True
        Me.lblFurikomiStr.BackColor = System.Drawing.Color.Transparent
        Me.lblFurikomiStr.Location = New System.Drawing.Point(12, 357)
        Me.lblFurikomiStr.Name = "lblFurikomiStr"
        Me.lblFurikomiStr.Text = "振込先"
        '
        'txtFurikomiStr
        '
        Me.txtFurikomiStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFurikomiStr.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtFurikomiStr.IsEnterToNextControl = True
        Me.txtFurikomiStr.Location = New System.Drawing.Point(112, 354)
        Me.txtFurikomiStr.MaxByteLength = 100
        Me.txtFurikomiStr.Name = "txtFurikomiStr"
        Me.txtFurikomiStr.Size = New System.Drawing.Size(388, 19)
        Me.txtFurikomiStr.TabIndex = 8
        '
        'lblSeikyuHagakiAnnaiStr
        '
        Me.lblSeikyuHagakiAnnaiStr.AutoSize = True
        Me.lblSeikyuHagakiAnnaiStr.BackColor = System.Drawing.Color.Transparent
        Me.lblSeikyuHagakiAnnaiStr.Location = New System.Drawing.Point(12, 383)
        Me.lblSeikyuHagakiAnnaiStr.Name = "lblSeikyuHagakiAnnaiStr"
        Me.lblSeikyuHagakiAnnaiStr.Text = "ハガキ案内文"
        '
        'txtSeikyuHagakiAnnaiStr
        '
        Me.txtSeikyuHagakiAnnaiStr.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSeikyuHagakiAnnaiStr.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txtSeikyuHagakiAnnaiStr.IsEnterToNextControl = True
        Me.txtSeikyuHagakiAnnaiStr.Location = New System.Drawing.Point(112, 380)
        Me.txtSeikyuHagakiAnnaiStr.MaxByteLength = 60
        Me.txtSeikyuHagakiAnnaiStr.Name = "txtSeikyuHagakiAnnaiStr"
        Me.txtSeikyuHagakiAnnaiStr.Size = New System.Drawing.Size(388, 19)
        Me.txtSeikyuHagakiAnnaiStr.TabIndex = 9
        '
        'chkDefaultFlg
        '
        Me.chkDefaultFlg.AutoSize = True
        Me.chkDefaultFlg.BackColor = System.Drawing.Color.Transparent
        Me.chkDefaultFlg.Location = New System.Drawing.Point(112, 408)
        Me.chkDefaultFlg.Name = "chkDefaultFlg"
        Me.chkDefaultFlg.TabIndex = 10
        Me.chkDefaultFlg.Text = "既定の自社にする"
        Me.chkDefaultFlg.UseVisualStyleBackColor = False
        '
        'cmdSelect
        '
        Me.cmdSelect.Image = My.Resources.Resources.btn_select
        Me.cmdSelect.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSelect.Location = New System.Drawing.Point(512, 12)
        Me.cmdSelect.Name = "cmdSelect"
        Me.cmdSelect.Size = New System.Drawing.Size(70, 40)
        Me.cmdSelect.TabIndex = 11
        Me.cmdSelect.TabStop = False
        Me.cmdSelect.Text = "選択"
        Me.cmdSelect.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSelect.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdSelect.UseVisualStyleBackColor = True
        '
        'cmdNew
        '
        Me.cmdNew.Image = My.Resources.Resources.btn_add
        Me.cmdNew.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdNew.Location = New System.Drawing.Point(512, 172)
        Me.cmdNew.Name = "cmdNew"
        Me.cmdNew.Size = New System.Drawing.Size(70, 40)
        Me.cmdNew.TabIndex = 12
        Me.cmdNew.TabStop = False
        Me.cmdNew.Text = "新規"
        Me.cmdNew.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdNew.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdNew.UseVisualStyleBackColor = True
        '
        'cmdEntry
        '
        Me.cmdEntry.Image = My.Resources.Resources.btn_save
        Me.cmdEntry.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdEntry.Location = New System.Drawing.Point(512, 218)
        Me.cmdEntry.Name = "cmdEntry"
        Me.cmdEntry.Size = New System.Drawing.Size(70, 40)
        Me.cmdEntry.TabIndex = 13
        Me.cmdEntry.TabStop = False
        Me.cmdEntry.Text = "登録"
        Me.cmdEntry.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdEntry.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdEntry.UseVisualStyleBackColor = True
        '
        'cmdDelete
        '
        Me.cmdDelete.Image = My.Resources.Resources.btn_trash
        Me.cmdDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDelete.Location = New System.Drawing.Point(512, 264)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(70, 40)
        Me.cmdDelete.TabIndex = 14
        Me.cmdDelete.TabStop = False
        Me.cmdDelete.Text = "削除"
        Me.cmdDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdClose
        '
        Me.cmdClose.Image = My.Resources.Resources.btn_close
        Me.cmdClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdClose.Location = New System.Drawing.Point(512, 380)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(70, 40)
        Me.cmdClose.TabIndex = 15
        Me.cmdClose.TabStop = False
        Me.cmdClose.Text = "終了"
        Me.cmdClose.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdClose.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdClose.UseVisualStyleBackColor = True
        '
        'FrmJishaListDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.BackgroundImage = My.Resources.Resources.dialogbackground
        Me.ClientSize = New System.Drawing.Size(594, 432)
        Me.Controls.Add(Me.grdList)
        Me.Controls.Add(Me.lblJishaNm1)
        Me.Controls.Add(Me.txtJishaNm1)
        Me.Controls.Add(Me.lblJishaNm2)
        Me.Controls.Add(Me.txtJishaNm2)
        Me.Controls.Add(Me.lblJishaYubinNo)
        Me.Controls.Add(Me.txtJishaYubinNo)
        Me.Controls.Add(Me.lblJishaAddr1)
        Me.Controls.Add(Me.txtJishaAddr1)
        Me.Controls.Add(Me.lblJishaAddr2)
        Me.Controls.Add(Me.txtJishaAddr2)
        Me.Controls.Add(Me.lblJishaTel)
        Me.Controls.Add(Me.txtJishaTel)
        Me.Controls.Add(Me.lblJishaFax)
        Me.Controls.Add(Me.txtJishaFax)
        Me.Controls.Add(Me.lblFurikomiStr)
        Me.Controls.Add(Me.txtFurikomiStr)
        Me.Controls.Add(Me.lblSeikyuHagakiAnnaiStr)
        Me.Controls.Add(Me.txtSeikyuHagakiAnnaiStr)
        Me.Controls.Add(Me.chkDefaultFlg)
        Me.Controls.Add(Me.cmdSelect)
        Me.Controls.Add(Me.cmdNew)
        Me.Controls.Add(Me.cmdEntry)
        Me.Controls.Add(Me.cmdDelete)
        Me.Controls.Add(Me.cmdClose)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmJishaListDialog"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "自社情報一覧"
        CType(Me.grdList, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents grdList As System.Windows.Forms.DataGridView
    Friend WithEvents colDefault As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colName1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents colName2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblJishaNm1 As System.Windows.Forms.Label
    Friend WithEvents txtJishaNm1 As CsControl.CsTextBox
    Friend WithEvents lblJishaNm2 As System.Windows.Forms.Label
    Friend WithEvents txtJishaNm2 As CsControl.CsTextBox
    Friend WithEvents lblJishaYubinNo As System.Windows.Forms.Label
    Friend WithEvents txtJishaYubinNo As CsControl.CsTextBox
    Friend WithEvents lblJishaAddr1 As System.Windows.Forms.Label
    Friend WithEvents txtJishaAddr1 As CsControl.CsTextBox
    Friend WithEvents lblJishaAddr2 As System.Windows.Forms.Label
    Friend WithEvents txtJishaAddr2 As CsControl.CsTextBox
    Friend WithEvents lblJishaTel As System.Windows.Forms.Label
    Friend WithEvents txtJishaTel As CsControl.CsTextBox
    Friend WithEvents lblJishaFax As System.Windows.Forms.Label
    Friend WithEvents txtJishaFax As CsControl.CsTextBox
    Friend WithEvents lblFurikomiStr As System.Windows.Forms.Label
    Friend WithEvents txtFurikomiStr As CsControl.CsTextBox
    Friend WithEvents lblSeikyuHagakiAnnaiStr As System.Windows.Forms.Label
    Friend WithEvents txtSeikyuHagakiAnnaiStr As CsControl.CsTextBox
    Friend WithEvents chkDefaultFlg As System.Windows.Forms.CheckBox
    Friend WithEvents cmdSelect As CsControl.CsButton
    Friend WithEvents cmdNew As CsControl.CsButton
    Friend WithEvents cmdEntry As CsControl.CsButton
    Friend WithEvents cmdDelete As CsControl.CsButton
    Friend WithEvents cmdClose As CsControl.CsButton
End Class
