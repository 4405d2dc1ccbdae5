' An ActiveReports report that prints address fields for one billing header row: the customer's
' postal code, address, name with honorific and postal barcode, plus the own company's name,
' address, phone and fax. The public constructor stores the row in a field. DataInitialize
' registers the unbound field names, and FetchData reads the customer and company rows linked to
' the header to set those fields.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Public Class RptHgAtena
    ''' <summary>
    ''' This is the only public constructor, so callers outside the class must supply the header row
    ''' that FetchData reads.
    ''' </summary>
    Public Sub New(ByVal rowSeiHed As DsData.SeikyuHedRow)
        MyClass.New()

        _SeiHedRow = rowSeiHed
    End Sub

    Private Sub New()
        MyBase.New()

        '
        ' Windows フォーム デザイナ サポートに必要です。
        '
        InitializeComponent()

    End Sub

    Private _SeiHedRow As DsData.SeikyuHedRow

    Private Sub Report_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart
    End Sub

    Private Sub Report_DataInitialize(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DataInitialize
        ' FetchData writes values into these same names, so a renamed field must be changed in
        ' both places.
        Fields.Add("TokYubin")
        Fields.Add("TokNm")
        Fields.Add("TokAddr")
        Fields.Add("TokAtena")
        Fields.Add("BarCd")
        Fields.Add("SeikyuHagakiAnnaiStr")
        Fields.Add("UsrNm")
        Fields.Add("UsrYubin")
        Fields.Add("UsrAddr")
        Fields.Add("UsrTel")
        Fields.Add("UsrFax")
    End Sub

    Private Sub Report_FetchData(ByVal sender As Object, ByVal eArgs As DataDynamics.ActiveReports.ActiveReport.FetchEventArgs) Handles Me.FetchData
        Try
            If eArgs.EOF = False Then
                Dim rowTok As DsData.TokRow = Me._SeiHedRow.GetTokRow
                ' With no customer row, the customer fields stay empty while the company fields
                ' are still filled below.
                If rowTok IsNot Nothing Then
                    Me.Fields("TokYubin").Value = "〒" & rowTok.TokYubinNo
                    Me.Fields("TokAddr").Value = Report.ReportTool.StringConnectCrLf(rowTok.TokAddr1, rowTok.TokAddr2)
                    Me.Fields("TokNm").Value = Report.ReportTool.StringConnectCrLf(rowTok.TokNm1, rowTok.TokNm2) & " " & rowTok.TokKeisho

                    ' The barcode is built from the postal code and the trimmed, joined address
                    ' lines; a result longer than 20 characters leaves BarCd unset.
                    Dim strBarCd As String = Report.ReportTool.PostBarcode.ConvPostAddrNo(rowTok.TokYubinNo, rowTok.TokAddr1.Trim & rowTok.TokAddr2.Trim)
                    If strBarCd.Length <= 20 Then Me.Fields("BarCd").Value = strBarCd
                End If

                Dim rowJisha As DsData.JishaRow = Me._SeiHedRow.GetJishaRow
                If rowJisha IsNot Nothing Then
                    Me.Fields("SeikyuHagakiAnnaiStr").Value = rowJisha.SeikyuHagakiAnnaiStr
                    Me.Fields("UsrNm").Value = Report.ReportTool.StringConnectCrLf(rowJisha.JishaNm1, rowJisha.JishaNm2)
                    Me.Fields("UsrYubin").Value = "〒" & rowJisha.JishaYubinNo
                    Me.Fields("UsrAddr").Value = Report.ReportTool.StringConnectCrLf(rowJisha.JishaAddr1, rowJisha.JishaAddr2)
                    ' A null or empty phone or fax leaves its field unset, so no bare "TEL " or
                    ' "FAX " prefix prints.
                    If String.IsNullOrEmpty(rowJisha.JishaTel) = False Then Me.Fields("UsrTel").Value = "TEL " & rowJisha.JishaTel
                    If String.IsNullOrEmpty(rowJisha.JishaFax) = False Then Me.Fields("UsrFax").Value = "FAX " & rowJisha.JishaFax
                End If
            End If
        Catch ex As System.Exception
            ' EOF is set before rethrowing so the report does not ask for another record after the
            ' failure.
            eArgs.EOF = True
            Throw
        End Try
    End Sub

End Class
