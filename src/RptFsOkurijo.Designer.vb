<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class RptFsOkurijo
    Inherits DataDynamics.ActiveReports.ActiveReport

	  'Overrides to dispose the Data Dynamics Report when the class gets disposed
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter
    'NOTE: The following procedure is required by the Data Dynamics Active Reports Designer
    'It can be modified using the Data Dynamics Active Reports Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RptFsOkurijo))
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.txtOkurijoMemoStr = New DataDynamics.ActiveReports.TextBox
        Me.TokNm = New DataDynamics.ActiveReports.TextBox
        Me.txtUsrNm = New DataDynamics.ActiveReports.TextBox
        Me.txtUsrYubin = New DataDynamics.ActiveReports.TextBox
        Me.txtUsrAddr = New DataDynamics.ActiveReports.TextBox
        Me.txtUsrTel = New DataDynamics.ActiveReports.TextBox
        Me.txtUsrFax = New DataDynamics.ActiveReports.TextBox
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.linMidashi1 = New DataDynamics.ActiveReports.Line
        Me.linMidashi2 = New DataDynamics.ActiveReports.Line
        Me.txtDate = New DataDynamics.ActiveReports.TextBox
        Me.linMidashi3 = New DataDynamics.ActiveReports.Line
        Me.linMidashi4 = New DataDynamics.ActiveReports.Line
        Me.txtAnnai = New DataDynamics.ActiveReports.TextBox
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.Line14 = New DataDynamics.ActiveReports.Line
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.Line16 = New DataDynamics.ActiveReports.Line
        Me.Line17 = New DataDynamics.ActiveReports.Line
        Me.Line18 = New DataDynamics.ActiveReports.Line
        Me.Line19 = New DataDynamics.ActiveReports.Line
        Me.Line20 = New DataDynamics.ActiveReports.Line
        Me.Line21 = New DataDynamics.ActiveReports.Line
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtTitle = New DataDynamics.ActiveReports.TextBox
        CType(Me.txtOkurijoMemoStr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TokNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsrNm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsrYubin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsrAddr, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsrTel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsrFax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAnnai, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtTitle, Me.txtOkurijoMemoStr, Me.TokNm, Me.txtUsrNm, Me.txtUsrYubin, Me.txtUsrAddr, Me.txtUsrTel, Me.txtUsrFax, Me.Label2, Me.linMidashi1, Me.linMidashi2, Me.txtDate, Me.linMidashi3, Me.linMidashi4, Me.txtAnnai, Me.Line1, Me.Line2, Me.Line3, Me.Line4, Me.Line5, Me.Line6, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, Me.Line12, Me.Line13, Me.Line14, Me.Line15, Me.Line16, Me.Line17, Me.Line18, Me.Line19, Me.Line20, Me.Line21})
        Me.Detail.Height = 10.62541!
        Me.Detail.Name = "Detail"
        '
        'txtOkurijoMemoStr
        '
        Me.txtOkurijoMemoStr.CanGrow = False
        Me.txtOkurijoMemoStr.DataField = "MemoStr"
        Me.txtOkurijoMemoStr.Height = 4.95!
        Me.txtOkurijoMemoStr.Left = 0.2!
        Me.txtOkurijoMemoStr.LineSpacing = 6.75!
        Me.txtOkurijoMemoStr.Name = "txtOkurijoMemoStr"
        Me.txtOkurijoMemoStr.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: left; vertical-align: top; ddo-" & _
            "char-set: 128"
        Me.txtOkurijoMemoStr.Text = resources.GetString("txtOkurijoMemoStr.Text")
        Me.txtOkurijoMemoStr.Top = 5.4!
        Me.txtOkurijoMemoStr.Width = 7.1!
        '
        'TokNm
        '
        Me.TokNm.CanGrow = False
        Me.TokNm.DataField = "TokNm"
        Me.TokNm.Height = 0.4!
        Me.TokNm.Left = 0.2!
        Me.TokNm.LineSpacing = 2.0!
        Me.TokNm.Name = "TokNm"
        Me.TokNm.Style = "font-family: ＭＳ 明朝; font-size: 12pt; vertical-align: top; ddo-char-set: 128"
        Me.TokNm.Text = "請求先名１６７８９０１２３４５６７８９０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "請求先名２６７８９０１２３４５６７８９０ 御中"
        Me.TokNm.Top = 0.25!
        Me.TokNm.Width = 3.9!
        '
        'txtUsrNm
        '
        Me.txtUsrNm.CanGrow = False
        Me.txtUsrNm.DataField = "UsrNm"
        Me.txtUsrNm.Height = 0.4!
        Me.txtUsrNm.Left = 3.95!
        Me.txtUsrNm.LineSpacing = 2.0!
        Me.txtUsrNm.Name = "txtUsrNm"
        Me.txtUsrNm.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: left; vertical-align: top; ddo-" & _
            "char-set: 128"
        Me.txtUsrNm.Text = "ユーザ会社名７８９０１２３４５６７８９０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ユーザ会社名７８９０１２３４５６７８９０"
        Me.txtUsrNm.Top = 0.8!
        Me.txtUsrNm.Width = 3.3!
        '
        'txtUsrYubin
        '
        Me.txtUsrYubin.CanGrow = False
        Me.txtUsrYubin.DataField = "UsrYubin"
        Me.txtUsrYubin.Height = 0.2!
        Me.txtUsrYubin.Left = 3.95!
        Me.txtUsrYubin.Name = "txtUsrYubin"
        Me.txtUsrYubin.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: left; vertical-align: top; ddo-" & _
            "char-set: 128"
        Me.txtUsrYubin.Text = "〒123-4567"
        Me.txtUsrYubin.Top = 1.2!
        Me.txtUsrYubin.Width = 1.242126!
        '
        'txtUsrAddr
        '
        Me.txtUsrAddr.CanGrow = False
        Me.txtUsrAddr.DataField = "UsrAddr"
        Me.txtUsrAddr.Height = 0.4!
        Me.txtUsrAddr.Left = 3.95!
        Me.txtUsrAddr.LineSpacing = 2.0!
        Me.txtUsrAddr.Name = "txtUsrAddr"
        Me.txtUsrAddr.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: left; vertical-align: top; ddo-" & _
            "char-set: 128"
        Me.txtUsrAddr.Text = "ユーザ住所６７８９０１２３４５６７８９０" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ユーザ住所６７８９０１２３４５６７８９０"
        Me.txtUsrAddr.Top = 1.4!
        Me.txtUsrAddr.Width = 3.3!
        '
        'txtUsrTel
        '
        Me.txtUsrTel.CanGrow = False
        Me.txtUsrTel.DataField = "UsrTel"
        Me.txtUsrTel.Height = 0.1999999!
        Me.txtUsrTel.Left = 3.95!
        Me.txtUsrTel.Name = "txtUsrTel"
        Me.txtUsrTel.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: left; vertical-align: top; white" & _
            "-space: nowrap; ddo-char-set: 128"
        Me.txtUsrTel.Text = "TEL 1234567890123"
        Me.txtUsrTel.Top = 1.8!
        Me.txtUsrTel.Width = 1.6!
        '
        'txtUsrFax
        '
        Me.txtUsrFax.CanGrow = False
        Me.txtUsrFax.DataField = "UsrFax"
        Me.txtUsrFax.Height = 0.1999999!
        Me.txtUsrFax.Left = 5.55!
        Me.txtUsrFax.Name = "txtUsrFax"
        Me.txtUsrFax.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: left; vertical-align: top; white" & _
            "-space: nowrap; ddo-char-set: 128"
        Me.txtUsrFax.Text = "FAX 1234567890123"
        Me.txtUsrFax.Top = 1.8!
        Me.txtUsrFax.Width = 1.6!
        '
        'Label2
        '
        Me.Label2.Height = 0.1999998!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.2!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "font-family: ＭＳ 明朝; font-size: 12pt; text-align: center"
        Me.Label2.Text = "記"
        Me.Label2.Top = 5.1!
        Me.Label2.Width = 7.1!
        '
        'linMidashi1
        '
        Me.linMidashi1.Height = 0.0!
        Me.linMidashi1.Left = 0.2!
        Me.linMidashi1.LineWeight = 1.0!
        Me.linMidashi1.Name = "linMidashi1"
        Me.linMidashi1.Top = 2.22!
        Me.linMidashi1.Width = 7.05!
        Me.linMidashi1.X1 = 0.2!
        Me.linMidashi1.X2 = 7.25!
        Me.linMidashi1.Y1 = 2.22!
        Me.linMidashi1.Y2 = 2.22!
        '
        'linMidashi2
        '
        Me.linMidashi2.Height = 0.0!
        Me.linMidashi2.Left = 0.2!
        Me.linMidashi2.LineWeight = 1.0!
        Me.linMidashi2.Name = "linMidashi2"
        Me.linMidashi2.Top = 2.25!
        Me.linMidashi2.Width = 7.05!
        Me.linMidashi2.X1 = 0.2!
        Me.linMidashi2.X2 = 7.25!
        Me.linMidashi2.Y1 = 2.25!
        Me.linMidashi2.Y2 = 2.25!
        '
        'txtDate
        '
        Me.txtDate.CanGrow = False
        Me.txtDate.DataField = "SeikyuDate"
        Me.txtDate.Height = 0.2!
        Me.txtDate.Left = 5.85!
        Me.txtDate.Name = "txtDate"
        Me.txtDate.OutputFormat = resources.GetString("txtDate.OutputFormat")
        Me.txtDate.Style = "font-family: ＭＳ 明朝; font-size: 10pt; text-align: right; vertical-align: top; ddo-c" & _
            "har-set: 1"
        Me.txtDate.Text = "9999年99月99日"
        Me.txtDate.Top = 0.0!
        Me.txtDate.Width = 1.35!
        '
        'linMidashi3
        '
        Me.linMidashi3.Height = 0.0!
        Me.linMidashi3.Left = 0.2!
        Me.linMidashi3.LineWeight = 1.0!
        Me.linMidashi3.Name = "linMidashi3"
        Me.linMidashi3.Top = 2.55!
        Me.linMidashi3.Width = 7.05!
        Me.linMidashi3.X1 = 0.2!
        Me.linMidashi3.X2 = 7.25!
        Me.linMidashi3.Y1 = 2.55!
        Me.linMidashi3.Y2 = 2.55!
        '
        'linMidashi4
        '
        Me.linMidashi4.Height = 0.0!
        Me.linMidashi4.Left = 0.2!
        Me.linMidashi4.LineWeight = 1.0!
        Me.linMidashi4.Name = "linMidashi4"
        Me.linMidashi4.Top = 2.58!
        Me.linMidashi4.Width = 7.05!
        Me.linMidashi4.X1 = 0.2!
        Me.linMidashi4.X2 = 7.25!
        Me.linMidashi4.Y1 = 2.58!
        Me.linMidashi4.Y2 = 2.58!
        '
        'txtAnnai
        '
        Me.txtAnnai.CanGrow = False
        Me.txtAnnai.DataField = "AnnaiStr"
        Me.txtAnnai.Height = 1.8!
        Me.txtAnnai.Left = 0.2!
        Me.txtAnnai.LineSpacing = 5.0!
        Me.txtAnnai.Name = "txtAnnai"
        Me.txtAnnai.Style = "font-family: ＭＳ 明朝; font-size: 11.25pt; text-align: left; vertical-align: top; ddo-" & _
            "char-set: 128"
        Me.txtAnnai.Text = resources.GetString("txtAnnai.Text")
        Me.txtAnnai.Top = 3.0!
        Me.txtAnnai.Width = 7.1!
        '
        'Line1
        '
        Me.Line1.Height = 0.0!
        Me.Line1.Left = 0.2!
        Me.Line1.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 5.35!
        Me.Line1.Width = 7.05!
        Me.Line1.X1 = 0.2!
        Me.Line1.X2 = 7.25!
        Me.Line1.Y1 = 5.35!
        Me.Line1.Y2 = 5.35!
        '
        'Line2
        '
        Me.Line2.Height = 0.0!
        Me.Line2.Left = 0.2!
        Me.Line2.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 5.6!
        Me.Line2.Width = 7.05!
        Me.Line2.X1 = 0.2!
        Me.Line2.X2 = 7.25!
        Me.Line2.Y1 = 5.6!
        Me.Line2.Y2 = 5.6!
        '
        'Line3
        '
        Me.Line3.Height = 0.0!
        Me.Line3.Left = 0.2!
        Me.Line3.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 5.85!
        Me.Line3.Width = 7.05!
        Me.Line3.X1 = 0.2!
        Me.Line3.X2 = 7.25!
        Me.Line3.Y1 = 5.85!
        Me.Line3.Y2 = 5.85!
        '
        'Line4
        '
        Me.Line4.Height = 0.0!
        Me.Line4.Left = 0.2!
        Me.Line4.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 6.1!
        Me.Line4.Width = 7.05!
        Me.Line4.X1 = 0.2!
        Me.Line4.X2 = 7.25!
        Me.Line4.Y1 = 6.1!
        Me.Line4.Y2 = 6.1!
        '
        'Line5
        '
        Me.Line5.Height = 0.0!
        Me.Line5.Left = 0.2!
        Me.Line5.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line5.LineWeight = 1.0!
        Me.Line5.Name = "Line5"
        Me.Line5.Top = 6.35!
        Me.Line5.Width = 7.05!
        Me.Line5.X1 = 0.2!
        Me.Line5.X2 = 7.25!
        Me.Line5.Y1 = 6.35!
        Me.Line5.Y2 = 6.35!
        '
        'Line6
        '
        Me.Line6.Height = 0.0!
        Me.Line6.Left = 0.2!
        Me.Line6.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line6.LineWeight = 1.0!
        Me.Line6.Name = "Line6"
        Me.Line6.Top = 6.6!
        Me.Line6.Width = 7.05!
        Me.Line6.X1 = 0.2!
        Me.Line6.X2 = 7.25!
        Me.Line6.Y1 = 6.6!
        Me.Line6.Y2 = 6.6!
        '
        'Line7
        '
        Me.Line7.Height = 0.0!
        Me.Line7.Left = 0.2!
        Me.Line7.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line7.LineWeight = 1.0!
        Me.Line7.Name = "Line7"
        Me.Line7.Top = 6.85!
        Me.Line7.Width = 7.05!
        Me.Line7.X1 = 0.2!
        Me.Line7.X2 = 7.25!
        Me.Line7.Y1 = 6.85!
        Me.Line7.Y2 = 6.85!
        '
        'Line8
        '
        Me.Line8.Height = 0.0!
        Me.Line8.Left = 0.2!
        Me.Line8.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line8.LineWeight = 1.0!
        Me.Line8.Name = "Line8"
        Me.Line8.Top = 7.1!
        Me.Line8.Width = 7.05!
        Me.Line8.X1 = 0.2!
        Me.Line8.X2 = 7.25!
        Me.Line8.Y1 = 7.1!
        Me.Line8.Y2 = 7.1!
        '
        'Line9
        '
        Me.Line9.Height = 0.0!
        Me.Line9.Left = 0.2!
        Me.Line9.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line9.LineWeight = 1.0!
        Me.Line9.Name = "Line9"
        Me.Line9.Top = 7.35!
        Me.Line9.Width = 7.05!
        Me.Line9.X1 = 0.2!
        Me.Line9.X2 = 7.25!
        Me.Line9.Y1 = 7.35!
        Me.Line9.Y2 = 7.35!
        '
        'Line10
        '
        Me.Line10.Height = 0.0!
        Me.Line10.Left = 0.2!
        Me.Line10.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line10.LineWeight = 1.0!
        Me.Line10.Name = "Line10"
        Me.Line10.Top = 7.6!
        Me.Line10.Width = 7.05!
        Me.Line10.X1 = 0.2!
        Me.Line10.X2 = 7.25!
        Me.Line10.Y1 = 7.6!
        Me.Line10.Y2 = 7.6!
        '
        'Line11
        '
        Me.Line11.Height = 0.0!
        Me.Line11.Left = 0.2!
        Me.Line11.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line11.LineWeight = 1.0!
        Me.Line11.Name = "Line11"
        Me.Line11.Top = 7.85!
        Me.Line11.Width = 7.05!
        Me.Line11.X1 = 0.2!
        Me.Line11.X2 = 7.25!
        Me.Line11.Y1 = 7.85!
        Me.Line11.Y2 = 7.85!
        '
        'Line12
        '
        Me.Line12.Height = 0.0!
        Me.Line12.Left = 0.2!
        Me.Line12.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line12.LineWeight = 1.0!
        Me.Line12.Name = "Line12"
        Me.Line12.Top = 8.1!
        Me.Line12.Width = 7.05!
        Me.Line12.X1 = 0.2!
        Me.Line12.X2 = 7.25!
        Me.Line12.Y1 = 8.1!
        Me.Line12.Y2 = 8.1!
        '
        'Line13
        '
        Me.Line13.Height = 0.0!
        Me.Line13.Left = 0.2!
        Me.Line13.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line13.LineWeight = 1.0!
        Me.Line13.Name = "Line13"
        Me.Line13.Top = 8.35!
        Me.Line13.Width = 7.05!
        Me.Line13.X1 = 0.2!
        Me.Line13.X2 = 7.25!
        Me.Line13.Y1 = 8.35!
        Me.Line13.Y2 = 8.35!
        '
        'Line14
        '
        Me.Line14.Height = 0.0!
        Me.Line14.Left = 0.2!
        Me.Line14.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line14.LineWeight = 1.0!
        Me.Line14.Name = "Line14"
        Me.Line14.Top = 8.6!
        Me.Line14.Width = 7.05!
        Me.Line14.X1 = 0.2!
        Me.Line14.X2 = 7.25!
        Me.Line14.Y1 = 8.6!
        Me.Line14.Y2 = 8.6!
        '
        'Line15
        '
        Me.Line15.Height = 0.0!
        Me.Line15.Left = 0.2!
        Me.Line15.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line15.LineWeight = 1.0!
        Me.Line15.Name = "Line15"
        Me.Line15.Top = 8.85!
        Me.Line15.Width = 7.05!
        Me.Line15.X1 = 0.2!
        Me.Line15.X2 = 7.25!
        Me.Line15.Y1 = 8.85!
        Me.Line15.Y2 = 8.85!
        '
        'Line16
        '
        Me.Line16.Height = 0.0!
        Me.Line16.Left = 0.2!
        Me.Line16.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line16.LineWeight = 1.0!
        Me.Line16.Name = "Line16"
        Me.Line16.Top = 9.1!
        Me.Line16.Width = 7.05!
        Me.Line16.X1 = 0.2!
        Me.Line16.X2 = 7.25!
        Me.Line16.Y1 = 9.1!
        Me.Line16.Y2 = 9.1!
        '
        'Line17
        '
        Me.Line17.Height = 0.0!
        Me.Line17.Left = 0.2!
        Me.Line17.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line17.LineWeight = 1.0!
        Me.Line17.Name = "Line17"
        Me.Line17.Top = 9.35!
        Me.Line17.Width = 7.05!
        Me.Line17.X1 = 0.2!
        Me.Line17.X2 = 7.25!
        Me.Line17.Y1 = 9.35!
        Me.Line17.Y2 = 9.35!
        '
        'Line18
        '
        Me.Line18.Height = 0.0!
        Me.Line18.Left = 0.2!
        Me.Line18.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line18.LineWeight = 1.0!
        Me.Line18.Name = "Line18"
        Me.Line18.Top = 9.6!
        Me.Line18.Width = 7.05!
        Me.Line18.X1 = 0.2!
        Me.Line18.X2 = 7.25!
        Me.Line18.Y1 = 9.6!
        Me.Line18.Y2 = 9.6!
        '
        'Line19
        '
        Me.Line19.Height = 0.0!
        Me.Line19.Left = 0.2!
        Me.Line19.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line19.LineWeight = 1.0!
        Me.Line19.Name = "Line19"
        Me.Line19.Top = 9.85!
        Me.Line19.Width = 7.05!
        Me.Line19.X1 = 0.2!
        Me.Line19.X2 = 7.25!
        Me.Line19.Y1 = 9.85!
        Me.Line19.Y2 = 9.85!
        '
        'Line20
        '
        Me.Line20.Height = 0.0!
        Me.Line20.Left = 0.2!
        Me.Line20.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 10.1!
        Me.Line20.Width = 7.05!
        Me.Line20.X1 = 0.2!
        Me.Line20.X2 = 7.25!
        Me.Line20.Y1 = 10.1!
        Me.Line20.Y2 = 10.1!
        '
        'Line21
        '
        Me.Line21.Height = 0.0!
        Me.Line21.Left = 0.2!
        Me.Line21.LineStyle = DataDynamics.ActiveReports.LineStyle.Dot
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 10.35!
        Me.Line21.Width = 7.05!
        Me.Line21.X1 = 0.2!
        Me.Line21.X2 = 7.25!
        Me.Line21.Y1 = 10.35!
        Me.Line21.Y2 = 10.35!
        '
        'PageFooter
        '
        Me.PageFooter.Height = 0.0!
        Me.PageFooter.Name = "PageFooter"
        '
        'txtTitle
        '
        Me.txtTitle.DataField = "TitleStr"
        Me.txtTitle.Height = 0.2992126!
        Me.txtTitle.Left = 0.0!
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Style = "font-family: ＭＳ 明朝; font-size: 18pt; text-align: center; vertical-align: middle"
        Me.txtTitle.Text = "書 類 送 付 の ご 案 内"
        Me.txtTitle.Top = 2.251968!
        Me.txtTitle.Width = 7.448819!
        '
        'RptFsOkurijo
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
        Me.PrintWidth = 7.456694!
        Me.Sections.Add(Me.PageHeader)
        Me.Sections.Add(Me.Detail)
        Me.Sections.Add(Me.PageFooter)
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt; colo" & _
                    "r: Black; font-family: MS UI Gothic; ddo-char-set: 128", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold", "Heading1", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold", "Heading2", "Normal"))
        Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold", "Heading3", "Normal"))
        CType(Me.txtOkurijoMemoStr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TokNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsrNm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsrYubin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsrAddr, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsrTel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsrFax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAnnai, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents TokNm As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtUsrNm As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtUsrYubin As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtUsrAddr As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtUsrTel As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtUsrFax As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label2 As DataDynamics.ActiveReports.Label
    Private WithEvents linMidashi1 As DataDynamics.ActiveReports.Line
    Friend WithEvents linMidashi2 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtDate As DataDynamics.ActiveReports.TextBox
    Friend WithEvents linMidashi3 As DataDynamics.ActiveReports.Line
    Friend WithEvents linMidashi4 As DataDynamics.ActiveReports.Line
    Friend WithEvents txtAnnai As DataDynamics.ActiveReports.TextBox
    Friend WithEvents txtOkurijoMemoStr As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line5 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line6 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line7 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line8 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line9 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line10 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line11 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line12 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line13 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line14 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line15 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line16 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line17 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line18 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line19 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line20 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line21 As DataDynamics.ActiveReports.Line
    Private WithEvents txtTitle As DataDynamics.ActiveReports.TextBox
End Class
