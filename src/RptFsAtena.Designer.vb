<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RptFsAtena
    Inherits DataDynamics.ActiveReports.ActiveReport

    'ActiveReport はコンポーネント クラスをオーバーライドします。
    'コンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    'このプロシージャは Designer で必要です。
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    'ノート: 以下のプロシージャは Designer で必要です。
    'Report Designer を使用して変更できます。  
    'コード修正ツールを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RptFsAtena))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtTokNm = New DataDynamics.ActiveReports.TextBox
        Me.txtJishaNm = New DataDynamics.ActiveReports.TextBox
        Me.txtJishaYubinNo = New DataDynamics.ActiveReports.TextBox
        Me.txtsJishaAddr = New DataDynamics.ActiveReports.TextBox
        Me.txtJishaTel = New DataDynamics.ActiveReports.TextBox
        Me.txtJishaFax = New DataDynamics.ActiveReports.TextBox
        Me.txtTokYubinNo = New DataDynamics.ActiveReports.TextBox
        Me.txtTokAddr = New DataDynamics.ActiveReports.TextBox
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        CType(Me.txtTokNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJishaNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJishaYubinNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtsJishaAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJishaTel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJishaFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokYubinNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTokAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'PageHeader
        '
        Me.PageHeader.Height = 0.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'Detail
        '
        Me.Detail.ColumnSpacing = 0.0!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtTokNm, Me.txtJishaNm, Me.txtJishaYubinNo, Me.txtsJishaAddr, Me.txtJishaTel, Me.txtJishaFax, Me.txtTokYubinNo, Me.txtTokAddr})
        Me.Detail.Height = 8.5!
        Me.Detail.Name = "Detail"
        '
        'txtTokNm
        '
        Me.txtTokNm.CanGrow = False
        Me.txtTokNm.DataField = "TokNm"
        Me.txtTokNm.Height = 0.4!
        Me.txtTokNm.Left = 0.74!
        Me.txtTokNm.LineSpacing = 2.0!
        Me.txtTokNm.Name = "txtTokNm"
        Me.txtTokNm.Style = "ddo-char-set: 1; font-size: 11pt; font-family: ＭＳ 明朝; vertical-align: top"
        Me.txtTokNm.Text = "請求先名１６７８９０１２３４５６７８９０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "請求先名２６７８９０１２３４５６７８９" & _
            "０ 御中"
        Me.txtTokNm.Top = 3.28!
        Me.txtTokNm.Width = 3.5!
        '
        'txtJishaNm
        '
        Me.txtJishaNm.CanGrow = False
        Me.txtJishaNm.DataField = "JishaNm"
        Me.txtJishaNm.Height = 0.3500004!
        Me.txtJishaNm.Left = 1.44!
        Me.txtJishaNm.LineSpacing = 1.0!
        Me.txtJishaNm.Name = "txtJishaNm"
        Me.txtJishaNm.Style = "text-align: left; font-size: 10pt; font-family: ＭＳ 明朝; vertical-align: top; ddo" & _
            "-char-set: 1; white-space: nowrap"
        Me.txtJishaNm.Text = "ユーザ名５６７８９０１２３４５６７８９０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ユーザ名２６７８９０　　　　　" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.txtJishaNm.Top = 7.24!
        Me.txtJishaNm.Width = 2.8!
        '
        'txtJishaYubinNo
        '
        Me.txtJishaYubinNo.DataField = "JishaYubinNo"
        Me.txtJishaYubinNo.Height = 0.16!
        Me.txtJishaYubinNo.Left = 1.44!
        Me.txtJishaYubinNo.Name = "txtJishaYubinNo"
        Me.txtJishaYubinNo.Style = "ddo-char-set: 1; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: top"
        Me.txtJishaYubinNo.Text = "123-4567"
        Me.txtJishaYubinNo.Top = 7.66!
        Me.txtJishaYubinNo.Width = 0.9000001!
        '
        'txtsJishaAddr
        '
        Me.txtsJishaAddr.CanGrow = False
        Me.txtsJishaAddr.DataField = "sJishaAddr"
        Me.txtsJishaAddr.Height = 0.29!
        Me.txtsJishaAddr.Left = 1.44!
        Me.txtsJishaAddr.LineSpacing = 2.0!
        Me.txtsJishaAddr.Name = "txtsJishaAddr"
        Me.txtsJishaAddr.Style = "ddo-char-set: 1; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: top"
        Me.txtsJishaAddr.Text = "住所１４５６７８９０１２３４５６７８９０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "住所２４５６７８９０１２３４５６７８９０"
        Me.txtsJishaAddr.Top = 7.830005!
        Me.txtsJishaAddr.Width = 2.8!
        '
        'txtJishaTel
        '
        Me.txtJishaTel.DataField = "JishaTel"
        Me.txtJishaTel.Height = 0.16!
        Me.txtJishaTel.Left = 1.44!
        Me.txtJishaTel.Name = "txtJishaTel"
        Me.txtJishaTel.Style = "ddo-char-set: 1; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: top"
        Me.txtJishaTel.Text = "TEL 1234567890123456"
        Me.txtJishaTel.Top = 8.150001!
        Me.txtJishaTel.Width = 1.3!
        '
        'txtJishaFax
        '
        Me.txtJishaFax.DataField = "JishaFax"
        Me.txtJishaFax.Height = 0.16!
        Me.txtJishaFax.Left = 2.79!
        Me.txtJishaFax.Name = "txtJishaFax"
        Me.txtJishaFax.Style = "ddo-char-set: 1; font-size: 9pt; font-family: ＭＳ 明朝; vertical-align: top"
        Me.txtJishaFax.Text = "FAX 1234567890123456"
        Me.txtJishaFax.Top = 8.150001!
        Me.txtJishaFax.Width = 1.3!
        '
        'txtTokYubinNo
        '
        Me.txtTokYubinNo.DataField = "TokYubinNo"
        Me.txtTokYubinNo.Height = 0.18!
        Me.txtTokYubinNo.Left = 0.74!
        Me.txtTokYubinNo.Name = "txtTokYubinNo"
        Me.txtTokYubinNo.Style = "ddo-char-set: 1; font-size: 10pt; font-family: ＭＳ 明朝; vertical-align: top"
        Me.txtTokYubinNo.Text = "123-4567"
        Me.txtTokYubinNo.Top = 2.64!
        Me.txtTokYubinNo.Width = 0.9!
        '
        'txtTokAddr
        '
        Me.txtTokAddr.CanGrow = False
        Me.txtTokAddr.DataField = "TokAddr"
        Me.txtTokAddr.Height = 0.35!
        Me.txtTokAddr.Left = 0.74!
        Me.txtTokAddr.LineSpacing = 2.0!
        Me.txtTokAddr.Name = "txtTokAddr"
        Me.txtTokAddr.Style = "ddo-char-set: 1; font-size: 10pt; font-family: ＭＳ 明朝; vertical-align: top"
        Me.txtTokAddr.Text = "住所１４５６７８９０１２３４５６７８９０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "住所２４５６７８９０１２３４５６７８９０"
        Me.txtTokAddr.Top = 2.82!
        Me.txtTokAddr.Width = 2.85!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'RptFsAtena
        '
        Me.MasterReport = False
        Me.PageSettings.DefaultPaperSize = False
        Me.PageSettings.Margins.Bottom = 0.2!
        Me.PageSettings.Margins.Left = 0.2!
        Me.PageSettings.Margins.Right = 0.2!
        Me.PageSettings.Margins.Top = 0.2!
        Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
        Me.PageSettings.PaperHeight = 0.0!
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.JapaneseEnvelopeChouNumber3
        Me.PageSettings.PaperWidth = 0.0!
        Me.PrintWidth = 4.216667!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-s" & _
                    "ize: 10pt; color: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtTokNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJishaNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJishaYubinNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtsJishaAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJishaTel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJishaFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokYubinNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTokAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents txtTokNm As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJishaNm As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJishaYubinNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtsJishaAddr As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJishaTel As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtJishaFax As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTokYubinNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtTokAddr As DataDynamics.ActiveReports.TextBox
    
End Class
