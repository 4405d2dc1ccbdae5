' Fills one page of unbound report fields from the billing header row passed to the constructor,
' along with its related Tok and Jisha rows. DataInitialize registers the field names, and
' FetchData then assigns each of them while the engine reports records remaining.
Imports KantanSeikyusho.Report

Public Class RptFsOkurijo

    ''' <summary>
    ''' Holds the single source row for every value FetchData prints; it is set only through the
    ''' public constructor.
    ''' </summary>
    Private _SeiHedRow As DsData.SeikyuHedRow

    Private Sub New()
        ' This call is required by the Data Dynamics Designer.
        InitializeComponent()

    End Sub

    Sub New(ByVal rowSeiHed As DsData.SeikyuHedRow)
        ' Runs the private constructor first so the designer controls exist before the row is
        ' stored.
        Me.New()

        _SeiHedRow = rowSeiHed
    End Sub

#Region " DataInitialize "
    ' フィールドを使用する際はここにフィールド名を追加する
    Private Sub Report_DataInitialize(ByVal sender As Object, ByVal e As System.EventArgs) _
            Handles MyBase.DataInitialize
        ' Each name registered here is a key that FetchData assigns by the same spelling.
        Fields.Add("SeikyuDate")
        Fields.Add("TokNm")
        Fields.Add("UsrNm")
        Fields.Add("UsrYubin")
        Fields.Add("UsrAddr")
        Fields.Add("UsrTel")
        Fields.Add("UsrFax")
        Fields.Add("TitleStr")
        Fields.Add("AnnaiStr")
        Fields.Add("MemoStr")

    End Sub
#End Region

#Region " FetchData "
    Private Sub Report_FetchData(ByVal sender As Object, ByVal eArgs As FetchEventArgs) _
            Handles MyBase.FetchData

        Try
            If eArgs.EOF = False Then
                Fields.Item("SeikyuDate").Value = Format(_SeiHedRow.BunshoDate, "yyyy年MM月dd日")

                Dim rowTok As DsData.TokRow = _SeiHedRow.GetTokRow

                ' When there is no customer row, TokNm is left unset. Otherwise an empty TokKeisho
                ' falls back to 様, so names "A" and "B" give "A", CrLf, "B 様".
                If rowTok Is Nothing = False Then
                    Fields.Item("TokNm").Value = ReportTool.StringConnectCrLf(rowTok.TokNm1, rowTok.TokNm2) _
                            & " " & IIf(String.IsNullOrEmpty(rowTok.TokKeisho), "様", rowTok.TokKeisho)
                End If

                Dim rowJisha As DsData.JishaRow = _SeiHedRow.GetJishaRow

                If rowJisha Is Nothing = False Then
                    Fields.Item("UsrNm").Value = ReportTool.StringConnectCrLf(rowJisha.JishaNm1, rowJisha.JishaNm2)
                    Fields.Item("UsrYubin").Value = "〒" & rowJisha.JishaYubinNo
                    Fields.Item("UsrAddr").Value = ReportTool.StringConnectCrLf(rowJisha.JishaAddr1, rowJisha.JishaAddr2)
                    ' The TEL and FAX labels are added only when a number exists, so a blank
                    ' number never prints as a bare label.
                    If String.IsNullOrEmpty(rowJisha.JishaTel) = False Then
                        Fields.Item("UsrTel").Value = "TEL " & rowJisha.JishaTel
                    End If

                    If String.IsNullOrEmpty(rowJisha.JishaFax) = False Then
                        Fields.Item("UsrFax").Value = "FAX " & rowJisha.JishaFax
                    End If
                End If

                Fields.Item("TitleStr").Value = _SeiHedRow.OkurijoTitleStr
                Fields.Item("AnnaiStr").Value = _SeiHedRow.OkurijoAnnaiStr
                Fields.Item("MemoStr").Value = _SeiHedRow.OkurijoMemoStr
            End If
        Catch ex As Exception
            '最終行に達した時はフェッチするデータがないので例外が返ってくるのでキャッチする
            eArgs.EOF = True
            Throw
        End Try

    End Sub
#End Region

End Class
