' Fills a report's unbound fields from one invoice header row given at construction. The
' DataInitialize handler registers the field names. The ReportStart handler then sets their values
' from the header's customer row (postal code, address, name with honorific) and company row
' (name, postal code, address, phone, fax). Nothing is read per record.
Imports KantanSeikyusho.DsData

Public Class RptFsAtena

    ''' <summary>
    ''' Private, so callers must use the overload that supplies the header row.
    ''' </summary>
    Private Sub New()
        MyBase.New()

        'この呼び出しは、Visual Basic のデザイナーで必要です。
        InitializeComponent()

        '初期化を InitializeComponent() 呼び出しの後で追加します。

    End Sub
    ''' <summary>
    ''' Set once by the public constructor and read only by ReportStart.
    ''' </summary>
    Private _SeiHedRow As SeikyuHedRow

    Public Sub New(ByVal rowSeiHed As SeikyuHedRow)
        Me.New()
        _SeiHedRow = rowSeiHed
    End Sub

#Region " レポート処理の際に使用される項目 "

    Private Sub RptFsAtena_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ReportStart
        With _SeiHedRow
            ' Either related row may be Nothing, and its whole group of fields is then left unset.
            Dim rowTok As TokRow = _SeiHedRow.GetTokRow()
            Dim rowJisha As JishaRow = _SeiHedRow.GetJishaRow()
            If Not (rowTok Is Nothing) Then
                Me.Fields("TokYubinNo").Value = "〒" & rowTok.TokYubinNo
                Me.Fields("TokAddr").Value = Report.ReportTool.StringConnectCrLf( _
                    rowTok.TokAddr1, rowTok.TokAddr2)
                ' The two name lines are joined, then a space and the honorific are appended,
                ' falling back to "様" when TokKeisho is null or empty.
                Me.Fields("TokNm").Value = _
                    Report.ReportTool.StringConnectCrLf(rowTok.TokNm1, rowTok.TokNm2) & " " & CStr(IIf(String.IsNullOrEmpty(rowTok.TokKeisho), "様", rowTok.TokKeisho))
            End If
            If Not (rowJisha Is Nothing) Then
                Dim JishaNm1 As String = rowJisha.JishaNm1
                Dim JishaNm2 As String = rowJisha.JishaNm2
                ' Both name lines go through SpacePadding before joining; the address lines below
                ' get the same treatment.
                Report.ReportTool.SpacePadding(JishaNm1, JishaNm2)
                Me.Fields("JishaNm").Value = Report.ReportTool.StringConnectCrLf(JishaNm1, JishaNm2)
                ' The postal code, phone and fax fields are set only when the source is non-empty,
                ' so no bare "〒", "TEL " or "FAX " prefix appears.
                If Not String.IsNullOrEmpty(rowJisha.JishaYubinNo) Then Me.Fields("JishaYubinNo").Value = "〒" & rowJisha.JishaYubinNo
                Dim JishaAddr1 As String = rowJisha.JishaAddr1
                Dim JishaAddr2 As String = rowJisha.JishaAddr2
                Report.ReportTool.SpacePadding(JishaAddr1, JishaAddr2)
                Me.Fields("sJishaAddr").Value = Report.ReportTool.StringConnectCrLf(JishaAddr1, JishaAddr2)
                If Not String.IsNullOrEmpty(rowJisha.JishaTel) Then Me.Fields("JishaTel").Value = "TEL " & rowJisha.JishaTel
                If Not String.IsNullOrEmpty(rowJisha.JishaFax) Then Me.Fields("JishaFax").Value = "FAX " & rowJisha.JishaFax
            End If
        End With
    End Sub

    Private Sub RptFsAtena_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.DataInitialize
        ' These names must match the keys used in ReportStart.
        Me.Fields.Add("TokNm")
        Me.Fields.Add("TokYubinNo")
        Me.Fields.Add("TokAddr")
        Me.Fields.Add("JishaNm")
        Me.Fields.Add("JishaYubinNo")
        Me.Fields.Add("sJishaAddr")
        Me.Fields.Add("JishaTel")
        Me.Fields.Add("JishaFax")
    End Sub

    ''' <summary>
    ''' Left empty; all values come from ReportStart.
    ''' </summary>
    Private Sub RptFsAtena_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles MyBase.FetchData
    End Sub

#End Region

End Class
