Namespace Common.Tool

''' <summary>
''' 文字ツールクラス
''' </summary>
Public Class Character

    ''' <summary>かな検索の行(既定値の All は全件)</summary>
    Public Enum KanaSearchType
        ''' <summary>
        ''' Builds DataTable.Select filter expressions that pick rows whose given column starts with
        ''' a kana from one row of the syllabary or, for Other, with a character outside every row.
        ''' Each KanaSearchType value is used directly as an index into KanaRows, so the enum
        ''' members and the array entries must stay in the same order, with index 0 left empty for
        ''' All.
        ''' </summary>
        All = 0
        A
        Ka
        Sa
        Ta
        Na
        Ha
        Ma
        Ya
        Ra
        Wa
        Other
    End Enum

    ''' <summary>検索条件の書式</summary>
    Public Enum KanaSearchDataType
        DataTable
    End Enum

    ''' <summary>行ごとの頭文字(ひらがな・半角カナ。全角カタカナはひらがなから作る)</summary>
    Private Shared ReadOnly KanaRows() As String = { _
        "", _
        "あいうえおぁぃぅぇぉゔｱｲｳｴｵｧｨｩｪｫ", _
        "かきくけこがぎぐげごゕゖｶｷｸｹｺ", _
        "さしすせそざじずぜぞｻｼｽｾｿ", _
        "たちつてとだぢづでどっﾀﾁﾂﾃﾄｯ", _
        "なにぬねのﾅﾆﾇﾈﾉ", _
        "はひふへほばびぶべぼぱぴぷぺぽﾊﾋﾌﾍﾎ", _
        "まみむめもﾏﾐﾑﾒﾓ", _
        "やゆよゃゅょﾔﾕﾖｬｭｮ", _
        "らりるれろﾗﾘﾙﾚﾛ", _
        "わゐゑをんゎヷヸヹヺﾜｦﾝ"}

    ''' <summary>
    ''' 指定列の頭文字がかなの行に当たる行を選ぶ DataTable.Select 用の条件
    ''' </summary>
    Public Shared Function KanaSearchFilterString(ByVal columnName As String, ByVal searchType As KanaSearchType, ByVal dataType As KanaSearchDataType) As String
        If searchType = KanaSearchType.All Then
            Return String.Empty
        End If
        Dim chars As String
        If searchType = KanaSearchType.Other Then
            chars = String.Join("", KanaRows)
        Else
            chars = KanaRows(searchType)
        End If
        Dim list As New List(Of String)
        For Each c As Char In chars
            list.Add("'" & c & "'")
            ' Hiragana from ぁ to ゖ plus 0x60 gives the matching full-width katakana, e.g. か
            ' (U+304B) becomes カ (U+30AB), so both scripts match.
            If c >= "ぁ"c AndAlso c <= "ゖ"c Then
                list.Add("'" & ChrW(AscW(c) + &H60) & "'")
            End If
        Next
        ' ISNULL and the appended space turn a null or empty value into a space, which no list
        ' holds, so such rows fall under Other.
        Dim filter As String = String.Format("SUBSTRING(ISNULL({0}, '') + ' ', 1, 1) IN ({1})", columnName, String.Join(",", list))
        If searchType = KanaSearchType.Other Then
            Return "NOT " & filter
        End If
        Return filter
    End Function

End Class
End Namespace
