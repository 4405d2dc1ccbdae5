'------------------------------------------------------------------------------
' 型指定されたデータセット DsData (スキーマ: DsData.xsd)
' テーブル・主キー・リレーション(外部キー制約なし)は DsData.xsd と同じ定義をコードで作成する。
'------------------------------------------------------------------------------

Partial Public Class DsData
    Inherits Global.System.Data.DataSet

    Private tableTok As TokDataTable
    Private tableJisha As JishaDataTable
    Private tableSeikyuHed As SeikyuHedDataTable
    Private tableSeikyuBody As SeikyuBodyDataTable

    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Me.EndInit()
    End Sub

    Public ReadOnly Property Tok() As TokDataTable
        Get
            Return Me.tableTok
        End Get
    End Property

    Public ReadOnly Property Jisha() As JishaDataTable
        Get
            Return Me.tableJisha
        End Get
    End Property

    Public ReadOnly Property SeikyuHed() As SeikyuHedDataTable
        Get
            Return Me.tableSeikyuHed
        End Get
    End Property

    Public ReadOnly Property SeikyuBody() As SeikyuBodyDataTable
        Get
            Return Me.tableSeikyuBody
        End Get
    End Property

    Private Sub InitClass()
        Me.DataSetName = "DsData"
        Me.Namespace = "http://tempuri.org/DsData.xsd"
        Me.tableTok = New TokDataTable()
        Me.tableJisha = New JishaDataTable()
        Me.tableSeikyuHed = New SeikyuHedDataTable()
        Me.tableSeikyuBody = New SeikyuBodyDataTable()
        Me.Tables.Add(Me.tableTok)
        Me.Tables.Add(Me.tableJisha)
        Me.Tables.Add(Me.tableSeikyuHed)
        Me.Tables.Add(Me.tableSeikyuBody)
        ' createConstraints:=False (未保存行の TokCd/JishaCd = -1 を許すため)
        Me.Relations.Add(New DataRelation("Tok_SeikyuHed", _
            New DataColumn() {Me.tableTok.Columns("TokCd")}, _
            New DataColumn() {Me.tableSeikyuHed.Columns("TokCd")}, False))
        Me.Relations.Add(New DataRelation("Jisha_SeikyuHed", _
            New DataColumn() {Me.tableJisha.Columns("JishaCd")}, _
            New DataColumn() {Me.tableSeikyuHed.Columns("JishaCd")}, False))
        Me.Relations.Add(New DataRelation("SeikyuHed_SeikyuBody", _
            New DataColumn() {Me.tableSeikyuHed.Columns("BunshoKbn"), Me.tableSeikyuHed.Columns("BunshoCd")}, _
            New DataColumn() {Me.tableSeikyuBody.Columns("BunshoKbn"), Me.tableSeikyuBody.Columns("BunshoCd")}, False))
    End Sub

    ''' <summary>列を追加し、keys の列を主キー(Constraint1)にする</summary>
    Private Shared Sub InitTable(ByVal table As DataTable, ByVal keys As String(), ByVal ParamArray columns As Object())
        For i As Integer = 0 To columns.Length - 1 Step 2
            table.Columns.Add(CStr(columns(i)), CType(columns(i + 1), Type))
        Next
        Dim pk(keys.Length - 1) As DataColumn
        For i As Integer = 0 To keys.Length - 1
            pk(i) = table.Columns(keys(i))
        Next
        table.Constraints.Add(New UniqueConstraint("Constraint1", pk, True))
    End Sub

    ''' <summary>文字列列の値 (DBNull は String.Empty: nullValue="_empty")</summary>
    Private Shared Function NullToEmpty(ByVal value As Object) As String
        If IsDBNull(value) Then Return String.Empty
        Return CStr(value)
    End Function

#Region "Tok"
    Partial Public Class TokDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Tok")
            InitTable(Me, New String() {"TokCd"}, _
                "TokCd", GetType(Integer), "TokKana", GetType(String), "TokNm1", GetType(String), _
                "TokNm2", GetType(String), "TokYubinNo", GetType(String), "TokAddr1", GetType(String), _
                "TokAddr2", GetType(String), "TokKeisho", GetType(String), "ZeiKbn", GetType(Integer), _
                "ZeiMarumeKbn", GetType(Integer), "KinMarumeKbn", GetType(Integer), "PrnTypeKbn", GetType(Integer))
        End Sub

        Public Function NewTokRow() As TokRow
            Return CType(Me.NewRow(), TokRow)
        End Function

        Public Sub AddTokRow(ByVal row As TokRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByTokCd(ByVal TokCd As Integer) As TokRow
            Return CType(Me.Rows.Find(New Object() {TokCd}), TokRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New TokRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(TokRow)
        End Function
    End Class

    Partial Public Class TokRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property TokCd() As Integer
            Get
                Return CType(Me("TokCd"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TokCd") = value
            End Set
        End Property

        Public Property TokKana() As String
            Get
                Return NullToEmpty(Me("TokKana"))
            End Get
            Set(ByVal value As String)
                Me("TokKana") = value
            End Set
        End Property

        Public Property TokNm1() As String
            Get
                Return NullToEmpty(Me("TokNm1"))
            End Get
            Set(ByVal value As String)
                Me("TokNm1") = value
            End Set
        End Property

        Public Property TokNm2() As String
            Get
                Return NullToEmpty(Me("TokNm2"))
            End Get
            Set(ByVal value As String)
                Me("TokNm2") = value
            End Set
        End Property

        Public Property TokYubinNo() As String
            Get
                Return NullToEmpty(Me("TokYubinNo"))
            End Get
            Set(ByVal value As String)
                Me("TokYubinNo") = value
            End Set
        End Property

        Public Property TokAddr1() As String
            Get
                Return NullToEmpty(Me("TokAddr1"))
            End Get
            Set(ByVal value As String)
                Me("TokAddr1") = value
            End Set
        End Property

        Public Property TokAddr2() As String
            Get
                Return NullToEmpty(Me("TokAddr2"))
            End Get
            Set(ByVal value As String)
                Me("TokAddr2") = value
            End Set
        End Property

        Public Property TokKeisho() As String
            Get
                Return NullToEmpty(Me("TokKeisho"))
            End Get
            Set(ByVal value As String)
                Me("TokKeisho") = value
            End Set
        End Property

        Public Property ZeiKbn() As Integer
            Get
                Return CType(Me("ZeiKbn"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ZeiKbn") = value
            End Set
        End Property

        Public Property ZeiMarumeKbn() As Integer
            Get
                Return CType(Me("ZeiMarumeKbn"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ZeiMarumeKbn") = value
            End Set
        End Property

        Public Property KinMarumeKbn() As Integer
            Get
                Return CType(Me("KinMarumeKbn"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("KinMarumeKbn") = value
            End Set
        End Property

        Public Property PrnTypeKbn() As Integer
            Get
                Return CType(Me("PrnTypeKbn"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PrnTypeKbn") = value
            End Set
        End Property

        Public Function GetSeikyuHedRows() As SeikyuHedRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("Tok_SeikyuHed")), SeikyuHedRow())
        End Function
    End Class
#End Region

#Region "Jisha"
    Partial Public Class JishaDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("Jisha")
            InitTable(Me, New String() {"JishaCd"}, _
                "JishaCd", GetType(Integer), "DefaultFlg", GetType(Boolean), "JishaNm1", GetType(String), _
                "JishaNm2", GetType(String), "JishaYubinNo", GetType(String), "JishaAddr1", GetType(String), _
                "JishaAddr2", GetType(String), "JishaTel", GetType(String), "JishaFax", GetType(String), _
                "FurikomiStr", GetType(String), "SeikyuHagakiAnnaiStr", GetType(String))
        End Sub

        Public Function NewJishaRow() As JishaRow
            Return CType(Me.NewRow(), JishaRow)
        End Function

        Public Sub AddJishaRow(ByVal row As JishaRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByJishaCd(ByVal JishaCd As Integer) As JishaRow
            Return CType(Me.Rows.Find(New Object() {JishaCd}), JishaRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New JishaRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(JishaRow)
        End Function
    End Class

    Partial Public Class JishaRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property JishaCd() As Integer
            Get
                Return CType(Me("JishaCd"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("JishaCd") = value
            End Set
        End Property

        Public Property DefaultFlg() As Boolean
            Get
                Return CType(Me("DefaultFlg"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DefaultFlg") = value
            End Set
        End Property

        Public Property JishaNm1() As String
            Get
                Return NullToEmpty(Me("JishaNm1"))
            End Get
            Set(ByVal value As String)
                Me("JishaNm1") = value
            End Set
        End Property

        Public Property JishaNm2() As String
            Get
                Return NullToEmpty(Me("JishaNm2"))
            End Get
            Set(ByVal value As String)
                Me("JishaNm2") = value
            End Set
        End Property

        Public Property JishaYubinNo() As String
            Get
                Return NullToEmpty(Me("JishaYubinNo"))
            End Get
            Set(ByVal value As String)
                Me("JishaYubinNo") = value
            End Set
        End Property

        Public Property JishaAddr1() As String
            Get
                Return NullToEmpty(Me("JishaAddr1"))
            End Get
            Set(ByVal value As String)
                Me("JishaAddr1") = value
            End Set
        End Property

        Public Property JishaAddr2() As String
            Get
                Return NullToEmpty(Me("JishaAddr2"))
            End Get
            Set(ByVal value As String)
                Me("JishaAddr2") = value
            End Set
        End Property

        Public Property JishaTel() As String
            Get
                Return NullToEmpty(Me("JishaTel"))
            End Get
            Set(ByVal value As String)
                Me("JishaTel") = value
            End Set
        End Property

        Public Property JishaFax() As String
            Get
                Return NullToEmpty(Me("JishaFax"))
            End Get
            Set(ByVal value As String)
                Me("JishaFax") = value
            End Set
        End Property

        Public Property FurikomiStr() As String
            Get
                Return NullToEmpty(Me("FurikomiStr"))
            End Get
            Set(ByVal value As String)
                Me("FurikomiStr") = value
            End Set
        End Property

        Public Property SeikyuHagakiAnnaiStr() As String
            Get
                Return NullToEmpty(Me("SeikyuHagakiAnnaiStr"))
            End Get
            Set(ByVal value As String)
                Me("SeikyuHagakiAnnaiStr") = value
            End Set
        End Property
    End Class
#End Region

#Region "SeikyuHed"
    Partial Public Class SeikyuHedDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("SeikyuHed")
            InitTable(Me, New String() {"BunshoKbn", "BunshoCd"}, _
                "BunshoKbn", GetType(Integer), "BunshoCd", GetType(Integer), "BunshoDate", GetType(Date), _
                "TokCd", GetType(Integer), "JishaCd", GetType(Integer), "Kenmei", GetType(String), _
                "AnnaiStr", GetType(String), "OkurijoTitleStr", GetType(String), "OkurijoAnnaiStr", GetType(String), _
                "OkurijoMemoStr", GetType(String), "ZeiKbn", GetType(Integer), "ZeiMarumeKbn", GetType(Integer), _
                "KinMarumeKbn", GetType(Integer), "ZeiNukiKin", GetType(Decimal), "ZeiKin", GetType(Decimal))
        End Sub

        Public ReadOnly Property JishaCdColumn() As DataColumn
            Get
                Return Me.Columns("JishaCd")
            End Get
        End Property

        Public Function NewSeikyuHedRow() As SeikyuHedRow
            Return CType(Me.NewRow(), SeikyuHedRow)
        End Function

        Public Sub AddSeikyuHedRow(ByVal row As SeikyuHedRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByBunshoKbnBunshoCd(ByVal BunshoKbn As Integer, ByVal BunshoCd As Integer) As SeikyuHedRow
            Return CType(Me.Rows.Find(New Object() {BunshoKbn, BunshoCd}), SeikyuHedRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New SeikyuHedRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(SeikyuHedRow)
        End Function
    End Class

    Partial Public Class SeikyuHedRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property BunshoKbn() As Integer
            Get
                Return CType(Me("BunshoKbn"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("BunshoKbn") = value
            End Set
        End Property

        Public Property BunshoCd() As Integer
            Get
                Return CType(Me("BunshoCd"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("BunshoCd") = value
            End Set
        End Property

        Public Property BunshoDate() As Date
            Get
                Return CType(Me("BunshoDate"), Date)
            End Get
            Set(ByVal value As Date)
                Me("BunshoDate") = value
            End Set
        End Property

        Public Property TokCd() As Integer
            Get
                Return CType(Me("TokCd"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("TokCd") = value
            End Set
        End Property

        Public Property JishaCd() As Integer
            Get
                Return CType(Me("JishaCd"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("JishaCd") = value
            End Set
        End Property

        Public Property Kenmei() As String
            Get
                Return NullToEmpty(Me("Kenmei"))
            End Get
            Set(ByVal value As String)
                Me("Kenmei") = value
            End Set
        End Property

        Public Property AnnaiStr() As String
            Get
                Return NullToEmpty(Me("AnnaiStr"))
            End Get
            Set(ByVal value As String)
                Me("AnnaiStr") = value
            End Set
        End Property

        Public Property OkurijoTitleStr() As String
            Get
                Return NullToEmpty(Me("OkurijoTitleStr"))
            End Get
            Set(ByVal value As String)
                Me("OkurijoTitleStr") = value
            End Set
        End Property

        Public Property OkurijoAnnaiStr() As String
            Get
                Return NullToEmpty(Me("OkurijoAnnaiStr"))
            End Get
            Set(ByVal value As String)
                Me("OkurijoAnnaiStr") = value
            End Set
        End Property

        Public Property OkurijoMemoStr() As String
            Get
                Return NullToEmpty(Me("OkurijoMemoStr"))
            End Get
            Set(ByVal value As String)
                Me("OkurijoMemoStr") = value
            End Set
        End Property

        Public Property ZeiKbn() As Integer
            Get
                Return CType(Me("ZeiKbn"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ZeiKbn") = value
            End Set
        End Property

        Public Property ZeiMarumeKbn() As Integer
            Get
                Return CType(Me("ZeiMarumeKbn"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("ZeiMarumeKbn") = value
            End Set
        End Property

        Public Property KinMarumeKbn() As Integer
            Get
                Return CType(Me("KinMarumeKbn"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("KinMarumeKbn") = value
            End Set
        End Property

        Public Property ZeiNukiKin() As Decimal
            Get
                Return CType(Me("ZeiNukiKin"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("ZeiNukiKin") = value
            End Set
        End Property

        Public Property ZeiKin() As Decimal
            Get
                Return CType(Me("ZeiKin"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("ZeiKin") = value
            End Set
        End Property

        Public Function GetTokRow() As TokRow
            Return CType(Me.GetParentRow(Me.Table.ParentRelations("Tok_SeikyuHed")), TokRow)
        End Function

        Public Function GetJishaRow() As JishaRow
            Return CType(Me.GetParentRow(Me.Table.ParentRelations("Jisha_SeikyuHed")), JishaRow)
        End Function

        Public Function GetSeikyuBodyRows() As SeikyuBodyRow()
            Return CType(Me.GetChildRows(Me.Table.ChildRelations("SeikyuHed_SeikyuBody")), SeikyuBodyRow())
        End Function
    End Class
#End Region

#Region "SeikyuBody"
    Partial Public Class SeikyuBodyDataTable
        Inherits DataTable

        Public Sub New()
            MyBase.New("SeikyuBody")
            InitTable(Me, New String() {"BunshoKbn", "BunshoCd", "GyoNo"}, _
                "BunshoKbn", GetType(Integer), "BunshoCd", GetType(Integer), "GyoNo", GetType(Integer), _
                "NoStr", GetType(String), "HinNm", GetType(String), "MeiSuu", GetType(Decimal), _
                "MeiTani", GetType(String), "MeiTanka", GetType(Decimal), "MeiKin", GetType(Decimal))
        End Sub

        Public Function NewSeikyuBodyRow() As SeikyuBodyRow
            Return CType(Me.NewRow(), SeikyuBodyRow)
        End Function

        Public Sub AddSeikyuBodyRow(ByVal row As SeikyuBodyRow)
            Me.Rows.Add(row)
        End Sub

        Public Function FindByBunshoKbnBunshoCdGyoNo(ByVal BunshoKbn As Integer, ByVal BunshoCd As Integer, ByVal GyoNo As Integer) As SeikyuBodyRow
            Return CType(Me.Rows.Find(New Object() {BunshoKbn, BunshoCd, GyoNo}), SeikyuBodyRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            Return New SeikyuBodyRow(builder)
        End Function

        Protected Overrides Function GetRowType() As Type
            Return GetType(SeikyuBodyRow)
        End Function
    End Class

    Partial Public Class SeikyuBodyRow
        Inherits DataRow

        Friend Sub New(ByVal rb As DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public Property BunshoKbn() As Integer
            Get
                Return CType(Me("BunshoKbn"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("BunshoKbn") = value
            End Set
        End Property

        Public Property BunshoCd() As Integer
            Get
                Return CType(Me("BunshoCd"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("BunshoCd") = value
            End Set
        End Property

        Public Property GyoNo() As Integer
            Get
                Return CType(Me("GyoNo"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("GyoNo") = value
            End Set
        End Property

        Public Property NoStr() As String
            Get
                Return NullToEmpty(Me("NoStr"))
            End Get
            Set(ByVal value As String)
                Me("NoStr") = value
            End Set
        End Property

        Public Property HinNm() As String
            Get
                Return NullToEmpty(Me("HinNm"))
            End Get
            Set(ByVal value As String)
                Me("HinNm") = value
            End Set
        End Property

        Public Property MeiSuu() As Decimal
            Get
                Return CType(Me("MeiSuu"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("MeiSuu") = value
            End Set
        End Property

        Public Property MeiTani() As String
            Get
                Return NullToEmpty(Me("MeiTani"))
            End Get
            Set(ByVal value As String)
                Me("MeiTani") = value
            End Set
        End Property

        Public Property MeiTanka() As Decimal
            Get
                Return CType(Me("MeiTanka"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("MeiTanka") = value
            End Set
        End Property

        Public Property MeiKin() As Decimal
            Get
                Return CType(Me("MeiKin"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("MeiKin") = value
            End Set
        End Property

        Public Function IsMeiSuuNull() As Boolean
            Return Me.IsNull("MeiSuu")
        End Function

        Public Function IsMeiTankaNull() As Boolean
            Return Me.IsNull("MeiTanka")
        End Function

        Public Function IsMeiKinNull() As Boolean
            Return Me.IsNull("MeiKin")
        End Function
    End Class
#End Region

End Class
