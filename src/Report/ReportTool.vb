Imports System.Text.RegularExpressions

Namespace Report

    ''' <summary>
    ''' 帳票用の文字列処理
    ''' </summary>
    Public Class ReportTool

        ''' <summary>
        ''' ２行を改行でつなぐ（空の行は詰める）
        ''' </summary>
        Public Shared Function StringConnectCrLf(ByVal str1 As String, ByVal str2 As String) As String
            ' String helpers for the invoice report: joining two-line fields, padding two lines to
            ' the same Shift_JIS width, filling the header fields of an ActiveReports field
            ' collection from the invoice header, customer and company rows, and building the
            ' address part of the Japan Post customer barcode. SetSeikyushoHeader joins the
            ' customer and company names and the company address with StringConnectCrLf, padding
            ' the company lines with SpacePadding first. PostBarcode does not depend on the other
            ' members.
            If String.IsNullOrEmpty(str1) Then Return If(str2, String.Empty)
            ' Examples: an empty first line and B give B, A and Nothing give A, and A and B give
            ' A, a line break, then B.
            If String.IsNullOrEmpty(str2) Then Return str1
            Return str1 & vbCrLf & str2
        End Function

        ''' <summary>
        ''' 短い方の行を空白で埋めて２行の幅（Shift_JIS のバイト数）をそろえる。片方が空なら何もしない。
        ''' </summary>
        Public Shared Sub SpacePadding(ByRef str1 As String, ByRef str2 As String)
            If String.IsNullOrEmpty(str1) OrElse String.IsNullOrEmpty(str2) Then Return
            Dim sjis = Common.Constant.Enc.ShiftJis
            Dim diff = sjis.GetByteCount(str1) - sjis.GetByteCount(str2)
            ' A full-width space takes 2 bytes and a half-width space 1 in Shift_JIS, e.g. 5 bytes
            ' against 10 gives diff -5, so two full-width spaces and one half-width space go onto
            ' str1.
            Dim pad = New String("　"c, Math.Abs(diff) \ 2) & If(Math.Abs(diff) Mod 2 = 1, " ", "")
            If diff > 0 Then str2 &= pad Else str1 &= pad
        End Sub

        ''' <summary>
        ''' 請求書の見出し部の項目（FetchData で設定しないもの）を請求ヘッダー・得意先・自社から設定する
        ''' </summary>
        Public Shared Sub SetSeikyushoHeader(ByVal fields As DataDynamics.ActiveReports.FieldCollection, ByVal rowSeiHed As DsData.SeikyuHedRow)
            With rowSeiHed
                fields("SeikyuDate").Value = .BunshoDate
                fields("SeikyushoAnnaiStr").Value = .AnnaiStr
                If Not String.IsNullOrEmpty(.Kenmei) Then fields("SeiTitle").Value = "件名　" & .Kenmei
                ' When ZeiKbn equals ZeiKbn.Nashi.Cd the amount is ZeiNukiKin alone; otherwise
                ' ZeiKin is added.
                fields("Seikin").Value = If(.ZeiKbn = Common.Constant.ZeiKbn.Nashi.Cd, .ZeiNukiKin, .ZeiNukiKin + .ZeiKin)
                Dim rowTok As DsData.TokRow = .GetTokRow()
                If rowTok IsNot Nothing Then
                    fields("TokNm").Value = StringConnectCrLf(rowTok.TokNm1, rowTok.TokNm2) _
                        & " " & If(String.IsNullOrEmpty(rowTok.TokKeisho), "様", rowTok.TokKeisho)
                End If
                Dim rowJisha As DsData.JishaRow = .GetJishaRow()
                If rowJisha IsNot Nothing Then
                    Dim JishaNm1 As String = rowJisha.JishaNm1
                    Dim JishaNm2 As String = rowJisha.JishaNm2
                    SpacePadding(JishaNm1, JishaNm2)
                    fields("JishaNm").Value = StringConnectCrLf(JishaNm1, JishaNm2)
                    If Not String.IsNullOrEmpty(rowJisha.JishaYubinNo) Then fields("JishaYubinNo").Value = "〒" & rowJisha.JishaYubinNo
                    Dim JishaAddr1 As String = rowJisha.JishaAddr1
                    Dim JishaAddr2 As String = rowJisha.JishaAddr2
                    SpacePadding(JishaAddr1, JishaAddr2)
                    fields("sJishaAddr").Value = StringConnectCrLf(JishaAddr1, JishaAddr2)
                    If Not String.IsNullOrEmpty(rowJisha.JishaTel) Then fields("JishaTel").Value = "TEL " & rowJisha.JishaTel
                    If Not String.IsNullOrEmpty(rowJisha.JishaFax) Then fields("JishaFax").Value = "FAX " & rowJisha.JishaFax
                    fields("FurikomiStr").Value = rowJisha.FurikomiStr
                End If
            End With
        End Sub

        ''' <summary>
        ''' 日本郵便のカスタマバーコード
        ''' </summary>
        Public Class PostBarcode

            ''' <summary>
            ''' Each numeral's index in this string is its digit value.
            ''' </summary>
            Private Const KANSUJI As String = "〇一二三四五六七八九"

            ''' <summary>
            ''' バーコードの情報（郵便番号７けた＋住所表示番号）を作る。住所表示番号は日本郵便の抜き出しのルールによる：
            ''' 英字は大文字に、「&amp;」「/」「・」「.」は取り除き、「丁目」「丁」「番地」「番」「号」「地割」「線」「の」「ノ」の前の
            ''' 漢数字は算用数字にし、階数の「F」は取り除く。算用数字、ハイフン、連続しない英字１文字を抜き出し、その前の
            ''' 他の文字はハイフン１文字に置き換え、続くハイフンは１つに、先頭のハイフンは取り除き、英字の前後のハイフンも
            ''' 取り除く。例：100-0013「千代田区霞が関1丁目3番2号 郵便プラザ503室」→「10000131-3-2-503」
            ''' </summary>
            Public Shared Function ConvPostAddrNo(ByVal yubinNo As String, ByVal addr As String) As String
                ' Keeps digits only, after full-width conversion, e.g. １００－００１３ gives 1000013.
                Dim zip As String = Regex.Replace(ToHalfWidth(yubinNo), "[^0-9]", "")
                Dim s As String = ToHalfWidth(addr).ToUpperInvariant()
                s = Regex.Replace(s, "[&/・･.]", "")
                ' Only kanji numerals directly before one of these counters become digits, e.g.
                ' 三丁目 gives 3丁目 while 三田 stays as it is.
                s = Regex.Replace(s, "([〇一二三四五六七八九十百千]+)(丁目|丁|番地|番|号|地割|線|の|ノ)",
                                  Function(m) KansujiToNumber(m.Groups(1).Value) & m.Groups(2).Value)
                ' An F after a digit turns into a space, a skipped character that later becomes a
                ' separating hyphen, e.g. 5F becomes 5 followed by a space.
                s = Regex.Replace(s, "([0-9])F", "$1 ")

                Dim sb As New System.Text.StringBuilder()
                ' True once a character has been skipped since the last kept one, so each run of
                ' skipped characters adds just one hyphen, placed before the next kept character.
                Dim other As Boolean = False
                For i As Integer = 0 To s.Length - 1
                    Dim c As Char = s(i)
                    Dim isLetter As Boolean = c >= "A"c AndAlso c <= "Z"c
                    ' A letter is kept only when neither neighbour is A to Z, e.g. the A in 3A5 is
                    ' kept but no letter of ABC is.
                    Dim isSingleLetter As Boolean = isLetter AndAlso Not (i > 0 AndAlso s(i - 1) >= "A"c AndAlso s(i - 1) <= "Z"c) _
                                               AndAlso Not (i < s.Length - 1 AndAlso s(i + 1) >= "A"c AndAlso s(i + 1) <= "Z"c)
                    If c >= "0"c AndAlso c <= "9"c OrElse c = "-"c OrElse isSingleLetter Then
                        If other Then sb.Append("-"c)
                        sb.Append(c)
                        other = False
                    Else
                        other = True
                    End If
                Next
                ' For the sample address the loop builds -1-3-2-503; repeated hyphens collapse and
                ' the leading one is trimmed, giving 1-3-2-503.
                Dim no As String = Regex.Replace(sb.ToString(), "-{2,}", "-").TrimStart("-"c)
                ' Hyphens next to a letter are dropped, e.g. 3-A-5 becomes 3A5.
                no = Regex.Replace(no, "-?([A-Z])-?", "$1")
                Return zip & no
            End Function

            ''' <summary>全角の英数字・記号を半角に</summary>
            Private Shared Function ToHalfWidth(ByVal str As String) As String
                Dim chars As Char() = If(str, String.Empty).ToCharArray()
                For i As Integer = 0 To chars.Length - 1
                    ' Subtracting 0xFEE0 maps U+FF01 to U+FF5E onto ASCII ! to ~, e.g. Ａ (U+FF21)
                    ' becomes A; the full-width space is outside this range and stays.
                    If chars(i) >= ChrW(&HFF01) AndAlso chars(i) <= ChrW(&HFF5E) Then chars(i) = ChrW(AscW(chars(i)) - &HFEE0)
                Next
                Return New String(chars)
            End Function

            ''' <summary>漢数字を算用数字に（例：二十五→25、百二→102、一〇五→105）</summary>
            Private Shared Function KansujiToNumber(ByVal str As String) As String
                ' The input comes from the regex match, so any non-digit is 十, 百 or 千. Digits
                ' build cur place by place, and each of those three multiplies cur, or 1 when cur
                ' is 0, into total; e.g. 二十五 adds 20 and then leaves cur 5, giving 25, and 一〇五
                ' leaves cur 105.
                Dim total As Integer = 0
                Dim cur As Integer = 0
                For Each c As Char In str
                    Dim n As Integer = KANSUJI.IndexOf(c)
                    If n >= 0 Then
                        cur = cur * 10 + n
                    Else
                        total += If(cur = 0, 1, cur) * If(c = "十"c, 10, If(c = "百"c, 100, 1000))
                        cur = 0
                    End If
                Next
                Return (total + cur).ToString()
            End Function

        End Class

    End Class

End Namespace
