' Exposes the web service user ID and password read from appSettings; a missing key yields
' Nothing.
Imports System.Configuration

Public Class AppConfigManager
    Public Shared ReadOnly Property WebServiceUserID() As String
        Get
            Return ConfigurationManager.AppSettings("APPKEY_WU")
        End Get
    End Property
    Public Shared ReadOnly Property WebServicePassword() As String
        Get
            Return ConfigurationManager.AppSettings("APPKEY_WP")
        End Get
    End Property
End Class
