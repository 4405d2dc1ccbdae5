' Wraps MessageBox.Show so every dialog carries the application title and an icon matching its
' kind: error, information, question or warning. Each method returns the DialogResult of the
' button the user chose. The overloads differ only in how much of the button set and default
' button the caller fixes. The question overloads default to the second button unless one is
' passed, so with Yes and No shown, pressing Enter answers No.
Imports KantanSeikyusho.Common.Constant
Imports System.Windows.Forms

Namespace Common
Public Class MsgBox

    ''' <summary>
    ''' Read once from the assembly title when the class is first used, then shared by every dialog.
    ''' </summary>
    Private Shared _Title As String = My.Application.Info.Title

    ''' <summary>
    ''' エラーメッセージを表示する
    ''' </summary>
    ''' <param name="msg">メッセージ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ShowErr(ByVal msg As String) As DialogResult
        ' OK button only, so the caller gets no choice back to act on.
        Return MessageBox.Show( _
                     msg, _
                     _Title, _
                     MessageBoxButtons.OK, _
                     MessageBoxIcon.Error)
    End Function

    ''' <summary>
    ''' 情報メッセージを表示する
    ''' </summary>
    ''' <param name="msg">情報メッセージ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ShowInfomation(ByVal msg As String) As DialogResult
        ' Information with a single OK button.
        Return MessageBox.Show( _
                     msg, _
                     _Title, _
                     MessageBoxButtons.OK, _
                     MessageBoxIcon.Information)
    End Function

    ''' <summary>
    ''' 情報メッセージを表示する
    ''' </summary>
    ''' <param name="msg">情報メッセージ</param>
    ''' <param name="btn">を表示するボタン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ShowInfomation(ByVal msg As String, _
                                          ByVal btn As MessageBoxButtons) As DialogResult
        ' Caller picks the buttons; no default is passed, so the first button is the default.
        Return MessageBox.Show( _
                     msg, _
                     _Title, _
                     btn, _
                     MessageBoxIcon.Information)
    End Function

    ''' <summary>
    ''' 情報メッセージを表示する
    ''' </summary>
    ''' <param name="msg">情報メッセージ</param>
    ''' <param name="btn">を表示するボタン</param>
    ''' <param name="defBtn">デフォルトボタン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ShowInfomation(ByVal msg As String, _
                                          ByVal btn As MessageBoxButtons, _
                                          ByVal defBtn As MessageBoxDefaultButton) As DialogResult
        ' Caller fixes both the button set and which one Enter selects.
        Return MessageBox.Show( _
                     msg, _
                     _Title, _
                     btn, _
                     MessageBoxIcon.Information, _
                     defBtn)
    End Function

    ''' <summary>
    ''' 質問メッセージを表示する
    ''' </summary>
    ''' <param name="msg">質問メッセージ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ShowQuestion(ByVal msg As String) As DialogResult
        ' Yes/No with the second button as default: Enter alone answers No.
        Return MessageBox.Show( _
                     msg, _
                     _Title, _
                     MessageBoxButtons.YesNo, _
                     MessageBoxIcon.Question, _
                     MessageBoxDefaultButton.Button2)
    End Function

    ''' <summary>
    ''' 質問メッセージを表示する
    ''' </summary>
    ''' <param name="msg">質問メッセージ</param>
    ''' <param name="btn">表示するボタン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ShowQuestion(ByVal msg As String, _
                                        ByVal btn As MessageBoxButtons) As DialogResult
        ' Caller-chosen buttons still default to the second one; with OKCancel that is Cancel.
        Return MessageBox.Show( _
                     msg, _
                     _Title, _
                     btn, _
                     MessageBoxIcon.Question, _
                     MessageBoxDefaultButton.Button2)
    End Function

    ''' <summary>
    ''' 質問メッセージを表示する
    ''' </summary>
    ''' <param name="msg">質問メッセージ</param>
    ''' <param name="btn">表示するボタン</param>
    ''' <param name="defBtn">デフォルトボタン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ShowQuestion(ByVal msg As String, _
                                        ByVal btn As MessageBoxButtons, _
                                        ByVal defBtn As MessageBoxDefaultButton) As DialogResult
        ' The only question overload that lets the caller choose the default button.
        Return MessageBox.Show( _
                     msg, _
                     _Title, _
                     btn, _
                     MessageBoxIcon.Question, _
                     defBtn)
    End Function

    ''' <summary>
    ''' 警告メッセージを表示する
    ''' </summary>
    ''' <param name="msg">警告メッセージ</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ShowExclamation(ByVal msg As String) As DialogResult

        ' Warning with a single OK button.
        Return MessageBox.Show( _
                     msg, _
                     _Title, _
                     MessageBoxButtons.OK, _
                     MessageBoxIcon.Warning)
    End Function
    ''' <summary>
    ''' 警告メッセージを表示する　文字列置換可
    ''' </summary>
    ''' <param name="msg">警告メッセージ　文字列置換箇所は{0}</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ShowExclamation(ByVal msg As String, ByVal replace As String) As DialogResult

        ' The text goes through String.Format, so {0} in msg becomes replace: "{0} is required"
        ' with "Name" shows "Name is required". Braces that do not form a valid placeholder, or an
        ' index above 0, raise a FormatException.
        Return MessageBox.Show( _
                     String.Format(msg, replace), _
                     _Title, _
                     MessageBoxButtons.OK, _
                     MessageBoxIcon.Warning)
    End Function

    ''' <summary>
    ''' 警告メッセージを表示する
    ''' </summary>
    ''' <param name="msg">警告メッセージ</param>
    ''' <param name="btn">表示するボタン</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function ShowExclamation(ByVal msg As String, _
                                           ByVal btn As MessageBoxButtons) As DialogResult
        ' Warning with caller-chosen buttons; no default button is passed, so the first one is the
        ' default.
        Return MessageBox.Show( _
                     msg, _
                     _Title, _
                     btn, _
                     MessageBoxIcon.Warning)
    End Function

End Class
End Namespace
