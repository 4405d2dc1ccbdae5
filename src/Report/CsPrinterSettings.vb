' Printer settings extended with a report paper code, print kind and outer-frame offset, saved and
' restored as XML. The shared serializer skips the printer's paper, source and resolution lists.
' The constructor and the PrintFileName setter keep values that would otherwise break saving or
' loading.
Namespace Report
    <Serializable()> _
   Public Class CsPrinterSettings
        Inherits System.Drawing.Printing.PrinterSettings

        '印刷エンジン設定
        Private _PrinterSettings As System.Drawing.Printing.PrinterSettings

        'レポート用紙CD
        Private _ReportPaperCd As Integer

        '印刷種別
        Private _PrintKind As PrintKindType

        '外枠オフセット量
        Private _OffsetMargin As Point

        'Mono では Duplex が 0 (未定義値) になり XML 保存できないため既定値にする
        Public Sub New()
            ' Runs on every construction, including when the XmlSerializer creates an instance
            ' while loading, so each object starts from a defined Duplex value.
            If Not [Enum].IsDefined(GetType(System.Drawing.Printing.Duplex), Duplex) Then Duplex = System.Drawing.Printing.Duplex.Default
        End Sub

        'Mono では読込のたびに用紙・給紙・解像度の一覧が追加され増え続けるため、それらは保存しない
        Private Shared _Serializer As System.Xml.Serialization.XmlSerializer
        ''' <summary>
        ''' Built on the first call and cached in _Serializer. Later calls reuse that same instance
        ''' with the same overrides.
        ''' </summary>
        Public Shared Function Serializer() As System.Xml.Serialization.XmlSerializer
            If _Serializer Is Nothing Then
                Dim ov As New System.Xml.Serialization.XmlAttributeOverrides()
                For Each nm As String In {"PaperSizes", "PaperSources", "PrinterResolutions"}
                    ' The overrides target the base PrinterSettings type because these three
                    ' properties are declared there, not on CsPrinterSettings.
                    ov.Add(GetType(System.Drawing.Printing.PrinterSettings), nm, New System.Xml.Serialization.XmlAttributes() With {.XmlIgnore = True})
                Next
                _Serializer = New System.Xml.Serialization.XmlSerializer(GetType(CsPrinterSettings), ov)
            End If
            Return _Serializer
        End Function

        Public Enum PrintKindType
            None = 0    '印刷しない
            Atena = 1   '宛名のみ
            Naiyo = 2   '内容のみ
            ''' <summary>
            ''' Both's value 3 equals Atena Or Naiyo, so the four values cover every combination of
            ''' the two printed parts.
            ''' </summary>
            Both = 3    '宛名内容両方
        End Enum

        '印刷エンジン設定
        Public Property PrinterSettings() As System.Drawing.Printing.PrinterSettings
            Get
                Return _PrinterSettings
            End Get
            Set(value As System.Drawing.Printing.PrinterSettings)
                _PrinterSettings = value
            End Set
        End Property

        'レポート用紙CD
        Public Property ReportPaperCd() As Integer
            Get
                Return _ReportPaperCd
            End Get
            Set(value As Integer)
                _ReportPaperCd = value
            End Set
        End Property

        '印刷種別
        Public Property PrintKind() As PrintKindType
            Get
                Return _PrintKind
            End Get
            Set(value As PrintKindType)
                _PrintKind = value
            End Set
        End Property

        '外枠オフセット量
        Public Property OffsetMargin() As Point
            Get
                Return _OffsetMargin
            End Get
            Set(value As Point)
                _OffsetMargin = value
            End Set
        End Property

        ''' <summary>
        ''' Shadows the base property. If the base setter raises ArgumentNullException, the
        ''' assignment is dropped instead of propagating to the caller.
        ''' </summary>
        Public Shadows Property PrintFileName() As String
            Get
                Return MyBase.PrintFileName
            End Get
            Set(value As String)
                Try
                    MyBase.PrintFileName = value
                Catch ex As ArgumentNullException
                End Try
            End Set
        End Property

    End Class
End Namespace
