<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RptHgAtena
    Inherits DataDynamics.ActiveReports.ActiveReport
    
    'リソース クリーンアップをサポートするために、Dispose メソッドをオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    
    'メモ: 以下のプロシージャは、DD ActiveReports デザイナーで必要です。
    ' 修正するには DD ActiveReports デザイナーを使用してください。
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RptHgAtena))
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Shape2 = New DataDynamics.ActiveReports.Shape
        Me.Shape1 = New DataDynamics.ActiveReports.Shape
        Me.txtTokYubin = New DataDynamics.ActiveReports.TextBox
        Me.txtTokAddr = New DataDynamics.ActiveReports.TextBox
        Me.TokNm = New DataDynamics.ActiveReports.TextBox
        Me.txtUsrNm = New DataDynamics.ActiveReports.TextBox
        Me.txtUsrYubin = New DataDynamics.ActiveReports.TextBox
        Me.txtUsrAddr = New DataDynamics.ActiveReports.TextBox
        Me.txtUsrTel = New DataDynamics.ActiveReports.TextBox
        Me.txtUsrFax = New DataDynamics.ActiveReports.TextBox
        Me.barBarcode = New DataDynamics.ActiveReports.Barcode
        Me.lblPostCard = New DataDynamics.ActiveReports.Label
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.txtSeikyuHagakiAnnaiStr = New DataDynamics.ActiveReports.TextBox
        CType(Me.txtTokYubin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TokNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsrNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsrYubin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsrAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsrTel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsrFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPostCard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSeikyuHagakiAnnaiStr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Shape2, Me.Shape1, Me.txtTokYubin, Me.txtTokAddr, Me.TokNm, Me.txtUsrNm, Me.txtUsrYubin, Me.txtUsrAddr, Me.txtUsrTel, Me.txtUsrFax, Me.barBarcode, Me.lblPostCard, Me.Line1, Me.txtSeikyuHagakiAnnaiStr})
        Me.Detail.Height = 8.428346!
        Me.Detail.Name = "Detail"
        '
        'Shape2
        '
        Me.Shape2.BackColor = System.Drawing.Color.FromArgb(CType(CType(80, Byte), Integer), CType(CType(80, Byte), Integer), CType(CType(150, Byte), Integer))
        Me.Shape2.Height = 3.937008!
        Me.Shape2.Left = 0.0!
        Me.Shape2.LineWeight = 0.0!
        Me.Shape2.Name = "Shape2"
        Me.Shape2.RoundingRadius = 0.0!
        Me.Shape2.Top = 0.0!
        Me.Shape2.Visible = False
        Me.Shape2.Width = 5.433071!
        '
        'Shape1
        '
        Me.Shape1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(235, Byte), Integer))
        Me.Shape1.Height = 1.496063!
        Me.Shape1.Left = 0.0!
        Me.Shape1.LineColor = System.Drawing.Color.White
        Me.Shape1.LineWeight = 0.0!
        Me.Shape1.Name = "Shape1"
        Me.Shape1.RoundingRadius = 9.999999!
        Me.Shape1.Top = 6.377953!
        Me.Shape1.Visible = False
        Me.Shape1.Width = 5.433071!
        '
        'txtTokYubin
        '
        Me.txtTokYubin.DataField = "TokYubin"
        Me.txtTokYubin.Height = 0.1574807!
        Me.txtTokYubin.Left = 0.7086615!
        Me.txtTokYubin.Name = "txtTokYubin"
        Me.txtTokYubin.Style = "font-family: ＭＳ 明朝; font-size: 9pt; vertical-align: top; ddo-char-set: 1"
        Me.txtTokYubin.Text = "〒123-4567"
        Me.txtTokYubin.Top = 4.76378!
        Me.txtTokYubin.Width = 0.7086611!
        '
        'txtTokAddr
        '
        Me.txtTokAddr.CanGrow = False
        Me.txtTokAddr.DataField = "TokAddr"
        Me.txtTokAddr.Height = 0.314961!
        Me.txtTokAddr.Left = 0.7086614!
        Me.txtTokAddr.LineSpacing = 2.0!
        Me.txtTokAddr.Name = "txtTokAddr"
        Me.txtTokAddr.Style = "font-family: ＭＳ 明朝; font-size: 9pt; vertical-align: top; ddo-char-set: 1"
        Me.txtTokAddr.Text = "住所１４５６７８９０１２３４５６７８９０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "住所２４５６７８９０１２３４５" & _
            "６７８９０"
        Me.txtTokAddr.Top = 4.92126!
        Me.txtTokAddr.Width = 3.346457!
        '
        'TokNm
        '
        Me.TokNm.CanGrow = False
        Me.TokNm.DataField = "TokNm"
        Me.TokNm.Height = 0.3539772!
        Me.TokNm.Left = 0.7086615!
        Me.TokNm.LineSpacing = 2.0!
        Me.TokNm.Name = "TokNm"
        Me.TokNm.Style = "font-family: ＭＳ 明朝; font-size: 9pt; vertical-align: top; ddo-char-set: 1"
        Me.TokNm.Text = "請求先名１６７８９０１２３４５６７８９０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "請求先名２６７８９０１２３４５６７８９０"
        Me.TokNm.Top = 5.275591!
        Me.TokNm.Width = 3.346457!
        '
        'txtUsrNm
        '
        Me.txtUsrNm.CanGrow = False
        Me.txtUsrNm.DataField = "UsrNm"
        Me.txtUsrNm.Height = 0.3543305!
        Me.txtUsrNm.Left = 1.333858!
        Me.txtUsrNm.LineSpacing = 2.0!
        Me.txtUsrNm.Name = "txtUsrNm"
        Me.txtUsrNm.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: top; ddo-c" & _
            "har-set: 1"
        Me.txtUsrNm.Text = "ユーザ会社名７８９０１２３４５６７８９０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ユーザ会社名７８９０１２３" & _
            "４５６７８９０"
        Me.txtUsrNm.Top = 6.850394!
        Me.txtUsrNm.Width = 2.913386!
        '
        'txtUsrYubin
        '
        Me.txtUsrYubin.CanGrow = False
        Me.txtUsrYubin.DataField = "UsrYubin"
        Me.txtUsrYubin.Height = 0.1574799!
        Me.txtUsrYubin.Left = 1.333858!
        Me.txtUsrYubin.Name = "txtUsrYubin"
        Me.txtUsrYubin.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: top; ddo-c" & _
            "har-set: 1"
        Me.txtUsrYubin.Text = "〒123-4567"
        Me.txtUsrYubin.Top = 7.204725!
        Me.txtUsrYubin.Width = 0.6692914!
        '
        'txtUsrAddr
        '
        Me.txtUsrAddr.CanGrow = False
        Me.txtUsrAddr.DataField = "UsrAddr"
        Me.txtUsrAddr.Height = 0.3149599!
        Me.txtUsrAddr.Left = 1.333858!
        Me.txtUsrAddr.LineSpacing = 2.0!
        Me.txtUsrAddr.Name = "txtUsrAddr"
        Me.txtUsrAddr.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: top; ddo-c" & _
            "har-set: 1"
        Me.txtUsrAddr.Text = "ユーザ住所６７８９０１２３４５６７８９０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ユーザ住所６７８９０１２３" & _
            "４５６７８９０"
        Me.txtUsrAddr.Top = 7.362206!
        Me.txtUsrAddr.Width = 2.677165!
        '
        'txtUsrTel
        '
        Me.txtUsrTel.CanGrow = False
        Me.txtUsrTel.DataField = "UsrTel"
        Me.txtUsrTel.Height = 0.1574793!
        Me.txtUsrTel.Left = 1.333858!
        Me.txtUsrTel.Name = "txtUsrTel"
        Me.txtUsrTel.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: top; white" & _
            "-space: nowrap; ddo-char-set: 1"
        Me.txtUsrTel.Text = "TEL 1234567890123456"
        Me.txtUsrTel.Top = 7.677166!
        Me.txtUsrTel.Width = 1.299212!
        '
        'txtUsrFax
        '
        Me.txtUsrFax.CanGrow = False
        Me.txtUsrFax.DataField = "UsrFax"
        Me.txtUsrFax.Height = 0.1574802!
        Me.txtUsrFax.Left = 2.672438!
        Me.txtUsrFax.Name = "txtUsrFax"
        Me.txtUsrFax.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: left; vertical-align: top; white" & _
            "-space: nowrap; ddo-char-set: 1"
        Me.txtUsrFax.Text = "FAX 1234567890123456"
        Me.txtUsrFax.Top = 7.677166!
        Me.txtUsrFax.Width = 1.22008!
        '
        'barBarcode
        '
        Me.barBarcode.DataField = "BarCd"
        Me.barBarcode.Font = New System.Drawing.Font("Courier New", 8.0!)
        Me.barBarcode.Height = 0.128!
        Me.barBarcode.Left = 0.3149607!
        Me.barBarcode.Name = "barBarcode"
        Me.barBarcode.Style = DataDynamics.ActiveReports.BarCodeStyle.JapanesePostal
        Me.barBarcode.Text = "Barcode1"
        Me.barBarcode.Top = 6.181103!
        Me.barBarcode.Width = 2.913!
        '
        'lblPostCard
        '
        Me.lblPostCard.Height = 0.1968504!
        Me.lblPostCard.HyperLink = Nothing
        Me.lblPostCard.Left = 0.0!
        Me.lblPostCard.Name = "lblPostCard"
        Me.lblPostCard.Style = "color: Gray; font-family: ＭＳ 明朝; font-size: 10pt; text-align: center; vertical-al" & _
            "ign: top; ddo-char-set: 1"
        Me.lblPostCard.Text = "Post Card"
        Me.lblPostCard.Top = 4.212599!
        Me.lblPostCard.Width = 5.433071!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.0!
        Me.Line1.LineStyle = DataDynamics.ActiveReports.LineStyle.DashDotDot
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 3.976378!
        Me.Line1.Visible = False
        Me.Line1.Width = 5.433071!
        Me.Line1.X1 = 0.0!
        Me.Line1.X2 = 5.433071!
        Me.Line1.Y1 = 3.976378!
        Me.Line1.Y2 = 3.976378!
        '
        'txtSeikyuHagakiAnnaiStr
        '
        Me.txtSeikyuHagakiAnnaiStr.CanGrow = False
        Me.txtSeikyuHagakiAnnaiStr.DataField = "SeikyuHagakiAnnaiStr"
        Me.txtSeikyuHagakiAnnaiStr.Height = 0.2523622!
        Me.txtSeikyuHagakiAnnaiStr.Left = 0.1968504!
        Me.txtSeikyuHagakiAnnaiStr.LineSpacing = 2.0!
        Me.txtSeikyuHagakiAnnaiStr.Name = "txtSeikyuHagakiAnnaiStr"
        Me.txtSeikyuHagakiAnnaiStr.Style = "font-family: ＭＳ 明朝; font-size: 9pt; text-align: center; vertical-align: top; d" & _
            "do-char-set: 1"
        Me.txtSeikyuHagakiAnnaiStr.Text = "裏面のとおりご請求申し上げます。"
        Me.txtSeikyuHagakiAnnaiStr.Top = 6.496063!
        Me.txtSeikyuHagakiAnnaiStr.Width = 4.923623!
        '
        'RptHgAtena
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.1968504!
        Me.PageSettings.Margins.Left = 0.1968504!
        Me.PageSettings.Margins.Right = 0.1968504!
        Me.PageSettings.Margins.Top = 0.1968504!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 8.267716!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A5
        Me.PageSettings.PaperWidth = 5.826772!
        Me.PrintWidth = 5.433071!
        Me.Sections.Add(Me.Detail)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font" & _
                    "-size: 10pt; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtTokYubin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TokNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsrNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsrYubin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsrAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsrTel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsrFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPostCard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSeikyuHagakiAnnaiStr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

#Region " ARControl Code "
    Friend WithEvents Shape1 As DataDynamics.ActiveReports.Shape
    Friend WithEvents txtTokYubin As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTokAddr As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TokNm As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtUsrNm As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtUsrYubin As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtUsrAddr As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtUsrTel As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtUsrFax As DataDynamics.ActiveReports.TextBox
    Friend WithEvents barBarcode As DataDynamics.ActiveReports.Barcode
    Friend WithEvents lblPostCard As DataDynamics.ActiveReports.Label
    Private WithEvents Shape2 As DataDynamics.ActiveReports.Shape
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtSeikyuHagakiAnnaiStr As DataDynamics.ActiveReports.TextBox
#End Region

End Class
