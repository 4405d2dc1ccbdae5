Imports System.Reflection

''' <summary>
''' The program's surroundings for a test: ColorPatternList.xml beside the test output (the test
''' host runs from the SDK's folder), a fresh data folder, and answers to modal forms.
''' </summary>
Public Module TestEnv

    Private ReadOnly Pending As New List(Of Timer)

    ''' <summary>Drops the answers a test prepared and did not use.</summary>
    Public Sub StopAnswers()
        For Each timer As Timer In Pending
            timer.Dispose()
        Next
        Pending.Clear()
    End Sub

    Public Sub Prepare()
        Dim field As FieldInfo = GetType(KantanSeikyusho.Common.ColorPattern.ColorPatternList).GetField("PATH", BindingFlags.NonPublic Or BindingFlags.Static)
        field.SetValue(Nothing, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ColorPatternList.xml"))
    End Sub

    ''' <summary>Empties the data folder; with settings, saves the default Setting.xml as Main would find it.</summary>
    Public Sub FreshData(withSetting As Boolean)
        Dim dir As String = KantanSeikyusho.Common.Constant.App.DataDirectory
        If Directory.Exists(dir) Then Directory.Delete(dir, True)
        File.Delete(KantanSeikyusho.Setting.XMLPATH)
        KantanSeikyusho.Setting.Load()
        If withSetting Then KantanSeikyusho.Setting.Save()
    End Sub

    ''' <summary>Runs the action on the next modal form (a dialog or a message box, the newest first) once it shows.</summary>
    Public Function WhenModal(action As Action(Of Form)) As Timer
        Return WhenForm(Function() Application.OpenForms.Cast(Of Form).Reverse().FirstOrDefault(Function(f) f.Modal AndAlso f.Visible), action)
    End Function

    ''' <summary>Runs the action on the next form of type T once it shows (a modeless one too).</summary>
    Public Function WhenShown(Of T As Form)(action As Action(Of T)) As Timer
        Return WhenForm(Function() Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible), Sub(f) action(DirectCast(f, T)))
    End Function

    Private Function WhenForm(find As Func(Of Form), action As Action(Of Form)) As Timer
        Dim timer As New Timer With {.Interval = 50}
        Pending.Add(timer)
        AddHandler timer.Tick, Sub()
                                   Dim f As Form = find()
                                   If f Is Nothing Then Return
                                   timer.Stop()
                                   timer.Dispose()
                                   action(f)
                               End Sub
        timer.Start()
        Return timer
    End Function

    ''' <summary>Pumps the window's messages until the condition holds (10 seconds at most).</summary>
    Public Sub WaitFor(condition As Func(Of Boolean))
        Dim until As Date = Now.AddSeconds(10)
        Do Until condition() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
        Assert.True(condition())
    End Sub

    ''' <summary>The text of a message box (Mono's MessageBoxForm keeps it in msgbox_text).</summary>
    Public Function MessageText(f As Form) As String
        Return CStr(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
    End Function

    ''' <summary>A mouse click on a control that has no PerformClick (a label or a panel).</summary>
    Public Sub Click(ctrl As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctrl, New Object() {EventArgs.Empty})
        Application.DoEvents()
    End Sub

    ''' <summary>A right click on a control: the context-menu message that opens its menu.</summary>
    Public Sub RightClick(ctrl As Control)
        Dim m As Message = Message.Create(ctrl.Handle, &H7B, ctrl.Handle, IntPtr.Zero)
        GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctrl, New Object() {m})
        Application.DoEvents()
    End Sub

    ''' <summary>A key pressed in a control.</summary>
    Public Sub Press(ctrl As Control, key As Keys)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ctrl, New Object() {New KeyEventArgs(key)})
        Application.DoEvents()
    End Sub

    ''' <summary>Runs xdotool (X input to another program's windows) and returns what it printed.</summary>
    Public Function Xdotool(args As String) As String
        Dim info As New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True}
        Using p As Process = Process.Start(info)
            Dim output As String = p.StandardOutput.ReadToEnd().Trim()
            p.WaitForExit()
            Return output
        End Using
    End Function

End Module
