<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMain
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

    '必須です。Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.lnkAnnai = New KantanSeikyusho.CsControl.CsLinkLabel()
        Me.pnlTreeViewSearch = New System.Windows.Forms.Panel()
        Me.dtpFrom = New KantanSeikyusho.CsControl.CsDateTimePicker()
        Me.rdoTokKana_Other = New KantanSeikyusho.CsControl.CsRadioButton()
        Me.rdoTokKana_Wa = New KantanSeikyusho.CsControl.CsRadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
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
        Me.cmdTokAdd = New Nicevision.NvControls.CustomButton()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.cmdKankyoSettei = New Nicevision.NvControls.CustomButton()
        Me.cmdJisha = New Nicevision.NvControls.CustomButton()
        Me.picCM = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.TabControl1 = New Resco.Controls.CommonControls.TabControl()
        Me.tpgOkurijo = New Resco.Controls.CommonControls.TabPage()
        Me.ucOkurijo = New KantanSeikyusho.UcOkurijo()
        Me.tpgSeikyusho = New Resco.Controls.CommonControls.TabPage()
        Me.ucSeikyu = New KantanSeikyusho.UcSeikyu()
        Me.tpgAtenaHagaki = New Resco.Controls.CommonControls.TabPage()
        Me.ucAtenaHagaki = New KantanSeikyusho.UcAtenaHagaki()
        Me.tpgAtenaFusho = New Resco.Controls.CommonControls.TabPage()
        Me.ucAtenaFusho = New KantanSeikyusho.UcAtenaFusho()
        Me.pnlRightHead = New System.Windows.Forms.Panel()
        Me.cmdCopy = New Nicevision.NvControls.CustomButton()
        Me.rdoPaper_Fusho = New Nicevision.NvControls.CustomRadioButton()
        Me.rdoPaper_Hagaki = New Nicevision.NvControls.CustomRadioButton()
        Me.cmdDelete = New Nicevision.NvControls.CustomButton()
        Me.cmdPrint = New Nicevision.NvControls.CustomButton()
        Me.cmdSave = New Nicevision.NvControls.CustomButton()
        Me.cmdAdd = New Nicevision.NvControls.CustomButton()
        Me.CustomButton1 = New Nicevision.NvControls.CustomButton()
        Me.bgwCM = New System.ComponentModel.BackgroundWorker()
        Me.bgwAnnai = New System.ComponentModel.BackgroundWorker()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.pnlTreeViewSearch.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.picCM, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tpgOkurijo.SuspendLayout()
        Me.tpgSeikyusho.SuspendLayout()
        Me.tpgAtenaHagaki.SuspendLayout()
        Me.tpgAtenaFusho.SuspendLayout()
        Me.pnlRightHead.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.IsSplitterFixed = True
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.BackgroundImage = My.Resources.Resources.formbackground
        Me.SplitContainer1.Panel1.Controls.Add(Me.lnkAnnai)
        Me.SplitContainer1.Panel1.Controls.Add(Me.pnlTreeViewSearch)
        Me.SplitContainer1.Panel1.Controls.Add(Me.cmdTokAdd)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.GroupBox1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.picCM)
        Me.SplitContainer1.Panel1.Controls.Add(Me.Label1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TableLayoutPanel2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1000, 703)
        Me.SplitContainer1.SplitterDistance = 320
        Me.SplitContainer1.SplitterWidth = 1
        Me.SplitContainer1.TabIndex = 1
        '
        'lnkAnnai
        '
        Me.lnkAnnai.ActiveLinkColor = System.Drawing.Color.Blue
        Me.lnkAnnai.AutoSize = True
        Me.lnkAnnai.BackColor = System.Drawing.Color.Transparent
        Me.lnkAnnai.Location = New System.Drawing.Point(10, 682)
        Me.lnkAnnai.Name = "lnkAnnai"
        Me.lnkAnnai.Size = New System.Drawing.Size(53, 12)
        Me.lnkAnnai.TabIndex = 5
        Me.lnkAnnai.Text = "お知らせ"
        '
        'pnlTreeViewSearch
        '
        Me.pnlTreeViewSearch.BackColor = System.Drawing.Color.Transparent
        Me.pnlTreeViewSearch.Controls.Add(Me.dtpFrom)
        Me.pnlTreeViewSearch.Controls.Add(Me.rdoTokKana_Other)
        Me.pnlTreeViewSearch.Controls.Add(Me.rdoTokKana_Wa)
        Me.pnlTreeViewSearch.Controls.Add(Me.Label2)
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
        Me.pnlTreeViewSearch.Location = New System.Drawing.Point(8, 3)
        Me.pnlTreeViewSearch.Name = "pnlTreeViewSearch"
        Me.pnlTreeViewSearch.Size = New System.Drawing.Size(304, 57)
        Me.pnlTreeViewSearch.TabIndex = 0
        '
        'dtpFrom
        '
        Me.dtpFrom.IsEnterToNextControl = True
        Me.dtpFrom.Location = New System.Drawing.Point(91, 34)
        Me.dtpFrom.Name = "dtpFrom"
        Me.dtpFrom.Size = New System.Drawing.Size(120, 19)
        Me.dtpFrom.TabIndex = 13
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
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(8, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(77, 12)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "表示開始日："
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
        'cmdTokAdd
        '
        Me.cmdTokAdd.BackColor = System.Drawing.SystemColors.Control
        Me.cmdTokAdd.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdTokAdd.Location = New System.Drawing.Point(182, 469)
        Me.cmdTokAdd.Name = "cmdTokAdd"
        Me.cmdTokAdd.Size = New System.Drawing.Size(126, 23)
        Me.cmdTokAdd.TabIndex = 2
        Me.cmdTokAdd.TabStop = False
        Me.cmdTokAdd.Text = "新規得意先の追加"
        Me.cmdTokAdd.UseVisualStyleBackColor = False
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.Beige
        Me.TreeView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TreeView1.HideSelection = False
        Me.TreeView1.ItemHeight = 20
        Me.TreeView1.Location = New System.Drawing.Point(12, 63)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.Size = New System.Drawing.Size(296, 400)
        Me.TreeView1.TabIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.cmdKankyoSettei)
        Me.GroupBox1.Controls.Add(Me.cmdJisha)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 498)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(296, 53)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "設定"
        '
        'cmdKankyoSettei
        '
        Me.cmdKankyoSettei.BackColor = System.Drawing.SystemColors.Control
        Me.cmdKankyoSettei.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdKankyoSettei.Location = New System.Drawing.Point(93, 18)
        Me.cmdKankyoSettei.Name = "cmdKankyoSettei"
        Me.cmdKankyoSettei.Size = New System.Drawing.Size(75, 23)
        Me.cmdKankyoSettei.TabIndex = 1
        Me.cmdKankyoSettei.TabStop = False
        Me.cmdKankyoSettei.Text = "環境設定"
        Me.cmdKankyoSettei.UseVisualStyleBackColor = False
        '
        'cmdJisha
        '
        Me.cmdJisha.BackColor = System.Drawing.SystemColors.Control
        Me.cmdJisha.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdJisha.Location = New System.Drawing.Point(12, 18)
        Me.cmdJisha.Name = "cmdJisha"
        Me.cmdJisha.Size = New System.Drawing.Size(75, 23)
        Me.cmdJisha.TabIndex = 0
        Me.cmdJisha.TabStop = False
        Me.cmdJisha.Text = "自社情報"
        Me.cmdJisha.UseVisualStyleBackColor = False
        '
        'picCM
        '
        Me.picCM.BackColor = System.Drawing.Color.Transparent
        Me.picCM.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picCM.Image = My.Resources.Resources.bnr_cm
        Me.picCM.Location = New System.Drawing.Point(12, 569)
        Me.picCM.Name = "picCM"
        Me.picCM.Size = New System.Drawing.Size(296, 105)
        Me.picCM.TabIndex = 7
        Me.picCM.TabStop = False
        Me.picCM.Tag = ""
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(11, 554)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "-PR-"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TabControl1, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.pnlRightHead, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 0)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(0)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 46.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(679, 703)
        Me.TableLayoutPanel2.TabIndex = 3
        '
        'TabControl1
        '
        Me.TabControl1.BackColor = System.Drawing.Color.White
        Me.TabControl1.BackgroundImage = My.Resources.Resources.tab_none
        Me.TabControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.EnableTouchScrolling = False
        Me.TabControl1.ItemsAlignment = Resco.Controls.CommonControls.Alignment.TopLeft
        Me.TabControl1.Location = New System.Drawing.Point(3, 49)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectBeforeScrolling = True
        Me.TabControl1.SelectedIndex = 3
        Me.TabControl1.Size = New System.Drawing.Size(673, 651)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.Add(Me.tpgSeikyusho)
        Me.TabControl1.TabPages.Add(Me.tpgAtenaHagaki)
        Me.TabControl1.TabPages.Add(Me.tpgAtenaFusho)
        Me.TabControl1.TabPages.Add(Me.tpgOkurijo)
        Me.TabControl1.TabStop = False
        Me.TabControl1.Text = "TabControl1"
        Me.TabControl1.ToolbarSize = New System.Drawing.Size(673, 31)
        Me.TabControl1.TouchSensitivity = CType(2, Short)
        '
        'tpgOkurijo
        '
        Me.tpgOkurijo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tpgOkurijo.Controls.Add(Me.ucOkurijo)
        Me.tpgOkurijo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tpgOkurijo.Location = New System.Drawing.Point(0, 0)
        Me.tpgOkurijo.Name = "tpgOkurijo"
        Me.tpgOkurijo.Size = New System.Drawing.Size(673, 620)
        Me.tpgOkurijo.TabIndex = 4
        '
        '
        '
        Me.tpgOkurijo.TabItem.AutoTransparent = False
        Me.tpgOkurijo.TabItem.CustomSize = New System.Drawing.Size(140, 40)
        Me.tpgOkurijo.TabItem.Enabled = True
        Me.tpgOkurijo.TabItem.FocusedFont = New System.Drawing.Font("Arial", 10.0!)
        Me.tpgOkurijo.TabItem.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.tpgOkurijo.TabItem.ImageDefault = My.Resources.Resources.tab_def
        Me.tpgOkurijo.TabItem.ImagePressed = My.Resources.Resources.tab_act
        Me.tpgOkurijo.TabItem.ItemSizeType = Resco.Controls.CommonControls.ToolbarItemSizeType.[Default]
        Me.tpgOkurijo.TabItem.Name = ""
        Me.tpgOkurijo.TabItem.StretchImage = True
        Me.tpgOkurijo.TabItem.Text = "送り状"
        Me.tpgOkurijo.TabItem.Visible = True
        '
        'ucOkurijo
        '
        Me.ucOkurijo.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ucOkurijo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ucOkurijo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucOkurijo.Location = New System.Drawing.Point(0, 0)
        Me.ucOkurijo.Name = "ucOkurijo"
        Me.ucOkurijo.Size = New System.Drawing.Size(673, 620)
        Me.ucOkurijo.TabIndex = 0
        '
        'tpgSeikyusho
        '
        Me.tpgSeikyusho.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tpgSeikyusho.Controls.Add(Me.ucSeikyu)
        Me.tpgSeikyusho.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tpgSeikyusho.Location = New System.Drawing.Point(0, 0)
        Me.tpgSeikyusho.Name = "tpgSeikyusho"
        Me.tpgSeikyusho.Size = New System.Drawing.Size(673, 620)
        Me.tpgSeikyusho.TabIndex = 0
        '
        '
        '
        Me.tpgSeikyusho.TabItem.AutoTransparent = False
        Me.tpgSeikyusho.TabItem.CustomSize = New System.Drawing.Size(140, 40)
        Me.tpgSeikyusho.TabItem.Enabled = True
        Me.tpgSeikyusho.TabItem.FocusedFont = New System.Drawing.Font("Arial", 10.0!)
        Me.tpgSeikyusho.TabItem.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.tpgSeikyusho.TabItem.ImageAlignment = Resco.Controls.CommonControls.Alignment.MiddleRight
        Me.tpgSeikyusho.TabItem.ImageDefault = CType(resources.GetObject("resource.ImageDefault"), System.Drawing.Bitmap)
        Me.tpgSeikyusho.TabItem.ImagePressed = CType(resources.GetObject("resource.ImagePressed"), System.Drawing.Bitmap)
        Me.tpgSeikyusho.TabItem.ItemSizeType = Resco.Controls.CommonControls.ToolbarItemSizeType.[Default]
        Me.tpgSeikyusho.TabItem.Name = ""
        Me.tpgSeikyusho.TabItem.StretchImage = True
        Me.tpgSeikyusho.TabItem.Text = "請求書"
        Me.tpgSeikyusho.TabItem.Visible = True
        '
        'ucSeikyu
        '
        Me.ucSeikyu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ucSeikyu.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ucSeikyu.Location = New System.Drawing.Point(0, 0)
        Me.ucSeikyu.Name = "ucSeikyu"
        Me.ucSeikyu.Size = New System.Drawing.Size(673, 620)
        Me.ucSeikyu.TabIndex = 0
        '
        'tpgAtenaHagaki
        '
        Me.tpgAtenaHagaki.AutoScroll = True
        Me.tpgAtenaHagaki.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tpgAtenaHagaki.Controls.Add(Me.ucAtenaHagaki)
        Me.tpgAtenaHagaki.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tpgAtenaHagaki.Location = New System.Drawing.Point(0, 31)
        Me.tpgAtenaHagaki.Name = "tpgAtenaHagaki"
        Me.tpgAtenaHagaki.Size = New System.Drawing.Size(673, 620)
        Me.tpgAtenaHagaki.TabIndex = 2
        '
        '
        '
        Me.tpgAtenaHagaki.TabItem.AutoTransparent = False
        Me.tpgAtenaHagaki.TabItem.CustomSize = New System.Drawing.Size(140, 40)
        Me.tpgAtenaHagaki.TabItem.Enabled = True
        Me.tpgAtenaHagaki.TabItem.FocusedFont = New System.Drawing.Font("Arial", 10.0!)
        Me.tpgAtenaHagaki.TabItem.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.tpgAtenaHagaki.TabItem.ImageAlignment = Resco.Controls.CommonControls.Alignment.MiddleRight
        Me.tpgAtenaHagaki.TabItem.ImageDefault = CType(resources.GetObject("resource.ImageDefault1"), System.Drawing.Bitmap)
        Me.tpgAtenaHagaki.TabItem.ImagePressed = CType(resources.GetObject("resource.ImagePressed1"), System.Drawing.Bitmap)
        Me.tpgAtenaHagaki.TabItem.ItemSizeType = Resco.Controls.CommonControls.ToolbarItemSizeType.[Default]
        Me.tpgAtenaHagaki.TabItem.Name = ""
        Me.tpgAtenaHagaki.TabItem.StretchImage = True
        Me.tpgAtenaHagaki.TabItem.Text = "宛名"
        Me.tpgAtenaHagaki.TabItem.Visible = True
        '
        'ucAtenaHagaki
        '
        Me.ucAtenaHagaki.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ucAtenaHagaki.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ucAtenaHagaki.Location = New System.Drawing.Point(0, 0)
        Me.ucAtenaHagaki.Name = "ucAtenaHagaki"
        Me.ucAtenaHagaki.Size = New System.Drawing.Size(640, 610)
        Me.ucAtenaHagaki.TabIndex = 0
        '
        'tpgAtenaFusho
        '
        Me.tpgAtenaFusho.BackColor = System.Drawing.Color.WhiteSmoke
        Me.tpgAtenaFusho.Controls.Add(Me.ucAtenaFusho)
        Me.tpgAtenaFusho.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tpgAtenaFusho.Location = New System.Drawing.Point(0, 31)
        Me.tpgAtenaFusho.Name = "tpgAtenaFusho"
        Me.tpgAtenaFusho.Size = New System.Drawing.Size(673, 620)
        Me.tpgAtenaFusho.TabIndex = 3
        '
        '
        '
        Me.tpgAtenaFusho.TabItem.AutoTransparent = False
        Me.tpgAtenaFusho.TabItem.CustomSize = New System.Drawing.Size(140, 40)
        Me.tpgAtenaFusho.TabItem.Enabled = True
        Me.tpgAtenaFusho.TabItem.FocusedFont = New System.Drawing.Font("Arial", 10.0!)
        Me.tpgAtenaFusho.TabItem.Font = New System.Drawing.Font("Arial", 10.0!)
        Me.tpgAtenaFusho.TabItem.ImageAlignment = Resco.Controls.CommonControls.Alignment.MiddleRight
        Me.tpgAtenaFusho.TabItem.ImageDefault = My.Resources.Resources.tab_def
        Me.tpgAtenaFusho.TabItem.ImagePressed = My.Resources.Resources.tab_act
        Me.tpgAtenaFusho.TabItem.ItemSizeType = Resco.Controls.CommonControls.ToolbarItemSizeType.[Default]
        Me.tpgAtenaFusho.TabItem.Name = ""
        Me.tpgAtenaFusho.TabItem.StretchImage = True
        Me.tpgAtenaFusho.TabItem.Text = "宛名"
        Me.tpgAtenaFusho.TabItem.Visible = True
        '
        'ucAtenaFusho
        '
        Me.ucAtenaFusho.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ucAtenaFusho.Location = New System.Drawing.Point(0, 0)
        Me.ucAtenaFusho.Name = "ucAtenaFusho"
        Me.ucAtenaFusho.Size = New System.Drawing.Size(620, 748)
        Me.ucAtenaFusho.TabIndex = 0
        '
        'pnlRightHead
        '
        Me.pnlRightHead.BackgroundImage = My.Resources.Resources.formbackground
        Me.pnlRightHead.Controls.Add(Me.cmdCopy)
        Me.pnlRightHead.Controls.Add(Me.rdoPaper_Fusho)
        Me.pnlRightHead.Controls.Add(Me.rdoPaper_Hagaki)
        Me.pnlRightHead.Controls.Add(Me.cmdDelete)
        Me.pnlRightHead.Controls.Add(Me.cmdPrint)
        Me.pnlRightHead.Controls.Add(Me.cmdSave)
        Me.pnlRightHead.Controls.Add(Me.cmdAdd)
        Me.pnlRightHead.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnlRightHead.Location = New System.Drawing.Point(0, 0)
        Me.pnlRightHead.Margin = New System.Windows.Forms.Padding(0)
        Me.pnlRightHead.Name = "pnlRightHead"
        Me.pnlRightHead.Size = New System.Drawing.Size(679, 46)
        Me.pnlRightHead.TabIndex = 14
        '
        'cmdCopy
        '
        Me.cmdCopy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cmdCopy.Image = My.Resources.Resources.btn_newpage_copy
        Me.cmdCopy.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdCopy.Location = New System.Drawing.Point(321, 3)
        Me.cmdCopy.Name = "cmdCopy"
        Me.cmdCopy.Size = New System.Drawing.Size(75, 40)
        Me.cmdCopy.TabIndex = 5
        Me.cmdCopy.TabStop = False
        Me.cmdCopy.Text = "複製"
        Me.cmdCopy.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdCopy.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdCopy.UseVisualStyleBackColor = True
        '
        'rdoPaper_Fusho
        '
        Me.rdoPaper_Fusho.AutoSize = True
        Me.rdoPaper_Fusho.BackColor = System.Drawing.Color.Transparent
        Me.rdoPaper_Fusho.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoPaper_Fusho.IsEnterToNextControl = True
        Me.rdoPaper_Fusho.Location = New System.Drawing.Point(8, 24)
        Me.rdoPaper_Fusho.Name = "rdoPaper_Fusho"
        Me.rdoPaper_Fusho.Size = New System.Drawing.Size(62, 16)
        Me.rdoPaper_Fusho.TabIndex = 1
        Me.rdoPaper_Fusho.Text = "封　書"
        Me.rdoPaper_Fusho.UseVisualStyleBackColor = False
        '
        'rdoPaper_Hagaki
        '
        Me.rdoPaper_Hagaki.AutoSize = True
        Me.rdoPaper_Hagaki.BackColor = System.Drawing.Color.Transparent
        Me.rdoPaper_Hagaki.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdoPaper_Hagaki.IsEnterToNextControl = True
        Me.rdoPaper_Hagaki.Location = New System.Drawing.Point(8, 6)
        Me.rdoPaper_Hagaki.Name = "rdoPaper_Hagaki"
        Me.rdoPaper_Hagaki.Size = New System.Drawing.Size(62, 16)
        Me.rdoPaper_Hagaki.TabIndex = 0
        Me.rdoPaper_Hagaki.Text = "ハガキ"
        Me.rdoPaper_Hagaki.UseVisualStyleBackColor = False
        '
        'cmdDelete
        '
        Me.cmdDelete.Image = My.Resources.Resources.btn_trash
        Me.cmdDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdDelete.Location = New System.Drawing.Point(426, 3)
        Me.cmdDelete.Name = "cmdDelete"
        Me.cmdDelete.Size = New System.Drawing.Size(70, 40)
        Me.cmdDelete.TabIndex = 6
        Me.cmdDelete.TabStop = False
        Me.cmdDelete.Text = "削除"
        Me.cmdDelete.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdDelete.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdDelete.UseVisualStyleBackColor = True
        '
        'cmdPrint
        '
        Me.cmdPrint.Image = My.Resources.Resources.btn_print
        Me.cmdPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdPrint.Location = New System.Drawing.Point(245, 3)
        Me.cmdPrint.Name = "cmdPrint"
        Me.cmdPrint.Size = New System.Drawing.Size(70, 40)
        Me.cmdPrint.TabIndex = 4
        Me.cmdPrint.TabStop = False
        Me.cmdPrint.Text = "印刷"
        Me.cmdPrint.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdPrint.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdPrint.UseVisualStyleBackColor = True
        '
        'cmdSave
        '
        Me.cmdSave.Image = My.Resources.Resources.btn_save
        Me.cmdSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdSave.Location = New System.Drawing.Point(169, 3)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(70, 40)
        Me.cmdSave.TabIndex = 3
        Me.cmdSave.TabStop = False
        Me.cmdSave.Text = "保存"
        Me.cmdSave.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdSave.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdSave.UseVisualStyleBackColor = True
        '
        'cmdAdd
        '
        Me.cmdAdd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.cmdAdd.Image = My.Resources.Resources.btn_new
        Me.cmdAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.cmdAdd.Location = New System.Drawing.Point(88, 3)
        Me.cmdAdd.Name = "cmdAdd"
        Me.cmdAdd.Size = New System.Drawing.Size(75, 40)
        Me.cmdAdd.TabIndex = 2
        Me.cmdAdd.TabStop = False
        Me.cmdAdd.Text = "新規"
        Me.cmdAdd.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.cmdAdd.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.cmdAdd.UseVisualStyleBackColor = True
        '
        'CustomButton1
        '
        Me.CustomButton1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.CustomButton1.Image = My.Resources.Resources.btn_newpage_copy
        Me.CustomButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CustomButton1.Location = New System.Drawing.Point(303, 3)
        Me.CustomButton1.Name = "CustomButton1"
        Me.CustomButton1.Size = New System.Drawing.Size(75, 40)
        Me.CustomButton1.TabIndex = 18
        Me.CustomButton1.Text = "複製"
        Me.CustomButton1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CustomButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.CustomButton1.UseVisualStyleBackColor = True
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(1000, 703)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FrmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "簡単請求書"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.pnlTreeViewSearch.ResumeLayout(False)
        Me.pnlTreeViewSearch.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.picCM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tpgOkurijo.ResumeLayout(False)
        Me.tpgSeikyusho.ResumeLayout(False)
        Me.tpgAtenaHagaki.ResumeLayout(False)
        Me.tpgAtenaFusho.ResumeLayout(False)
        Me.pnlRightHead.ResumeLayout(False)
        Me.pnlRightHead.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents TabControl1 As Resco.Controls.CommonControls.TabControl
    Friend WithEvents tpgAtenaHagaki As Resco.Controls.CommonControls.TabPage
    Friend WithEvents tpgSeikyusho As Resco.Controls.CommonControls.TabPage
    Friend WithEvents pnlRightHead As System.Windows.Forms.Panel
    Friend WithEvents cmdPrint As Nicevision.NvControls.CustomButton
    Friend WithEvents cmdSave As Nicevision.NvControls.CustomButton
    Friend WithEvents cmdAdd As Nicevision.NvControls.CustomButton
    Friend WithEvents cmdDelete As Nicevision.NvControls.CustomButton
    Friend WithEvents rdoPaper_Fusho As Nicevision.NvControls.CustomRadioButton
    Friend WithEvents rdoPaper_Hagaki As Nicevision.NvControls.CustomRadioButton
    Friend WithEvents picCM As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ucSeikyu As KantanSeikyusho.UcSeikyu
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents cmdTokAdd As Nicevision.NvControls.CustomButton
    Friend WithEvents pnlTreeViewSearch As System.Windows.Forms.Panel
    Friend WithEvents rdoTokKana_All As KantanSeikyusho.CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Other As KantanSeikyusho.CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Wa As KantanSeikyusho.CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Ra As KantanSeikyusho.CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Ya As KantanSeikyusho.CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Ma As KantanSeikyusho.CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Ha As KantanSeikyusho.CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Na As KantanSeikyusho.CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Ta As KantanSeikyusho.CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Sa As KantanSeikyusho.CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_Ka As KantanSeikyusho.CsControl.CsRadioButton
    Friend WithEvents rdoTokKana_A As KantanSeikyusho.CsControl.CsRadioButton
    Friend WithEvents tpgAtenaFusho As Resco.Controls.CommonControls.TabPage
    Friend WithEvents tpgOkurijo As Resco.Controls.CommonControls.TabPage
    Friend WithEvents ucAtenaFusho As KantanSeikyusho.UcAtenaFusho
    Friend WithEvents ucAtenaHagaki As KantanSeikyusho.UcAtenaHagaki
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdJisha As Nicevision.NvControls.CustomButton
    Friend WithEvents ucOkurijo As KantanSeikyusho.UcOkurijo
    Friend WithEvents dtpFrom As KantanSeikyusho.CsControl.CsDateTimePicker
    Friend WithEvents cmdKankyoSettei As Nicevision.NvControls.CustomButton
    Friend WithEvents cmdCopy As Nicevision.NvControls.CustomButton
    Friend WithEvents CustomButton1 As Nicevision.NvControls.CustomButton
    Friend WithEvents lnkAnnai As KantanSeikyusho.CsControl.CsLinkLabel
    Friend WithEvents bgwCM As System.ComponentModel.BackgroundWorker
    Friend WithEvents bgwAnnai As System.ComponentModel.BackgroundWorker

End Class
