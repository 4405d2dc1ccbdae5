<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RptFsSeikyusho
    Inherits DataDynamics.ActiveReports.ActiveReport

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは ActiveReports デザイナで必要です。
    'ActiveReports デザイナを使用して変更できます。
    '注意 コード エディタを使用して、これを変更しないでください。
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        '' この特殊な書式の ResourceManager オブジェクトは、国際化に必要なデザイナをサポートするために使用されます。
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RptFsSeikyusho))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.txtTokNm = New DataDynamics.ActiveReports.TextBox
        Me.lblSeiKin = New DataDynamics.ActiveReports.Label
        Me.txtSeikyushoAnnaiStr = New DataDynamics.ActiveReports.TextBox
        Me.txtJishaNm = New DataDynamics.ActiveReports.TextBox
        Me.TextBox1 = New DataDynamics.ActiveReports.TextBox
        Me.txtSeikyuDate = New DataDynamics.ActiveReports.TextBox
        Me.txtSeiTitle = New DataDynamics.ActiveReports.TextBox
        Me.txtJishaYubinNo = New DataDynamics.ActiveReports.TextBox
        Me.txtsJishaAddr = New DataDynamics.ActiveReports.TextBox
        Me.txtJishaTel = New DataDynamics.ActiveReports.TextBox
        Me.txtJishaFax = New DataDynamics.ActiveReports.TextBox
        Me.txtSeikin = New DataDynamics.ActiveReports.TextBox
        Me.Shape2 = New DataDynamics.ActiveReports.Shape
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.Shape3 = New DataDynamics.ActiveReports.Shape
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.shpDetailBackColor = New DataDynamics.ActiveReports.Shape
        Me.txtHinNm = New DataDynamics.ActiveReports.TextBox
        Me.txtNoStr = New DataDynamics.ActiveReports.TextBox
        Me.txtMeiSuu = New DataDynamics.ActiveReports.TextBox
        Me.txtMeiTani = New DataDynamics.ActiveReports.TextBox
        Me.txtMeiTanka = New DataDynamics.ActiveReports.TextBox
        Me.txtMeiKin = New DataDynamics.ActiveReports.TextBox
        Me.linDetailTop = New DataDynamics.ActiveReports.Line
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.Line16 = New DataDynamics.ActiveReports.Line
        Me.Line17 = New DataDynamics.ActiveReports.Line
        Me.Line18 = New DataDynamics.ActiveReports.Line
        Me.Line19 = New DataDynamics.ActiveReports.Line
        Me.linDetailWaku01 = New DataDynamics.ActiveReports.Line
        Me.linDetailWaku02 = New DataDynamics.ActiveReports.Line
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtFurikomiStr = New DataDynamics.ActiveReports.TextBox
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.ghMeiHed = New DataDynamics.ActiveReports.GroupHeader
        Me.shpMeisaiHedBackColor = New DataDynamics.ActiveReports.Shape
        Me.lblDenpyoNo = New DataDynamics.ActiveReports.Label
        Me.lblShohin = New DataDynamics.ActiveReports.Label
        Me.lblSuryo = New DataDynamics.ActiveReports.Label
        Me.lblTani = New DataDynamics.ActiveReports.Label
        Me.lblNohinTanka = New DataDynamics.ActiveReports.Label
        Me.lblKonUriKin = New DataDynamics.ActiveReports.Label
        Me.linHedBottom = New DataDynamics.ActiveReports.Line
        Me.linMidashiTate01 = New DataDynamics.ActiveReports.Line
        Me.linMidashiTate02 = New DataDynamics.ActiveReports.Line
        Me.linMidashiTate03 = New DataDynamics.ActiveReports.Line
        Me.linMidashiTate04 = New DataDynamics.ActiveReports.Line
        Me.linMidashiTate05 = New DataDynamics.ActiveReports.Line
        Me.linTop = New DataDynamics.ActiveReports.Line
        Me.linMidashiWaku01 = New DataDynamics.ActiveReports.Line
        Me.linMidashiWaku02 = New DataDynamics.ActiveReports.Line
        Me.gfMeiHed = New DataDynamics.ActiveReports.GroupFooter
        Me.shpKeiMidashiBackColor = New DataDynamics.ActiveReports.Shape
        Me.txtGokei = New DataDynamics.ActiveReports.TextBox
        Me.txtZei = New DataDynamics.ActiveReports.TextBox
        Me.txtShokei = New DataDynamics.ActiveReports.TextBox
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.linKeiWaku02 = New DataDynamics.ActiveReports.Line
        Me.linKeiBottom = New DataDynamics.ActiveReports.Line
        Me.linKeiWaku01 = New DataDynamics.ActiveReports.Line
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.linKeiMidashiYoko01 = New DataDynamics.ActiveReports.Line
        Me.linKeiMidashiYoko02 = New DataDynamics.ActiveReports.Line
        Me.linKeiTop = New DataDynamics.ActiveReports.Line
        Me.Label2 = New DataDynamics.ActiveReports.Label
        CType(Me.txtTokNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSeiKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeikyushoAnnaiStr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJishaNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeikyuDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeiTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJishaYubinNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtsJishaAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJishaTel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJishaFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeikin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtHinNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNoStr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMeiSuu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMeiTani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMeiTanka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMeiKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtFurikomiStr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDenpyoNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShohin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSuryo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTani, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNohinTanka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblKonUriKin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtZei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShokei, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtTokNm, Me.lblSeiKin, Me.txtSeikyushoAnnaiStr, Me.txtJishaNm, Me.TextBox1, Me.txtSeikyuDate, Me.txtSeiTitle, Me.txtJishaYubinNo, Me.txtsJishaAddr, Me.txtJishaTel, Me.txtJishaFax, Me.txtSeikin, Me.Shape2, Me.Line1, Me.Line2, Me.Line3, Me.Line4, Me.Line5, Me.Shape3})
        Me.PageHeader.Height = 2.792673!
        Me.PageHeader.Name = "PageHeader"
        '
        'txtTokNm
        '
        Me.txtTokNm.CanGrow = False
        Me.txtTokNm.DataField = "TokNm"
        Me.txtTokNm.Height = 0.4330709!
        Me.txtTokNm.Left = 0!
        Me.txtTokNm.LineSpacing = 1!
        Me.txtTokNm.Name = "txtTokNm"
        Me.txtTokNm.Style = "font-family: ＭＳ 明朝; font-size: 14.25pt; vertical-align: bottom; white-space: nowra" & _
            "p; ddo-char-set: 128"
        Me.txtTokNm.Text = "請求先名１６７８９０１２３４５６７８" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "請求先名２６７８９０１２３４５６７８" & Global.Microsoft.VisualBasic.ChrW(32) & "御中"
        Me.txtTokNm.Top = 0.55!
        Me.txtTokNm.Width = 4.409449!
        '
        'lblSeiKin
        '
        Me.lblSeiKin.Height = 0.3500001!
        Me.lblSeiKin.HyperLink = Nothing
        Me.lblSeiKin.Left = 0!
        Me.lblSeiKin.Name = "lblSeiKin"
        Me.lblSeiKin.Style = "background-color: #EAEAEA; font-family: ＭＳ ゴシック; font-size: 15.75pt; text-align: cen" & _
            "ter; vertical-align: middle; ddo-char-set: 1"
        Me.lblSeiKin.Text = "御請求金額"
        Me.lblSeiKin.Top = 2.25!
        Me.lblSeiKin.Width = 1.6!
        '
        'txtSeikyushoAnnaiStr
        '
        Me.txtSeikyushoAnnaiStr.CanGrow = False
        Me.txtSeikyushoAnnaiStr.DataField = "SeikyushoAnnaiStr"
        Me.txtSeikyushoAnnaiStr.Height = 0.5984252!
        Me.txtSeikyushoAnnaiStr.Left = 0!
        Me.txtSeikyushoAnnaiStr.LineSpacing = 1!
        Me.txtSeikyushoAnnaiStr.Name = "txtSeikyushoAnnaiStr"
        Me.txtSeikyushoAnnaiStr.Style = "font-family: ＭＳ 明朝; font-size: 9pt; vertical-align: bottom; white-space: inherit; " & _
            "ddo-char-set: 128"
        Me.txtSeikyushoAnnaiStr.Text = "この度はお買い上げありがとうございます。１２３４５６７８９０１２３４５" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "下記の通りご請求申し上げます。１２３４５６７８９０１２３" & _
            "４５６７８９０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２" & _
            "３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        Me.txtSeikyushoAnnaiStr.Top = 1.15!
        Me.txtSeikyushoAnnaiStr.Width = 4.409449!
        '
        'txtJishaNm
        '
        Me.txtJishaNm.CanGrow = False
        Me.txtJishaNm.DataField = "JishaNm"
        Me.txtJishaNm.Height = 0.5!
        Me.txtJishaNm.Left = 4.55!
        Me.txtJishaNm.LineSpacing = 1!
        Me.txtJishaNm.Name = "txtJishaNm"
        Me.txtJishaNm.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: left; vertical-align: bottom; white" & _
            "-space: nowrap; ddo-char-set: 1"
        Me.txtJishaNm.Text = "ユーザ名５６７８９０１２３４５６７８９０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ユーザ名２６７８９０　　　　　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtJishaNm.Top = 0.85!
        Me.txtJishaNm.Width = 2.8!
        '
        'TextBox1
        '
        Me.TextBox1.CanGrow = False
        Me.TextBox1.Height = 0.3!
        Me.TextBox1.Left = 0!
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 2, 0, 0)
        Me.TextBox1.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: middle; white" & _
            "-space: nowrap; ddo-char-set: 1"
        Me.TextBox1.Text = "請 求 書"
        Me.TextBox1.Top = 0!
        Me.TextBox1.Width = 7.45!
        '
        'txtSeikyuDate
        '
        Me.txtSeikyuDate.CanGrow = False
        Me.txtSeikyuDate.DataField = "SeikyuDate"
        Me.txtSeikyuDate.Height = 0.2!
        Me.txtSeikyuDate.Left = 6.0!
        Me.txtSeikyuDate.Name = "txtSeikyuDate"
        Me.txtSeikyuDate.OutputFormat = resources.GetString("txtSeikyuDate.OutputFormat")
        Me.txtSeikyuDate.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: right; vertical-align: top; ddo-ch" & _
            "ar-set: 1"
        Me.txtSeikyuDate.Text = "9999年99月99日"
        Me.txtSeikyuDate.Top = 0.15!
        Me.txtSeikyuDate.Width = 1.4!
        '
        'txtSeiTitle
        '
        Me.txtSeiTitle.CanGrow = False
        Me.txtSeiTitle.DataField = "SeiTitle"
        Me.txtSeiTitle.Height = 0.2!
        Me.txtSeiTitle.Left = 0!
        Me.txtSeiTitle.LineSpacing = 1!
        Me.txtSeiTitle.Name = "txtSeiTitle"
        Me.txtSeiTitle.Style = "font-family: ＭＳ 明朝; font-size: 11pt; vertical-align: bottom; white-space: nowrap; dd" & _
            "o-char-set: 1"
        Me.txtSeiTitle.Text = "件名　１２３４５６７８９０１２３４５６７８９０"
        Me.txtSeiTitle.Top = 1.85!
        Me.txtSeiTitle.Width = 3.7!
        '
        'txtJishaYubinNo
        '
        Me.txtJishaYubinNo.DataField = "JishaYubinNo"
        Me.txtJishaYubinNo.Height = 0.1500001!
        Me.txtJishaYubinNo.Left = 4.55!
        Me.txtJishaYubinNo.Name = "txtJishaYubinNo"
        Me.txtJishaYubinNo.Style = "font-family: ＭＳ 明朝; font-size: 9pt; vertical-align: bottom; ddo-char-set: 1"
        Me.txtJishaYubinNo.Text = "123-4567"
        Me.txtJishaYubinNo.Top = 1.35!
        Me.txtJishaYubinNo.Width = 0.9000001!
        '
        'txtsJishaAddr
        '
        Me.txtsJishaAddr.CanGrow = False
        Me.txtsJishaAddr.DataField = "sJishaAddr"
        Me.txtsJishaAddr.Height = 0.35!
        Me.txtsJishaAddr.Left = 4.55!
        Me.txtsJishaAddr.LineSpacing = 2!
        Me.txtsJishaAddr.Name = "txtsJishaAddr"
        Me.txtsJishaAddr.Style = "font-family: ＭＳ 明朝; font-size: 9pt; vertical-align: top; ddo-char-set: 1"
        Me.txtsJishaAddr.Text = "住所１４５６７８９０１２３４５６７８９０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "住所２４５６７８９０１２３４５６７８９０"
        Me.txtsJishaAddr.Top = 1.5!
        Me.txtsJishaAddr.Width = 2.85!
        '
        'txtJishaTel
        '
        Me.txtJishaTel.DataField = "JishaTel"
        Me.txtJishaTel.Height = 0.1499999!
        Me.txtJishaTel.Left = 4.55!
        Me.txtJishaTel.Name = "txtJishaTel"
        Me.txtJishaTel.Style = "font-family: ＭＳ 明朝; font-size: 9pt; vertical-align: bottom; ddo-char-set: 1"
        Me.txtJishaTel.Text = "TEL 1234567890123456"
        Me.txtJishaTel.Top = 1.85!
        Me.txtJishaTel.Width = 1.3!
        '
        'txtJishaFax
        '
        Me.txtJishaFax.DataField = "JishaFax"
        Me.txtJishaFax.Height = 0.1499999!
        Me.txtJishaFax.Left = 5.9!
        Me.txtJishaFax.Name = "txtJishaFax"
        Me.txtJishaFax.Style = "font-family: ＭＳ 明朝; font-size: 9pt; vertical-align: bottom; ddo-char-set: 1"
        Me.txtJishaFax.Text = "FAX 1234567890123456"
        Me.txtJishaFax.Top = 1.85!
        Me.txtJishaFax.Width = 1.3!
        '
        'txtSeikin
        '
        Me.txtSeikin.CanGrow = False
        Me.txtSeikin.DataField = "Seikin"
        Me.txtSeikin.Height = 0.35!
        Me.txtSeikin.Left = 1.8!
        Me.txtSeikin.MultiLine = False
        Me.txtSeikin.Name = "txtSeikin"
        Me.txtSeikin.OutputFormat = resources.GetString("txtSeikin.OutputFormat")
        Me.txtSeikin.Style = "font-family: ＭＳ ゴシック; font-size: 18pt; font-weight: normal; text-align: right; ver" & _
            "tical-align: bottom; ddo-char-set: 128"
        Me.txtSeikin.Text = "\999,999.99-"
        Me.txtSeikin.Top = 2.25!
        Me.txtSeikin.Width = 1.75!
        '
        'Shape2
        '
        Me.Shape2.Height = 0.6499999!
        Me.Shape2.Left = 4.55!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = 9.999999!
        Me.Shape2.Top = 2.05!
        Me.Shape2.Width = 2.9!
        '
        'Line1
        '
        Me.Line1.Height = 0!
        Me.Line1.Left = 0!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 1.0!
        Me.Line1.Width = 4.42126!
        Me.Line1.X1 = 0!
        Me.Line1.X2 = 4.42126!
        Me.Line1.Y1 = 1.0!
        Me.Line1.Y2 = 1.0!
        '
        'Line2
        '
        Me.Line2.Height = 0!
        Me.Line2.Left = 0!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 2.05!
        Me.Line2.Width = 3.7!
        Me.Line2.X1 = 0!
        Me.Line2.X2 = 3.7!
        Me.Line2.Y1 = 2.05!
        Me.Line2.Y2 = 2.05!
        '
        'Line3
        '
        Me.Line3.Height = 0.6500001!
        Me.Line3.Left = 5.55!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 2.05!
        Me.Line3.Width = 0.0007867813!
        Me.Line3.X1 = 5.55!
        Me.Line3.X2 = 5.550787!
        Me.Line3.Y1 = 2.05!
        Me.Line3.Y2 = 2.7!
        '
        'Line4
        '
        Me.Line4.Height = 0.6500001!
        Me.Line4.Left = 6.55!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 2.05!
        Me.Line4.Width = 0.0007858276!
        Me.Line4.X1 = 6.55!
        Me.Line4.X2 = 6.550786!
        Me.Line4.Y1 = 2.05!
        Me.Line4.Y2 = 2.7!
        '
        'Line5
        '
        Me.Line5.Height = 0.3499999!
        Me.Line5.Left = 1.595669!
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 2.25!
        Me.Line5.Width = 0.0007870197!
        Me.Line5.X1 = 1.595669!
        Me.Line5.X2 = 1.596456!
        Me.Line5.Y1 = 2.25!
        Me.Line5.Y2 = 2.6!
        '
        'Shape3
        '
        Me.Shape3.Height = 0.3500001!
        Me.Shape3.Left = 0!
        Me.Shape3.LineWeight = 2.0!
        Me.Shape3.Name = "Shape3"
        Me.Shape3.RoundingRadius = 9.999999!
        Me.Shape3.Top = 2.25!
        Me.Shape3.Width = 3.7!
        '
        'Detail
        '
        Me.Detail.CanGrow = False
        Me.Detail.ColumnSpacing = 0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.shpDetailBackColor, Me.txtHinNm, Me.txtNoStr, Me.txtMeiSuu, Me.txtMeiTani, Me.txtMeiTanka, Me.txtMeiKin, Me.linDetailTop, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Line19, Me.linDetailWaku01, Me.linDetailWaku02})
        Me.Detail.Height = 0.3!
        Me.Detail.KeepTogether = True
        Me.Detail.Name = "Detail"
        Me.Detail.RepeatToFill = True
        '
        'shpDetailBackColor
        '
        Me.shpDetailBackColor.Height = 0.3!
        Me.shpDetailBackColor.Left = 0!
        Me.shpDetailBackColor.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.shpDetailBackColor.LineStyle = DataDynamics.ActiveReports.LineStyle.Transparent
        Me.shpDetailBackColor.LineWeight = 0!
        Me.shpDetailBackColor.Name = "shpDetailBackColor"
        Me.shpDetailBackColor.RoundingRadius = 9.999999!
        Me.shpDetailBackColor.Top = 0!
        Me.shpDetailBackColor.Width = 7.45!
        '
        'txtHinNm
        '
        Me.txtHinNm.CanGrow = False
        Me.txtHinNm.DataField = "HinNm"
        Me.txtHinNm.Height = 0.2!
        Me.txtHinNm.Left = 0.4!
        Me.txtHinNm.MultiLine = False
        Me.txtHinNm.Name = "txtHinNm"
        Me.txtHinNm.Style = "font-family: ＭＳ 明朝; font-size: 10pt; vertical-align: middle; ddo-char-set: 1"
        Me.txtHinNm.Text = "品名３４５６７８９０１２３４５６７８"
        Me.txtHinNm.Top = 0.05!
        Me.txtHinNm.Width = 4.2!
        '
        'txtNoStr
        '
        Me.txtNoStr.CanGrow = False
        Me.txtNoStr.DataField = "NoStr"
        Me.txtNoStr.Height = 0.2!
        Me.txtNoStr.Left = 0!
        Me.txtNoStr.MultiLine = False
        Me.txtNoStr.Name = "txtNoStr"
        Me.txtNoStr.OutputFormat = resources.GetString("txtNoStr.OutputFormat")
        Me.txtNoStr.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; vertical-align: middle; dd" & _
            "o-char-set: 1"
        Me.txtNoStr.Text = "1234"
        Me.txtNoStr.Top = 0.05!
        Me.txtNoStr.Width = 0.35!
        '
        'txtMeiSuu
        '
        Me.txtMeiSuu.CanGrow = False
        Me.txtMeiSuu.DataField = "MeiSuu"
        Me.txtMeiSuu.Height = 0.1968504!
        Me.txtMeiSuu.Left = 4.6!
        Me.txtMeiSuu.MultiLine = False
        Me.txtMeiSuu.Name = "txtMeiSuu"
        Me.txtMeiSuu.OutputFormat = resources.GetString("txtMeiSuu.OutputFormat")
        Me.txtMeiSuu.Style = "font-family: Century; font-size: 10pt; text-align: right; vertical-align: middle; ddo-" & _
            "char-set: 1"
        Me.txtMeiSuu.Text = "9,999,999"
        Me.txtMeiSuu.Top = 0.05!
        Me.txtMeiSuu.Width = 0.75!
        '
        'txtMeiTani
        '
        Me.txtMeiTani.CanGrow = False
        Me.txtMeiTani.DataField = "MeiTani"
        Me.txtMeiTani.Height = 0.2!
        Me.txtMeiTani.Left = 5.45!
        Me.txtMeiTani.MultiLine = False
        Me.txtMeiTani.Name = "txtMeiTani"
        Me.txtMeiTani.Style = "font-family: ＭＳ 明朝; font-size: 10pt; vertical-align: middle; ddo-char-set: 1"
        Me.txtMeiTani.Text = "XXXX"
        Me.txtMeiTani.Top = 0.05!
        Me.txtMeiTani.Width = 0.3500004!
        '
        'txtMeiTanka
        '
        Me.txtMeiTanka.CanGrow = False
        Me.txtMeiTanka.DataField = "MeiTanka"
        Me.txtMeiTanka.Height = 0.2!
        Me.txtMeiTanka.Left = 5.8!
        Me.txtMeiTanka.MultiLine = False
        Me.txtMeiTanka.Name = "txtMeiTanka"
        Me.txtMeiTanka.OutputFormat = resources.GetString("txtMeiTanka.OutputFormat")
        Me.txtMeiTanka.Style = "font-family: Century; font-size: 10pt; text-align: right; vertical-align: middle; ddo" & _
            "-char-set: 1"
        Me.txtMeiTanka.Text = "999,999.99"
        Me.txtMeiTanka.Top = 0.05!
        Me.txtMeiTanka.Width = 0.8000002!
        '
        'txtMeiKin
        '
        Me.txtMeiKin.CanGrow = False
        Me.txtMeiKin.DataField = "MeiKin"
        Me.txtMeiKin.Height = 0.2!
        Me.txtMeiKin.Left = 6.65!
        Me.txtMeiKin.MultiLine = False
        Me.txtMeiKin.Name = "txtMeiKin"
        Me.txtMeiKin.OutputFormat = resources.GetString("txtMeiKin.OutputFormat")
        Me.txtMeiKin.Style = "font-family: Century; font-size: 10pt; text-align: right; vertical-align: middle; ddo-" & _
            "char-set: 1"
        Me.txtMeiKin.Text = "99,999,999"
        Me.txtMeiKin.Top = 0.05!
        Me.txtMeiKin.Width = 0.7500005!
        '
        'linDetailTop
        '
        Me.linDetailTop.Height = 0!
        Me.linDetailTop.Left = 0.005!
        Me.linDetailTop.LineWeight = 1.0!
        Me.linDetailTop.Name = "linDetailTop"
        Me.linDetailTop.Top = 0!
        Me.linDetailTop.Width = 7.45!
        Me.linDetailTop.X1 = 0.005!
        Me.linDetailTop.X2 = 7.455!
        Me.linDetailTop.Y1 = 0!
        Me.linDetailTop.Y2 = 0!
        '
        'Line15
        '
        Me.Line15.AnchorBottom = True
        Me.Line15.Height = 0.3!
        Me.Line15.Left = 0.35!
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 0!
        Me.Line15.Width = 0!
        Me.Line15.X1 = 0.35!
        Me.Line15.X2 = 0.35!
        Me.Line15.Y1 = 0!
        Me.Line15.Y2 = 0.3!
        '
        'Line16
        '
        Me.Line16.AnchorBottom = True
        Me.Line16.Height = 0.3000001!
        Me.Line16.Left = 4.6!
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 0!
        Me.Line16.Width = 0!
        Me.Line16.X1 = 4.6!
        Me.Line16.X2 = 4.6!
        Me.Line16.Y1 = 0!
        Me.Line16.Y2 = 0.3000001!
        '
        'Line17
        '
        Me.Line17.AnchorBottom = True
        Me.Line17.Height = 0.3000001!
        Me.Line17.Left = 5.8!
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 0!
        Me.Line17.Width = 0!
        Me.Line17.X1 = 5.8!
        Me.Line17.X2 = 5.8!
        Me.Line17.Y1 = 0!
        Me.Line17.Y2 = 0.3000001!
        '
        'Line18
        '
        Me.Line18.AnchorBottom = True
        Me.Line18.Height = 0.3000001!
        Me.Line18.Left = 5.4!
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 0!
        Me.Line18.Width = 0!
        Me.Line18.X1 = 5.4!
        Me.Line18.X2 = 5.4!
        Me.Line18.Y1 = 0!
        Me.Line18.Y2 = 0.3000001!
        '
        'Line19
        '
        Me.Line19.AnchorBottom = True
        Me.Line19.Height = 0.3000001!
        Me.Line19.Left = 6.65!
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 0!
        Me.Line19.Width = 0!
        Me.Line19.X1 = 6.65!
        Me.Line19.X2 = 6.65!
        Me.Line19.Y1 = 0!
        Me.Line19.Y2 = 0.3000001!
        '
        'linDetailWaku01
        '
        Me.linDetailWaku01.AnchorBottom = True
        Me.linDetailWaku01.Height = 0.2999999!
        Me.linDetailWaku01.Left = 0.01!
        Me.linDetailWaku01.LineWeight = 2.0!
        Me.linDetailWaku01.Name = "linDetailWaku01"
        Me.linDetailWaku01.Top = 0!
        Me.linDetailWaku01.Width = 0!
        Me.linDetailWaku01.X1 = 0.01!
        Me.linDetailWaku01.X2 = 0.01!
        Me.linDetailWaku01.Y1 = 0!
        Me.linDetailWaku01.Y2 = 0.2999999!
        '
        'linDetailWaku02
        '
        Me.linDetailWaku02.AnchorBottom = True
        Me.linDetailWaku02.Height = 0.2999999!
        Me.linDetailWaku02.Left = 7.45!
        Me.linDetailWaku02.LineWeight = 2.0!
        Me.linDetailWaku02.Name = "linDetailWaku02"
        Me.linDetailWaku02.Top = 0!
        Me.linDetailWaku02.Width = 0!
        Me.linDetailWaku02.X1 = 7.45!
        Me.linDetailWaku02.X2 = 7.45!
        Me.linDetailWaku02.Y1 = 0!
        Me.linDetailWaku02.Y2 = 0.2999999!
        '
        'PageFooter
        '
        Me.PageFooter.CanGrow = False
        Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtFurikomiStr, Me.Line10, Me.Line11, Me.Line12})
        Me.PageFooter.Height = 1.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtFurikomiStr
        '
        Me.txtFurikomiStr.CanGrow = False
        Me.txtFurikomiStr.DataField = "FurikomiStr"
        Me.txtFurikomiStr.Height = 0.1500001!
        Me.txtFurikomiStr.Left = 0!
        Me.txtFurikomiStr.MultiLine = False
        Me.txtFurikomiStr.Name = "txtFurikomiStr"
        Me.txtFurikomiStr.Padding = New DataDynamics.ActiveReports.PaddingEx(0, 1, 0, 0)
        Me.txtFurikomiStr.Style = "font-family: ＭＳ 明朝; font-size: 9.75pt; text-align: left; vertical-align: top; white" & _
            "-space: nowrap; ddo-char-set: 128"
        Me.txtFurikomiStr.Text = "銀行名４５６７８９０１２３４５６７８９０          "
        Me.txtFurikomiStr.Top = 0.8!
        Me.txtFurikomiStr.Width = 7.4!
        '
        'Line10
        '
        Me.Line10.Height = 0!
        Me.Line10.Left = 0!
        Me.Line10.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 0.45!
        Me.Line10.Width = 7.43937!
        Me.Line10.X1 = 0!
        Me.Line10.X2 = 7.43937!
        Me.Line10.Y1 = 0.45!
        Me.Line10.Y2 = 0.45!
        '
        'Line11
        '
        Me.Line11.Height = 0!
        Me.Line11.Left = 0!
        Me.Line11.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 0.7!
        Me.Line11.Width = 7.439368!
        Me.Line11.X1 = 0!
        Me.Line11.X2 = 7.439368!
        Me.Line11.Y1 = 0.7!
        Me.Line11.Y2 = 0.7!
        '
        'Line12
        '
        Me.Line12.Height = 0!
        Me.Line12.Left = 0!
        Me.Line12.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 0.2!
        Me.Line12.Width = 7.439368!
        Me.Line12.X1 = 0!
        Me.Line12.X2 = 7.439368!
        Me.Line12.Y1 = 0.2!
        Me.Line12.Y2 = 0.2!
        '
        'ghMeiHed
        '
        Me.ghMeiHed.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.shpMeisaiHedBackColor, Me.lblDenpyoNo, Me.lblShohin, Me.lblSuryo, Me.lblTani, Me.lblNohinTanka, Me.lblKonUriKin, Me.linHedBottom, Me.linMidashiTate01, Me.linMidashiTate02, Me.linMidashiTate03, Me.linMidashiTate04, Me.linMidashiTate05, Me.linTop, Me.linMidashiWaku01, Me.linMidashiWaku02})
        Me.ghMeiHed.GroupKeepTogether = DataDynamics.ActiveReports.GroupKeepTogether.FirstDetail
        Me.ghMeiHed.Height = 0.3!
        Me.ghMeiHed.Name = "ghMeiHed"
        Me.ghMeiHed.RepeatStyle = DataDynamics.ActiveReports.RepeatStyle.OnPageIncludeNoDetail
        '
        'shpMeisaiHedBackColor
        '
        Me.shpMeisaiHedBackColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.shpMeisaiHedBackColor.Height = 0.3!
        Me.shpMeisaiHedBackColor.Left = 0!
        Me.shpMeisaiHedBackColor.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.shpMeisaiHedBackColor.LineStyle = DataDynamics.ActiveReports.LineStyle.Transparent
        Me.shpMeisaiHedBackColor.LineWeight = 0!
        Me.shpMeisaiHedBackColor.Name = "shpMeisaiHedBackColor"
        Me.shpMeisaiHedBackColor.RoundingRadius = 9.999999!
        Me.shpMeisaiHedBackColor.Top = 0!
        Me.shpMeisaiHedBackColor.Width = 7.45!
        '
        'lblDenpyoNo
        '
        Me.lblDenpyoNo.Height = 0.2!
        Me.lblDenpyoNo.HyperLink = Nothing
        Me.lblDenpyoNo.Left = 0!
        Me.lblDenpyoNo.Name = "lblDenpyoNo"
        Me.lblDenpyoNo.Style = "font-family: ＭＳ ゴシック; font-size: 9.75pt; text-align: center; vertical-align: bottom" & _
            "; ddo-char-set: 128"
        Me.lblDenpyoNo.Text = "No"
        Me.lblDenpyoNo.Top = 0.05!
        Me.lblDenpyoNo.Width = 0.35!
        '
        'lblShohin
        '
        Me.lblShohin.Height = 0.2!
        Me.lblShohin.HyperLink = Nothing
        Me.lblShohin.Left = 0.35!
        Me.lblShohin.Name = "lblShohin"
        Me.lblShohin.Style = "font-family: ＭＳ ゴシック; font-size: 9.75pt; text-align: center; vertical-align: bottom" & _
            "; ddo-char-set: 128"
        Me.lblShohin.Text = "品     名"
        Me.lblShohin.Top = 0.05!
        Me.lblShohin.Width = 4.25!
        '
        'lblSuryo
        '
        Me.lblSuryo.Height = 0.2!
        Me.lblSuryo.HyperLink = Nothing
        Me.lblSuryo.Left = 4.6!
        Me.lblSuryo.Name = "lblSuryo"
        Me.lblSuryo.Style = "font-family: ＭＳ ゴシック; font-size: 9.75pt; text-align: center; vertical-align: bottom" & _
            "; ddo-char-set: 128"
        Me.lblSuryo.Text = "数量"
        Me.lblSuryo.Top = 0.05!
        Me.lblSuryo.Width = 0.7999997!
        '
        'lblTani
        '
        Me.lblTani.Height = 0.2!
        Me.lblTani.HyperLink = Nothing
        Me.lblTani.Left = 5.4!
        Me.lblTani.Name = "lblTani"
        Me.lblTani.Style = "font-family: ＭＳ ゴシック; font-size: 9.75pt; text-align: center; vertical-align: bottom" & _
            "; ddo-char-set: 128"
        Me.lblTani.Text = "単位"
        Me.lblTani.Top = 0.05!
        Me.lblTani.Width = 0.4000001!
        '
        'lblNohinTanka
        '
        Me.lblNohinTanka.Height = 0.2!
        Me.lblNohinTanka.HyperLink = Nothing
        Me.lblNohinTanka.Left = 5.8!
        Me.lblNohinTanka.Name = "lblNohinTanka"
        Me.lblNohinTanka.Style = "font-family: ＭＳ ゴシック; font-size: 9.75pt; text-align: center; vertical-align: bottom" & _
            "; ddo-char-set: 128"
        Me.lblNohinTanka.Text = "単価"
        Me.lblNohinTanka.Top = 0.05!
        Me.lblNohinTanka.Width = 0.8499999!
        '
        'lblKonUriKin
        '
        Me.lblKonUriKin.Height = 0.2!
        Me.lblKonUriKin.HyperLink = Nothing
        Me.lblKonUriKin.Left = 6.65!
        Me.lblKonUriKin.Name = "lblKonUriKin"
        Me.lblKonUriKin.Style = "font-family: ＭＳ ゴシック; font-size: 9.75pt; text-align: center; vertical-align: bottom" & _
            "; ddo-char-set: 128"
        Me.lblKonUriKin.Text = "金額"
        Me.lblKonUriKin.Top = 0.05!
        Me.lblKonUriKin.Width = 0.8000002!
        '
        'linHedBottom
        '
        Me.linHedBottom.Height = 0!
        Me.linHedBottom.Left = 0.005!
        Me.linHedBottom.LineWeight = 1.0!
        Me.linHedBottom.Name = "linHedBottom"
        Me.linHedBottom.Top = 0.305!
        Me.linHedBottom.Width = 7.451694!
        Me.linHedBottom.X1 = 0.005!
        Me.linHedBottom.X2 = 7.456694!
        Me.linHedBottom.Y1 = 0.305!
        Me.linHedBottom.Y2 = 0.305!
        '
        'linMidashiTate01
        '
        Me.linMidashiTate01.Height = 0.3!
        Me.linMidashiTate01.Left = 0.35!
        Me.linMidashiTate01.LineWeight = 1.0!
        Me.linMidashiTate01.Name = "linMidashiTate01"
        Me.linMidashiTate01.Top = 0!
        Me.linMidashiTate01.Width = 0!
        Me.linMidashiTate01.X1 = 0.35!
        Me.linMidashiTate01.X2 = 0.35!
        Me.linMidashiTate01.Y1 = 0!
        Me.linMidashiTate01.Y2 = 0.3!
        '
        'linMidashiTate02
        '
        Me.linMidashiTate02.Height = 0.3!
        Me.linMidashiTate02.Left = 4.6!
        Me.linMidashiTate02.LineWeight = 1.0!
        Me.linMidashiTate02.Name = "linMidashiTate02"
        Me.linMidashiTate02.Top = 0!
        Me.linMidashiTate02.Width = 0!
        Me.linMidashiTate02.X1 = 4.6!
        Me.linMidashiTate02.X2 = 4.6!
        Me.linMidashiTate02.Y1 = 0!
        Me.linMidashiTate02.Y2 = 0.3!
        '
        'linMidashiTate03
        '
        Me.linMidashiTate03.Height = 0.3!
        Me.linMidashiTate03.Left = 5.4!
        Me.linMidashiTate03.LineWeight = 1.0!
        Me.linMidashiTate03.Name = "linMidashiTate03"
        Me.linMidashiTate03.Top = 0!
        Me.linMidashiTate03.Width = 0!
        Me.linMidashiTate03.X1 = 5.4!
        Me.linMidashiTate03.X2 = 5.4!
        Me.linMidashiTate03.Y1 = 0!
        Me.linMidashiTate03.Y2 = 0.3!
        '
        'linMidashiTate04
        '
        Me.linMidashiTate04.Height = 0.3!
        Me.linMidashiTate04.Left = 5.8!
        Me.linMidashiTate04.LineWeight = 1.0!
        Me.linMidashiTate04.Name = "linMidashiTate04"
        Me.linMidashiTate04.Top = 0!
        Me.linMidashiTate04.Width = 0!
        Me.linMidashiTate04.X1 = 5.8!
        Me.linMidashiTate04.X2 = 5.8!
        Me.linMidashiTate04.Y1 = 0!
        Me.linMidashiTate04.Y2 = 0.3!
        '
        'linMidashiTate05
        '
        Me.linMidashiTate05.Height = 0.3!
        Me.linMidashiTate05.Left = 6.65!
        Me.linMidashiTate05.LineWeight = 1.0!
        Me.linMidashiTate05.Name = "linMidashiTate05"
        Me.linMidashiTate05.Top = 0!
        Me.linMidashiTate05.Width = 0!
        Me.linMidashiTate05.X1 = 6.65!
        Me.linMidashiTate05.X2 = 6.65!
        Me.linMidashiTate05.Y1 = 0!
        Me.linMidashiTate05.Y2 = 0.3!
        '
        'linTop
        '
        Me.linTop.Height = 0!
        Me.linTop.Left = 0.005!
        Me.linTop.LineWeight = 2.0!
        Me.linTop.Name = "linTop"
        Me.linTop.Top = 0!
        Me.linTop.Width = 7.45!
        Me.linTop.X1 = 0.005!
        Me.linTop.X2 = 7.455!
        Me.linTop.Y1 = 0!
        Me.linTop.Y2 = 0!
        '
        'linMidashiWaku01
        '
        Me.linMidashiWaku01.AnchorBottom = True
        Me.linMidashiWaku01.Height = 0.2999999!
        Me.linMidashiWaku01.Left = 0.01!
        Me.linMidashiWaku01.LineWeight = 2.0!
        Me.linMidashiWaku01.Name = "linMidashiWaku01"
        Me.linMidashiWaku01.Top = 0!
        Me.linMidashiWaku01.Width = 0!
        Me.linMidashiWaku01.X1 = 0.01!
        Me.linMidashiWaku01.X2 = 0.01!
        Me.linMidashiWaku01.Y1 = 0!
        Me.linMidashiWaku01.Y2 = 0.2999999!
        '
        'linMidashiWaku02
        '
        Me.linMidashiWaku02.AnchorBottom = True
        Me.linMidashiWaku02.Height = 0.3!
        Me.linMidashiWaku02.Left = 7.45!
        Me.linMidashiWaku02.LineWeight = 2.0!
        Me.linMidashiWaku02.Name = "linMidashiWaku02"
        Me.linMidashiWaku02.Top = 0!
        Me.linMidashiWaku02.Width = 0!
        Me.linMidashiWaku02.X1 = 7.45!
        Me.linMidashiWaku02.X2 = 7.45!
        Me.linMidashiWaku02.Y1 = 0!
        Me.linMidashiWaku02.Y2 = 0.3!
        '
        'gfMeiHed
        '
        Me.gfMeiHed.CanGrow = False
        Me.gfMeiHed.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.shpKeiMidashiBackColor, Me.txtGokei, Me.txtZei, Me.txtShokei, Me.Line6, Me.Line9, Me.linKeiWaku02, Me.linKeiBottom, Me.linKeiWaku01, Me.Line8, Me.Label1, Me.Label3, Me.Label4, Me.linKeiMidashiYoko01, Me.linKeiMidashiYoko02, Me.linKeiTop, Me.Label2})
        Me.gfMeiHed.Height = 1.2!
        Me.gfMeiHed.KeepTogether = True
        Me.gfMeiHed.Name = "gfMeiHed"
        '
        'shpKeiMidashiBackColor
        '
        Me.shpKeiMidashiBackColor.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.shpKeiMidashiBackColor.Height = 0.9!
        Me.shpKeiMidashiBackColor.Left = 5.4!
        Me.shpKeiMidashiBackColor.LineColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.shpKeiMidashiBackColor.LineStyle = DataDynamics.ActiveReports.LineStyle.Transparent
        Me.shpKeiMidashiBackColor.LineWeight = 0!
        Me.shpKeiMidashiBackColor.Name = "shpKeiMidashiBackColor"
        Me.shpKeiMidashiBackColor.RoundingRadius = 9.999999!
        Me.shpKeiMidashiBackColor.Top = 0!
        Me.shpKeiMidashiBackColor.Width = 1.25!
        '
        'txtGokei
        '
        Me.txtGokei.CanGrow = False
        Me.txtGokei.DataField = "GokeiKin"
        Me.txtGokei.Height = 0.2!
        Me.txtGokei.Left = 6.65!
        Me.txtGokei.MultiLine = False
        Me.txtGokei.Name = "txtGokei"
        Me.txtGokei.OutputFormat = resources.GetString("txtGokei.OutputFormat")
        Me.txtGokei.Style = "font-family: Century; font-size: 10pt; text-align: right; vertical-align: middle; ddo-" & _
            "char-set: 1"
        Me.txtGokei.Text = "99,999,999"
        Me.txtGokei.Top = 0.65!
        Me.txtGokei.Width = 0.75!
        '
        'txtZei
        '
        Me.txtZei.CanGrow = False
        Me.txtZei.DataField = "Zeikin"
        Me.txtZei.Height = 0.2!
        Me.txtZei.Left = 6.65!
        Me.txtZei.MultiLine = False
        Me.txtZei.Name = "txtZei"
        Me.txtZei.Style = "font-family: Century; font-size: 10pt; text-align: right; vertical-align: middle; ddo-ch" & _
            "ar-set: 1"
        Me.txtZei.Text = "99,999,999"
        Me.txtZei.Top = 0.35!
        Me.txtZei.Width = 0.75!
        '
        'txtShokei
        '
        Me.txtShokei.CanGrow = False
        Me.txtShokei.DataField = "ZeiNukiKin"
        Me.txtShokei.Height = 0.2!
        Me.txtShokei.Left = 6.65!
        Me.txtShokei.MultiLine = False
        Me.txtShokei.Name = "txtShokei"
        Me.txtShokei.OutputFormat = resources.GetString("txtShokei.OutputFormat")
        Me.txtShokei.Style = "font-family: Century; font-size: 10pt; text-align: right; vertical-align: middle; ddo-" & _
            "char-set: 1"
        Me.txtShokei.Text = "99,999,999"
        Me.txtShokei.Top = 0.05!
        Me.txtShokei.Width = 0.75!
        '
        'Line6
        '
        Me.Line6.Height = 0!
        Me.Line6.Left = 6.65!
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 0.3!
        Me.Line6.Width = 0.7999997!
        Me.Line6.X1 = 6.65!
        Me.Line6.X2 = 7.45!
        Me.Line6.Y1 = 0.3!
        Me.Line6.Y2 = 0.3!
        '
        'Line9
        '
        Me.Line9.Height = 0!
        Me.Line9.Left = 6.65!
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 0.6!
        Me.Line9.Width = 0.7979178!
        Me.Line9.X1 = 6.65!
        Me.Line9.X2 = 7.447918!
        Me.Line9.Y1 = 0.6!
        Me.Line9.Y2 = 0.6!
        '
        'linKeiWaku02
        '
        Me.linKeiWaku02.Height = 0.9!
        Me.linKeiWaku02.Left = 7.45!
        Me.linKeiWaku02.LineWeight = 2.0!
        Me.linKeiWaku02.Name = "linKeiWaku02"
        Me.linKeiWaku02.Top = 0!
        Me.linKeiWaku02.Width = 0!
        Me.linKeiWaku02.X1 = 7.45!
        Me.linKeiWaku02.X2 = 7.45!
        Me.linKeiWaku02.Y1 = 0!
        Me.linKeiWaku02.Y2 = 0.9!
        '
        'linKeiBottom
        '
        Me.linKeiBottom.Height = 0!
        Me.linKeiBottom.Left = 5.395!
        Me.linKeiBottom.LineWeight = 2.0!
        Me.linKeiBottom.Name = "linKeiBottom"
        Me.linKeiBottom.Top = 0.9!
        Me.linKeiBottom.Width = 2.06!
        Me.linKeiBottom.X1 = 5.395!
        Me.linKeiBottom.X2 = 7.455!
        Me.linKeiBottom.Y1 = 0.9!
        Me.linKeiBottom.Y2 = 0.9!
        '
        'linKeiWaku01
        '
        Me.linKeiWaku01.Height = 0.9!
        Me.linKeiWaku01.Left = 5.4!
        Me.linKeiWaku01.LineWeight = 2.0!
        Me.linKeiWaku01.Name = "linKeiWaku01"
        Me.linKeiWaku01.Top = 0!
        Me.linKeiWaku01.Width = 0!
        Me.linKeiWaku01.X1 = 5.4!
        Me.linKeiWaku01.X2 = 5.4!
        Me.linKeiWaku01.Y1 = 0!
        Me.linKeiWaku01.Y2 = 0.9!
        '
        'Line8
        '
        Me.Line8.Height = 0.8999999!
        Me.Line8.Left = 6.65!
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 0!
        Me.Line8.Width = 0!
        Me.Line8.X1 = 6.65!
        Me.Line8.X2 = 6.65!
        Me.Line8.Y1 = 0!
        Me.Line8.Y2 = 0.8999999!
        '
        'Label1
        '
        Me.Label1.Height = 0.2!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 5.5!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "font-family: ＭＳ ゴシック; font-size: 9.75pt; text-align: center; vertical-align: bottom" & _
            "; ddo-char-set: 128"
        Me.Label1.Text = "小    計"
        Me.Label1.Top = 0.05!
        Me.Label1.Width = 1.05!
        '
        'Label3
        '
        Me.Label3.Height = 0.2!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 5.5!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "font-family: ＭＳ ゴシック; font-size: 9.75pt; text-align: center; vertical-align: bottom" & _
            "; ddo-char-set: 128"
        Me.Label3.Text = "消 費 税"
        Me.Label3.Top = 0.35!
        Me.Label3.Width = 1.05!
        '
        'Label4
        '
        Me.Label4.Height = 0.2!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 5.5!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "font-family: ＭＳ ゴシック; font-size: 9.75pt; text-align: center; vertical-align: bottom" & _
            "; ddo-char-set: 128"
        Me.Label4.Text = "合計金額"
        Me.Label4.Top = 0.65!
        Me.Label4.Width = 1.05!
        '
        'linKeiMidashiYoko01
        '
        Me.linKeiMidashiYoko01.Height = 0!
        Me.linKeiMidashiYoko01.Left = 5.4!
        Me.linKeiMidashiYoko01.LineWeight = 1.0!
        Me.linKeiMidashiYoko01.Name = "linKeiMidashiYoko01"
        Me.linKeiMidashiYoko01.Top = 0.3!
        Me.linKeiMidashiYoko01.Width = 1.25!
        Me.linKeiMidashiYoko01.X1 = 5.4!
        Me.linKeiMidashiYoko01.X2 = 6.65!
        Me.linKeiMidashiYoko01.Y1 = 0.3!
        Me.linKeiMidashiYoko01.Y2 = 0.3!
        '
        'linKeiMidashiYoko02
        '
        Me.linKeiMidashiYoko02.Height = 0!
        Me.linKeiMidashiYoko02.Left = 5.4!
        Me.linKeiMidashiYoko02.LineWeight = 1.0!
        Me.linKeiMidashiYoko02.Name = "linKeiMidashiYoko02"
        Me.linKeiMidashiYoko02.Top = 0.6000001!
        Me.linKeiMidashiYoko02.Width = 1.25!
        Me.linKeiMidashiYoko02.X1 = 5.4!
        Me.linKeiMidashiYoko02.X2 = 6.65!
        Me.linKeiMidashiYoko02.Y1 = 0.6000001!
        Me.linKeiMidashiYoko02.Y2 = 0.6000001!
        '
        'linKeiTop
        '
        Me.linKeiTop.Height = 0!
        Me.linKeiTop.Left = 0.005!
        Me.linKeiTop.LineWeight = 2.0!
        Me.linKeiTop.Name = "linKeiTop"
        Me.linKeiTop.Top = 0.005!
        Me.linKeiTop.Width = 7.45!
        Me.linKeiTop.X1 = 0.005!
        Me.linKeiTop.X2 = 7.455!
        Me.linKeiTop.Y1 = 0.005!
        Me.linKeiTop.Y2 = 0.005!
        '
        'Label2
        '
        Me.Label2.Height = 0.95!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "background-color: White; color: Red"
        Me.Label2.Text = "↑この横罫線（linKeiTop）の座標" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "x1=0.005" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "x2=7.455" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "y1,y2=0" & _
            ".005　に設定されています（角をきれいに表示できるよう）。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "他の横罫線（linDetailTop等）も同様の設定。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "プロパティ欄では小数点以下２桁で丸め" & _
            "て表示されるので注意すること。"
        Me.Label2.Top = 0.05!
        Me.Label2.Visible = False
        Me.Label2.Width = 4.55!
        '
        'RptFsSeikyusho
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.3937008!
        Me.PageSettings.Margins.Left = 0.3937008!
        Me.PageSettings.Margins.Right = 0.3937008!
        Me.PageSettings.Margins.Top = 0.3937008!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 11.69291!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.PageSettings.PaperWidth = 8.267716!
        Me.PrintWidth = 7.46!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.ghMeiHed)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.gfMeiHed)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt" & _
                    "; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtTokNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSeiKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeikyushoAnnaiStr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJishaNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeikyuDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeiTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJishaYubinNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtsJishaAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJishaTel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJishaFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeikin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtHinNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtNoStr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMeiSuu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMeiTani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMeiTanka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMeiKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtFurikomiStr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDenpyoNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShohin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSuryo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTani, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblNohinTanka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblKonUriKin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtZei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShokei, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtTokNm As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSeikyushoAnnaiStr As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJishaNm As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtNoStr As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtHinNm As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMeiSuu As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMeiTani As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMeiTanka As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtMeiKin As DataDynamics.ActiveReports.TextBox
    Friend WithEvents shpDetailBackColor As DataDynamics.ActiveReports.Shape
    Private WithEvents ghMeiHed As DataDynamics.ActiveReports.GroupHeader
    Friend WithEvents lblDenpyoNo As DataDynamics.ActiveReports.Label
    Friend WithEvents lblShohin As DataDynamics.ActiveReports.Label
    Friend WithEvents lblSuryo As DataDynamics.ActiveReports.Label
    Friend WithEvents lblTani As DataDynamics.ActiveReports.Label
    Friend WithEvents lblNohinTanka As DataDynamics.ActiveReports.Label
    Friend WithEvents lblKonUriKin As DataDynamics.ActiveReports.Label
    Friend WithEvents shpMeisaiHedBackColor As DataDynamics.ActiveReports.Shape
    Private WithEvents gfMeiHed As DataDynamics.ActiveReports.GroupFooter
    Friend WithEvents TextBox1 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSeikyuDate As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtSeiTitle As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtFurikomiStr As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJishaYubinNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtsJishaAddr As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJishaTel As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJishaFax As DataDynamics.ActiveReports.TextBox
    Friend WithEvents lblSeiKin As DataDynamics.ActiveReports.Label
    Friend WithEvents txtSeikin As DataDynamics.ActiveReports.TextBox
    Private WithEvents Shape2 As DataDynamics.ActiveReports.Shape
    Friend WithEvents Shape3 As DataDynamics.ActiveReports.Shape
    Private WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
    Friend WithEvents linDetailTop As DataDynamics.ActiveReports.Line
    Friend WithEvents linHedBottom As DataDynamics.ActiveReports.Line
    Friend WithEvents Line10 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line11 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtGokei As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtZei As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtShokei As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line6 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line9 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line12 As DataDynamics.ActiveReports.Line
    Friend WithEvents linKeiWaku02 As DataDynamics.ActiveReports.Line
    Friend WithEvents linKeiBottom As DataDynamics.ActiveReports.Line
    Private WithEvents linMidashiTate01 As DataDynamics.ActiveReports.Line
    Friend WithEvents linMidashiTate02 As DataDynamics.ActiveReports.Line
    Friend WithEvents linMidashiTate03 As DataDynamics.ActiveReports.Line
    Friend WithEvents linMidashiTate04 As DataDynamics.ActiveReports.Line
    Friend WithEvents linMidashiTate05 As DataDynamics.ActiveReports.Line
    Friend WithEvents shpKeiMidashiBackColor As DataDynamics.ActiveReports.Shape
    Friend WithEvents linKeiWaku01 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line8 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label4 As DataDynamics.ActiveReports.Label
    Friend WithEvents linKeiMidashiYoko01 As DataDynamics.ActiveReports.Line
    Friend WithEvents linKeiMidashiYoko02 As DataDynamics.ActiveReports.Line
    Private WithEvents Line15 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line16 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line17 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line18 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line19 As DataDynamics.ActiveReports.Line
    Friend WithEvents linDetailWaku01 As DataDynamics.ActiveReports.Line
    Friend WithEvents linDetailWaku02 As DataDynamics.ActiveReports.Line
    Friend WithEvents linTop As DataDynamics.ActiveReports.Line
    Friend WithEvents linMidashiWaku01 As DataDynamics.ActiveReports.Line
    Friend WithEvents linMidashiWaku02 As DataDynamics.ActiveReports.Line
    Friend WithEvents linKeiTop As DataDynamics.ActiveReports.Line
    Private WithEvents Label2 As DataDynamics.ActiveReports.Label
End Class
