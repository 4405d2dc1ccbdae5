Imports System.Reflection

''' <summary>
''' Points the program's files that sit beside the executable (ColorPatternList.xml) at the test
''' output folder, since the test host runs from the SDK's folder.
''' </summary>
Public Module TestEnv

    Public Sub Prepare()
        Dim field As FieldInfo = GetType(KantanSeikyusho.Common.ColorPattern.ColorPatternList).GetField("PATH", BindingFlags.NonPublic Or BindingFlags.Static)
        field.SetValue(Nothing, Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ColorPatternList.xml"))
    End Sub

End Module
