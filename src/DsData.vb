Partial Public Class DsData

    Partial Public Class JishaDataTable

        ''' <summary>既定の自社(DefaultFlg)の JishaCd を返す。既定がなければ -1</summary>
        Public Function FindDefaultJishaCd() As Integer
            ' Adds a lookup of the default company code; Select skips deleted rows, and when
            ' several rows are flagged, the first one returned wins.
            Dim rows() As DataRow = Me.Select("DefaultFlg = True")
            If rows.Length = 0 Then Return -1
            Return CType(rows(0), JishaRow).JishaCd
        End Function

    End Class

End Class
