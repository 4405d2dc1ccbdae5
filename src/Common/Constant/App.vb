Imports System.IO

Namespace Common.Constant

''' <summary>
''' アプリケーション定数クラス
''' </summary>
''' <remarks></remarks>
Public Class App

    ''' <summary>アプリケーションデータフォルダ(%userprofile%\My Documents\....)</summary>
    Public Shared DataDirectory As String = Path.Combine( _
            Environment.GetFolderPath(Environment.SpecialFolder.Personal), _
            Application.ProductName)

End Class
End Namespace
