' Prints one invoice from a single header row and its child body rows. The public constructor
' stores the header, and ReportStart fills the heading fields from it. DataInitialize registers
' the field names that FetchData fills. FetchData then supplies one body row per call, stepping
' through _iBodyIdx, and sets the totals for the row according to the tax category. Detail_Format
' uses its own counter to shade every other detail row.
Imports KantanSeikyusho.Common

Partial Public Class RptFsSeikyusho

#Region " メンバ変数 "
    Private _SeiHedRow As DsData.SeikyuHedRow
    ''' <summary>
    ''' Index of the next body row that FetchData reads. It only increases, so a report instance
    ''' prints its rows once.
    ''' </summary>
    Private _iBodyIdx As Integer = 0
    ''' <summary>
    ''' Counts the detail rows already formatted. Only Detail_Format uses it, to alternate the
    ''' background colour.
    ''' </summary>
    Private _iRowCnt As Integer
#End Region

#Region " コンストラクタ "

    ''' <summary>
    ''' Kept private so every instance goes through the public constructor. That constructor sets
    ''' _SeiHedRow before the ReportStart handler reads it.
    ''' </summary>
    Private Sub New()
        InitializeComponent()
        AddHandler Me.ReportStart, AddressOf RptFsSeikyusho_ReportStart
    End Sub

    Public Sub New(ByVal rowSeiHed As DsData.SeikyuHedRow)
        Me.New()
        _SeiHedRow = rowSeiHed
    End Sub

#End Region

#Region "「Detail」 フォーマットイベント"

    Private Sub Detail_Format(ByVal sender As Object, ByVal e As System.EventArgs) Handles Detail.Format
        ' 背景色を1行おきに設定
        If _iRowCnt Mod 2 = 0 Then
            ' _iRowCnt starts at 0, so rows 1, 3, 5 stay transparent and rows 2, 4, 6 get the
            ' alternate colour.
            shpDetailBackColor.BackColor = System.Drawing.Color.Transparent
        Else
            shpDetailBackColor.BackColor = Setting.Instance.BodyColor.AlternateBackColor
        End If
        _iRowCnt = _iRowCnt + 1
    End Sub

    Private Sub RptFsSeikyusho_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.DataInitialize

        'フィールドの追加
        Me.Fields.Add("SeikyuDate")
        Me.Fields.Add("TokNm")
        Me.Fields.Add("SeikyushoAnnaiStr")
        Me.Fields.Add("SeiTitle")
        Me.Fields.Add("Seikin")
        Me.Fields.Add("JishaNm")
        Me.Fields.Add("JishaYubinNo")
        Me.Fields.Add("sJishaAddr")
        Me.Fields.Add("JishaTel")
        Me.Fields.Add("JishaFax")
        Me.Fields.Add("FurikomiStr")
        Me.Fields.Add("NoStr")
        Me.Fields.Add("HinNm")
        Me.Fields.Add("MeiSuu")
        Me.Fields.Add("MeiTani")
        Me.Fields.Add("MeiTanka")
        Me.Fields.Add("MeiKin")
        Me.Fields.Add("ZeiKin")
        Me.Fields.Add("ZeiNukiKin")
        Me.Fields.Add("GokeiKin")

    End Sub

    Private Sub RptFsSeikyusho_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData

        Dim hed As DsData.SeikyuHedRow = Me._SeiHedRow
        Dim body() As DsData.SeikyuBodyRow = Me._SeiHedRow.GetSeikyuBodyRows()

        ' With no body rows, this branch blanks the detail fields once while the index is 0. The
        ' index then becomes 1, so the next call reaches the check below (1 >= 0) and ends the
        ' data. The result is exactly one empty detail row, which still carries the totals.
        If body.Length = 0 And _iBodyIdx = 0 Then
            Me.Fields("NoStr").Value = String.Empty
            Me.Fields("HinNm").Value = String.Empty
            Me.Fields("MeiSuu").Value = String.Empty
            Me.Fields("MeiTani").Value = String.Empty
            Me.Fields("MeiTanka").Value = String.Empty
            Me.Fields("MeiKin").Value = String.Empty

        Else

            If _iBodyIdx >= body.Length Then
                eArgs.EOF = True
                Exit Sub
            End If

            Me.Fields("NoStr").Value = body(_iBodyIdx).NoStr
            Me.Fields("HinNm").Value = body(_iBodyIdx).HinNm

            ' Typed-dataset accessors cannot read a null column, so the null check must come
            ' before MeiSuu is formatted.
            If body(_iBodyIdx).IsMeiSuuNull Then
                Me.Fields("MeiSuu").Value = String.Empty
            Else
                Me.Fields("MeiSuu").Value = body(_iBodyIdx).MeiSuu.ToString(Setting.Instance.FormatStrSuu)
            End If

            Me.Fields("MeiTani").Value = body(_iBodyIdx).MeiTani

            If body(_iBodyIdx).IsMeiTankaNull Then
                Me.Fields("MeiTanka").Value = String.Empty
            Else
                Me.Fields("MeiTanka").Value = body(_iBodyIdx).MeiTanka.ToString(Setting.Instance.FormatStrTanka)
            End If

            If body(_iBodyIdx).IsMeiKinNull Then
                Me.Fields("MeiKin").Value = String.Empty
            Else
                Me.Fields("MeiKin").Value = body(_iBodyIdx).MeiKin.ToString("#,##0")
            End If

        End If

        ' 消費税区分によりフィールドの設定内容を変更
        Select Case hed.ZeiKbn
            Case Constant.ZeiKbn.Nashi.Cd
                ' 非課税(内税・外税区分無し）
                Me.Fields("ZeiNukiKin").Value = hed.ZeiNukiKin.ToString("#,##0")        ' 税抜金額
                Me.Fields("Zeikin").Value = 0               ' 消費税額
                Me.Fields("GokeiKin").Value = hed.ZeiNukiKin.ToString("#,##0")         ' 合計

            ' For tax-inclusive billing, both amount fields show the net amount plus the tax. For
            ' example, 1000 + 100 shows "1,100" in each field, and the tax field stays blank.
            Case Constant.ZeiKbn.Uchi.Cd
                ' 内税の場合(税込み金額を表示し、消費税額は表示しない)
                Me.Fields("ZeiNukiKin").Value = (hed.ZeiNukiKin + hed.ZeiKin).ToString("#,##0")       ' 税抜金額(税込金額)
                Me.Fields("Zeikin").Value = String.Empty                    ' 消費税額
                Me.Fields("GokeiKin").Value = (hed.ZeiNukiKin + hed.ZeiKin).ToString("#,##0")         ' 合計

            Case Constant.ZeiKbn.Soto.Cd
                ' 外税の場合
                Me.Fields("ZeiNukiKin").Value = hed.ZeiNukiKin.ToString("#,##0")        ' 税抜金額
                Me.Fields("Zeikin").Value = hed.ZeiKin.ToString("#,##0")                ' 消費税額
                Me.Fields("GokeiKin").Value = (hed.ZeiNukiKin + hed.ZeiKin).ToString("#,##0")          ' 合計

        End Select

        ' 次の明細行へ
        _iBodyIdx += 1
        ' FetchData runs once per detail row. Leaving EOF false asks the report for another call.
        eArgs.EOF = False

    End Sub

    ''' <summary>
    ''' 見出し部の項目（FetchData で設定しないもの）を設定する
    ''' </summary>
    Private Sub RptFsSeikyusho_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs)
        ' The heading fields are set once per run by the shared helper, not on every fetch.
        Report.ReportTool.SetSeikyushoHeader(Me.Fields, _SeiHedRow)
    End Sub

#End Region

End Class
