''' <summary>
''' Fills an ActiveReports invoice layout from one SeikyuHedRow and its SeikyuBodyRow children
''' through unbound fields. The constructor keeps the header row, DataInitialize declares the field
''' names, and FetchData then runs once per detail line: it copies the body row at _iBodyIdx into
''' the detail fields and recomputes the tax and total fields from the header each time, until it
''' sets EOF. Detail_Format shades every second printed line, and Report_ReportStart passes the
''' fields and header row to Report.ReportTool.SetSeikyushoHeader.
''' </summary>
Public Class RptHgSeikyusho
    Private _SeiHedRow As DsData.SeikyuHedRow
    ''' <summary>
    ''' Counts FetchData calls; it is both the position in the body rows and the mark that the blank
    ''' placeholder row has already been sent.
    ''' </summary>
    Dim _iBodyIdx As Integer = 0

    ' 呼び出しもとで必ずこのコンストラクタが呼ばれるようにしておく
    Public Sub New(ByVal rowSeiHed As DsData.SeikyuHedRow)

        ' Runs the parameterless constructor first, then keeps the header row that FetchData and
        ' Report_ReportStart read.
        Me.New()
        _SeiHedRow = rowSeiHed

    End Sub

#Region "イベントプロシージャ"

    ''' <summary>
    ''' Declares the unbound fields before any FetchData call, so the names written there must match
    ''' the ones added here.
    ''' </summary>
    Private Sub RptHgSeikyusho_DataInitialize(ByVal sender As Object, _
                    ByVal e As System.EventArgs) Handles Me.DataInitialize

        ' 見出し部にデータを渡す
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
        ' 明細部データ
        Me.Fields.Add("NoStr")
        Me.Fields.Add("HinNm")
        Me.Fields.Add("MeiSuu")
        Me.Fields.Add("MeiTani")
        Me.Fields.Add("MeiTanka")
        Me.Fields.Add("MeiKin")
        ' 計データ
        Me.Fields.Add("ZeiKin")
        Me.Fields.Add("ZeiNukiKin")
        Me.Fields.Add("GokeiKin")

    End Sub

    Private Sub RptHgSeikyusho_FetchData(ByVal sender As Object, _
                                ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) _
                    Handles Me.FetchData

        With _SeiHedRow

            ' 明細部にデータを渡す
            Dim rowBodys As DsData.SeikyuBodyRow() = _SeiHedRow.GetSeikyuBodyRows
            ' Each number is read into this Decimal and formatted to a string before it is placed
            ' in a field.
            Dim dVal As Decimal
            ' 明細データがない場合、nullを渡そうとするとエラーになるため対策
            If rowBodys.Length = 0 And _iBodyIdx = 0 Then
                ' nullだとエラーになるので空文字を渡す。
                Me.Fields("NoStr").Value = String.Empty
                Me.Fields("HinNm").Value = String.Empty
                Me.Fields("MeiSuu").Value = String.Empty
                Me.Fields("MeiTani").Value = String.Empty
                Me.Fields("MeiTanka").Value = String.Empty
                Me.Fields("MeiKin").Value = String.Empty
            Else
                ' With no body rows, the first call prints one blank line and raises _iBodyIdx to
                ' 1; the second call gets here with 1 >= 0 and ends the data, so exactly one
                ' detail line is printed.
                If _iBodyIdx >= rowBodys.Length Then
                    eArgs.EOF = True
                    Exit Sub
                End If
                Me.Fields("NoStr").Value = rowBodys(_iBodyIdx).NoStr
                Me.Fields("HinNm").Value = rowBodys(_iBodyIdx).HinNm
                If rowBodys(_iBodyIdx).IsMeiSuuNull = True Then
                    Me.Fields("MeiSuu").Value = String.Empty
                Else
                    dVal = rowBodys(_iBodyIdx).MeiSuu
                    ' A null quantity, unit price or amount stays an empty string, and any other
                    ' value is formatted.
                    Me.Fields("MeiSuu").Value = dVal.ToString(Setting.Instance.FormatStrSuu)
                End If
                Me.Fields("MeiTani").Value = rowBodys(_iBodyIdx).MeiTani
                If rowBodys(_iBodyIdx).IsMeiTankaNull = True Then
                    Me.Fields("MeiTanka").Value = String.Empty
                Else
                    dVal = rowBodys(_iBodyIdx).MeiTanka
                    Me.Fields("MeiTanka").Value = dVal.ToString(Setting.Instance.FormatStrTanka)
                End If
                If rowBodys(_iBodyIdx).IsMeiKinNull = True Then
                    Me.Fields("MeiKin").Value = String.Empty
                Else
                    dVal = rowBodys(_iBodyIdx).MeiKin
                    ' The amount has no decimals and uses digit grouping, e.g. 1234567.8 prints as
                    ' "1,234,568".
                    Me.Fields("MeiKin").Value = dVal.ToString("#,##0")
                End If
            End If
            ' With ZeiNukiKin 1000 and ZeiKin 100: Nashi gives 1,000 / 0 / 1,000, Uchi gives 1,100
            ' / blank / 1,100, and Soto gives 1,000 / 100 / 1,100. Any other code leaves these
            ' fields as they were.
            Select Case .ZeiKbn
                Case Common.Constant.ZeiKbn.Nashi.Cd
                    dVal = .ZeiNukiKin
                    Me.Fields("ZeiNukiKin").Value = dVal.ToString("#,##0")
                    Me.Fields("Zeikin").Value = 0

                    dVal = .ZeiNukiKin
                    Me.Fields("GokeiKin").Value = dVal.ToString("#,##0")
                Case Common.Constant.ZeiKbn.Uchi.Cd
                    dVal = .ZeiNukiKin + .ZeiKin
                    Me.Fields("ZeiNukiKin").Value = dVal.ToString("#,##0")
                    Me.Fields("Zeikin").Value = String.Empty

                    dVal = .ZeiNukiKin + .ZeiKin
                    Me.Fields("GokeiKin").Value = dVal.ToString("#,##0")
                Case Common.Constant.ZeiKbn.Soto.Cd
                    dVal = .ZeiNukiKin
                    Me.Fields("ZeiNukiKin").Value = dVal.ToString("#,##0")
                    dVal = .ZeiKin
                    Me.Fields("Zeikin").Value = dVal.ToString("#,##0")

                    dVal = .ZeiNukiKin + .ZeiKin
                    Me.Fields("GokeiKin").Value = dVal.ToString("#,##0")
            End Select
        End With

        ' Moves to the next body row; EOF False makes ActiveReports call FetchData again.
        _iBodyIdx += 1
        eArgs.EOF = False

    End Sub

    ' スタイル適用（行ごとの色付け）
    Dim _iRowCnt As Integer
    Private Sub Detail_Format(ByVal sender As Object, _
                    ByVal e As System.EventArgs) Handles Detail.Format

        ' _iRowCnt starts at 0, so the first line is transparent, the second uses
        ' AlternateBackColor, and so on in turn.
        If _iRowCnt Mod 2 = 0 Then
            Me.shpDetailBackColor.BackColor = System.Drawing.Color.Transparent
        Else
            Me.shpDetailBackColor.BackColor = Setting.Instance.BodyColor.AlternateBackColor
        End If

        _iRowCnt += 1

    End Sub

    ''' <summary>
    ''' 見出し部の項目（FetchData で設定しないもの）を設定する
    ''' </summary>
    Private Sub Report_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Gives the shared tool the same Fields collection and header row, so it fills header
        ' values that FetchData leaves alone.
        Report.ReportTool.SetSeikyushoHeader(Me.Fields, _SeiHedRow)
    End Sub

#End Region

End Class
