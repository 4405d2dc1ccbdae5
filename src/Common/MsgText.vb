Option Strict On
Option Explicit On

Namespace Common

    ''' <summary>
    ''' メッセージ文字列(My.Settings と同じ形のアプリケーション設定)
    ''' </summary>
    Partial Friend NotInheritable Class MsgText
        Inherits Global.System.Configuration.ApplicationSettingsBase

        ''' <summary>
        ''' Provides the program's user-facing message texts as read-only application-scoped
        ''' settings, each looked up by its key in the settings store, with the text of its
        ''' DefaultSettingValue attribute used when no configured value exists. All access goes
        ''' through the one shared instance returned by Default, which is created once, when the
        ''' class is first used. Some texts are String.Format templates with numbered placeholders,
        ''' and several contain vbCrLf so a message box shows them on two lines. The instance is
        ''' wrapped by ApplicationSettingsBase.Synchronized, so reads from different threads go
        ''' through a synchronized wrapper.
        ''' </summary>
        Private Shared defaultInstance As MsgText = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MsgText()), MsgText)

        Public Shared ReadOnly Property [Default]() As MsgText
            Get
                Return defaultInstance
            End Get
        End Property

        ''' <summary>
        ''' Application-scoped settings cannot be changed at run time through the settings class, so
        ''' each message is exposed only as a read-only property.
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("得意先を削除すると、この得意先の請求書もすべて削除されます。" & vbCrLf & "削除してもよろしいですか？")> _
        Public ReadOnly Property DelTokWithSeikyuQuest() As String
            Get
                ' The key passed to the indexer must match the property name exactly; an unknown
                ' key makes the settings base throw when the property is read.
                Return CType(Me("DelTokWithSeikyuQuest"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("削除してもよろしいですか？")> _
        Public ReadOnly Property DeleteQuest() As String
            Get
                Return CType(Me("DeleteQuest"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("データファイルの読み込みに失敗しました。" & vbCrLf & "プログラムを終了します。")> _
        Public ReadOnly Property ErrDataReadXml() As String
            Get
                Return CType(Me("ErrDataReadXml"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("選択されたプリンタはこの用紙サイズに対応していません。")> _
        Public ReadOnly Property ErrNotSupportedPaperSize() As String
            Get
                Return CType(Me("ErrNotSupportedPaperSize"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("設定ファイルの読み込みに失敗しました。" & vbCrLf & "初期設定で起動します。")> _
        Public ReadOnly Property ErrSettingReadXml() As String
            Get
                Return CType(Me("ErrSettingReadXml"), String)
            End Get
        End Property

        ''' <summary>
        ''' Template with one placeholder, the name of the unselected item; FrmKankyoSetteiDialog
        ''' fills it with the text of a label.
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("{0}が選択されていません。")> _
        Public ReadOnly Property InpErr_NoSelect() As String
            Get
                Return CType(Me("InpErr_NoSelect"), String)
            End Get
        End Property

        ''' <summary>
        ''' Template with three placeholders, filled by String.Format in order: item name, lower
        ''' bound and upper bound.
        ''' </summary>
        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("{0}は{1}から{2}の範囲で入力してください。")> _
        Public ReadOnly Property InpErr_Overflow() As String
            Get
                Return CType(Me("InpErr_Overflow"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("入力内容が保存されていません。" & vbCrLf & "入力内容を破棄してもよろしいですか？")> _
        Public ReadOnly Property InputDestQuest() As String
            Get
                Return CType(Me("InputDestQuest"), String)
            End Get
        End Property

        <Global.System.Configuration.ApplicationScopedSettingAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("入力内容が保存されていません。" & vbCrLf & "入力内容を破棄して環境設定を開きますか？")> _
        Public ReadOnly Property ShowKankyoSetteiQuest() As String
            Get
                Return CType(Me("ShowKankyoSetteiQuest"), String)
            End Get
        End Property
    End Class
End Namespace
