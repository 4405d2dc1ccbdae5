Imports System.Configuration
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports KantanSeikyusho

''' <summary>The notice link, fetched from the notice service stand-in.</summary>
Public Class AnnaiTests

    Private Const NOTICE As String = "新しい版のお知らせ"
    Private Const ADDRESS As String = "http://localhost:8731/news"

    Private ReadOnly _prefix As String

    ''' <summary>
    ''' Mono's settings provider reads the entry assembly's config, which under the test host is not
    ''' the program's, so the service address is set here; a free port keeps parallel runs apart.
    ''' </summary>
    Public Sub New()
        TestEnv.Prepare()
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        _prefix = "http://localhost:" & CType(probe.LocalEndpoint, IPEndPoint).Port & "/"
        probe.Stop()
        Dim settings As Object = GetType(FrmMain).Assembly.GetType("KantanSeikyusho.My.MySettings").GetProperty("Default", BindingFlags.Public Or BindingFlags.Static).GetValue(Nothing)
        DirectCast(settings, ApplicationSettingsBase)("KantanSeikyusyo_WsAnnai_Annai") = _prefix & "Annai.asmx"
    End Sub

    <Fact>
    Public Sub LinkShowsTheNoticeOfTheService()
        Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AnnaiService.exe")
        Dim info As New ProcessStartInfo("mono", String.Format("""{0}"" ""{1}"" ""{2}"" {3}", exe, NOTICE, ADDRESS, _prefix)) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Dim service As Process = Process.Start(info)
        Dim frm As FrmMain = Nothing
        Try
            Assert.Equal("AnnaiService listening on " & _prefix, service.StandardOutput.ReadLine())
            TestEnv.FreshData(True)
            Setting.Load()
            frm = New FrmMain(False)
            frm.Show()
            TestEnv.WaitFor(Function() frm.lnkAnnai.Text <> String.Empty)
            Assert.Equal(NOTICE, frm.lnkAnnai.Text)
            Assert.Equal(ADDRESS, frm.lnkAnnai.Tag)
        Finally
            If frm IsNot Nothing Then frm.Dispose()
            If Not service.HasExited Then service.Kill()
            service.WaitForExit()
            service.Dispose()
        End Try
    End Sub

End Class
