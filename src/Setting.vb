' Keeps the application's settings in one shared object that is saved to and read from an XML file
' at a fixed path under the data directory. Load replaces the shared object with the deserialized
' file, or with a fresh default when the file is missing or cannot be parsed, and then supplies a
' body color when none was stored. Save writes whatever Instance returns, creating the folder
' first. The invoice text properties keep line breaks as LF inside the object and hand out CRLF.
' The format properties build number format strings from the stored decimal-place counts.
Imports System.IO
Imports System.Xml.Serialization
Imports KantanSeikyusho.Common

<Serializable()> _
Public Class Setting

    ''' <summary>
    ''' Load assigns a new object here, so a reference a caller took from Instance before Load still
    ''' points at the old object.
    ''' </summary>
    Private Shared _Instance As Setting

    ''' <summary>
    ''' Shared by Save and Load and computed once, when the class is first used.
    ''' </summary>
    Public Shared ReadOnly XMLPATH As String = System.IO.Path.Combine(Constant.App.DataDirectory, "Setting.xml")

    ''' <summary>
    ''' インスタンス
    ''' </summary>
    Public Shared ReadOnly Property Instance() As Setting
        Get
            'インスタンスが一件も作成されていない場合はインスタンスを作成します
            If _Instance Is Nothing Then
                ' A lazily created object has only field defaults, and BodyColor stays Nothing
                ' because only Load fills it in.
                _Instance = New Setting
            End If
            Return _Instance
        End Get
    End Property

    Public Shared Function IsExistFile() As Boolean
        Return System.IO.File.Exists(XMLPATH)
    End Function

    Public Shared Sub Save()
        ' データフォルダーがなければ作成する
        If Directory.Exists(Path.GetDirectoryName(Setting.XMLPATH)) = False Then
            ' The FileStream below cannot create a missing folder, so the folder must exist before
            ' the file is opened.
            Directory.CreateDirectory(Path.GetDirectoryName(Setting.XMLPATH))
        End If
        ' FileMode.Create truncates an existing file, so a shorter document leaves no old XML
        ' behind.
        Using fs As New FileStream(XMLPATH, FileMode.Create, FileAccess.Write)
            Dim serializer As New XmlSerializer(GetType(Setting))
            ' Serializing through Instance means a Save before any Load writes a default object.
            ' Values are read through the property getters, so the multi-line texts are written in
            ' their CRLF form.
            serializer.Serialize(fs, Instance)
            fs.Close()
        End Using
    End Sub

    Public Shared Sub Load()
        If IsExistFile() Then
            Using fs As New FileStream(XMLPATH, FileMode.Open, FileAccess.Read)
                ' Only deserialization is inside the Try. An error while opening the file happens
                ' in the Using line and goes to the caller.
                Try
                    Dim serializer As New XmlSerializer(GetType(Setting))
                    _Instance = CType(serializer.Deserialize(fs), Setting)
                Catch ex As Exception
                    ' After the message the defaults are used, so the unreadable file is
                    ' overwritten by the next Save.
                    MsgBox.ShowErr(MsgText.Default.ErrSettingReadXml & vbCrLf & "[エラー内容]" & vbCrLf & ex.Message)
                    _Instance = New Setting
                Finally
                    fs.Close()
                End Try
            End Using
        Else
            _Instance = New Setting
        End If

        ' This check runs after every branch, so both a new default object and a file without a
        ' BodyColor element get a color.
        If _Instance._BodyColor Is Nothing Then
            Dim colorPatternList As New Common.ColorPattern.ColorPatternList
            colorPatternList.Load()
            ' This requires the loaded pattern list to hold at least one entry.
            _Instance.BodyColor = colorPatternList(0)
        End If
    End Sub

    Private _BodyColor As Common.ColorPattern.ColorPatternItem
    Public Property BodyColor() As Common.ColorPattern.ColorPatternItem
        Get
            Return _BodyColor
        End Get
        Set(ByVal value As Common.ColorPattern.ColorPatternItem)
            _BodyColor = value
        End Set
    End Property

    ' 請求書フィールド
    Private _SeikyuAnnaiStr As String = "下記の通りご請求申し上げます。"
    ''' <summary>
    ''' The value is stored with LF and returned with CRLF. For example, setting "A" &amp; vbCrLf
    ''' &amp; "B" stores "A" &amp; vbLf &amp; "B", and reading it back gives the CRLF form again.
    ''' </summary>
    Public Property SeikyuAnnaiStr() As String
        Get
            Return _SeikyuAnnaiStr.Replace(vbLf, vbCrLf)
        End Get
        Set(ByVal value As String)
            _SeikyuAnnaiStr = value.Replace(vbCrLf, vbLf)
        End Set
    End Property

    '送り状フィールド：タイトル
    Private _SeikyuOkurijoTitleStr As String = "請求書送付のご案内"
    Public Property SeikyuOkurijoTitleStr() As String
        Get
            Return _SeikyuOkurijoTitleStr
        End Get
        Set(ByVal value As String)
            _SeikyuOkurijoTitleStr = value
        End Set
    End Property

    '送り状フィールド：案内文
    Private _SeikyuOkurijoAnnaiStr As String = "拝啓　時下ますますご清栄のこととお慶び申し上げます。" & vbLf & "平素は格別のご高配を賜り、厚く御礼申し上げます。" & vbLf & "下記の書類をお送りいたしますので、ご査収のほどよろしくお願い申し上げます。"
    ''' <summary>
    ''' The default is joined with vbLf, so the getter returns three CRLF-separated lines.
    ''' </summary>
    Public Property SeikyuOkurijoAnnaiStr() As String
        Get
            Return _SeikyuOkurijoAnnaiStr.Replace(vbLf, vbCrLf)
        End Get
        Set(ByVal value As String)
            _SeikyuOkurijoAnnaiStr = value.Replace(vbCrLf, vbLf)
        End Set
    End Property

    '送り状フィールド：備考
    Private _SeikyuOkurijoMemoStr As String = String.Empty
    ''' <summary>
    ''' It starts as an empty string, so the getter returns empty text rather than Nothing before
    ''' anything is set.
    ''' </summary>
    Public Property SeikyuOkurijoMemoStr() As String
        Get
            Return _SeikyuOkurijoMemoStr.Replace(vbLf, vbCrLf)
        End Get
        Set(ByVal value As String)
            _SeikyuOkurijoMemoStr = value.Replace(vbCrLf, vbLf)
        End Set
    End Property


    ' 見積書フィールド
    Private _MitsuAnnaiStr As String
    ''' <summary>
    ''' Unlike the invoice fields, the estimate text fields have no default and no line-break
    ''' conversion. They stay Nothing until they are set or loaded.
    ''' </summary>
    Public Property MitsuAnnaiStr() As String
        Get
            Return _MitsuAnnaiStr
        End Get
        Set(ByVal value As String)
            _MitsuAnnaiStr = value
        End Set
    End Property

    '送り状フィールド：タイトル
    Private _MitsuOkurijoTitleStr As String
    Public Property MitsuOkurijoTitleStr() As String
        Get
            Return _MitsuOkurijoTitleStr
        End Get
        Set(ByVal value As String)
            _MitsuOkurijoTitleStr = value
        End Set
    End Property

    '送り状フィールド：案内文
    Private _MitsuOkurijoAnnaiStr As String
    Public Property MitsuOkurijoAnnaiStr() As String
        Get
            Return _MitsuOkurijoAnnaiStr
        End Get
        Set(ByVal value As String)
            _MitsuOkurijoAnnaiStr = value
        End Set
    End Property

    '送り状フィールド：備考
    Private _MitsuOkurijoMemoStr As String

    Public Property MitsuOkurijoMemoStr() As String
        Get
            Return _MitsuOkurijoMemoStr
        End Get
        Set(ByVal value As String)
            _MitsuOkurijoMemoStr = value
        End Set
    End Property

    ' 納品書フィールド
    Private _NohinAnnaiStr As String
    ''' <summary>
    ''' The delivery-note text fields follow the same pattern as the estimate ones: no default and
    ''' no line-break conversion.
    ''' </summary>
    Public Property NohinAnnaiStr() As String
        Get
            Return _NohinAnnaiStr
        End Get
        Set(ByVal value As String)
            _NohinAnnaiStr = value
        End Set
    End Property

    '送り状フィールド：タイトル
    Private _NohinOkurijoTitleStr As String
    Public Property NohinOkurijoTitleStr() As String
        Get
            Return _NohinOkurijoTitleStr
        End Get
        Set(ByVal value As String)
            _NohinOkurijoTitleStr = value
        End Set
    End Property

    '送り状フィールド：案内文
    Private _NohinOkurijoAnnaiStr As String
    Public Property NohinOkurijoAnnaiStr() As String
        Get
            Return _NohinOkurijoAnnaiStr
        End Get
        Set(ByVal value As String)
            _NohinOkurijoAnnaiStr = value
        End Set
    End Property

    '送り状フィールド：備考
    Private _NohinOkurijoMemoStr As String
    Public Property NohinOkurijoMemoStr() As String
        Get
            Return _NohinOkurijoMemoStr
        End Get
        Set(ByVal value As String)
            _NohinOkurijoMemoStr = value
        End Set
    End Property

    ''' <summary>
    ''' This is the number of decimal places shown for unit prices and is read by FormatStrTanka. It
    ''' defaults to 0.
    ''' </summary>
    Private _DecPlacesTanka As Integer
    Public Property DecPlacesTanka() As Integer
        Get
            Return _DecPlacesTanka
        End Get
        Set(ByVal value As Integer)
            _DecPlacesTanka = value
        End Set
    End Property

    ''' <summary>
    ''' This is the number of decimal places shown for quantities and is read by FormatStrSuu. It
    ''' defaults to 0.
    ''' </summary>
    Private _DecPlacesSuu As Integer
    Public Property DecPlacesSuu() As Integer
        Get
            Return _DecPlacesSuu
        End Get
        Set(ByVal value As Integer)
            _DecPlacesSuu = value
        End Set
    End Property

    ' 請求書フィールド
    ' 消費税・値引率計算区分フィールド
    Private _ZeiKbn As Constant.ZeiKbn = Constant.ZeiKbn.Soto
    ''' <summary>
    ''' XmlSerializer only assigns elements that are present in the file, so a file without this
    ''' element keeps Soto.
    ''' </summary>
    Public Property ZeiKbn() As Constant.ZeiKbn
        Get
            Return _ZeiKbn
        End Get
        Set(ByVal value As Constant.ZeiKbn)
            _ZeiKbn = value
        End Set
    End Property

    ''' <summary>
    ''' The tax rounding mode defaults to Kirisute and the amount rounding mode to Shishagonyu.
    ''' These are independent settings.
    ''' </summary>
    Private _ZeiMarumeKbn As Constant.MarumeKbn = Constant.MarumeKbn.Kirisute
    Public Property ZeiMarumeKbn() As Constant.MarumeKbn
        Get
            Return _ZeiMarumeKbn
        End Get
        Set(ByVal value As Constant.MarumeKbn)
            _ZeiMarumeKbn = value
        End Set
    End Property

    Private _KinMarumeKbn As Constant.MarumeKbn = Constant.MarumeKbn.Shishagonyu
    Public Property KinMarumeKbn() As Constant.MarumeKbn
        Get
            Return _KinMarumeKbn
        End Get
        Set(ByVal value As Constant.MarumeKbn)
            _KinMarumeKbn = value
        End Set
    End Property


    ' 消費税率フィールド
    ' 消費税率 変更年月日
    Private _ZeiChangeDate As Date
    ''' <summary>
    ''' The change date and the rates before and after it are stored as given; nothing in this class
    ''' compares them.
    ''' </summary>
    Public Property ZeiChangeDate() As Date
        Get
            Return _ZeiChangeDate
        End Get
        Set(ByVal value As Date)
            _ZeiChangeDate = value
        End Set
    End Property

    ' 消費税率 変更後の税率
    Private _NewZeiritsu As Decimal
    Public Property NewZeiritsu() As Decimal
        Get
            Return _NewZeiritsu
        End Get
        Set(ByVal value As Decimal)
            _NewZeiritsu = value
        End Set
    End Property

    ' 消費税率 変更前の税率
    Private _OldZeiritsu As Decimal
    Public Property OldZeiritsu() As Decimal
        Get
            Return _OldZeiritsu
        End Get
        Set(ByVal value As Decimal)
            _OldZeiritsu = value
        End Set
    End Property

    'ReadOnlyプロパティ
    ''' <summary>[読み取り専用]単価表示桁数［桁指定］に値する書式（xml保存しません）</summary>
    Public ReadOnly Property FormatStrTanka() As String
        Get
            ' Zero places gives an integer pattern with thousands separators and no decimal point.
            If _DecPlacesTanka = 0 Then
                Return "#,##0"
            Else
                ' Padding an empty string gives exactly N zeros. For example, 3 produces
                ' "#,##0.000", which always shows three decimals.
                Return "#,##0." & "".PadLeft(_DecPlacesTanka, "0"c)
            End If
        End Get
    End Property

    ''' <summary>[読み取り専用]数量表示桁数［桁指定］に値する書式（xml保存しません）</summary>
    Public ReadOnly Property FormatStrSuu() As String
        Get
            ' This builds the same pattern as FormatStrTanka, but uses the quantity decimal
            ' places.
            If _DecPlacesSuu = 0 Then
                Return "#,##0"
            Else
                Return "#,##0." & "".PadLeft(_DecPlacesSuu, "0"c)
            End If
        End Get
    End Property
End Class
