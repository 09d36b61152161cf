Imports System.Reflection

''' <summary>
''' Folders and plugin files that the tests write under their own HOME.
''' </summary>
Friend Module TestFiles
    Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "apptests-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>Writes name.ini with the given lines, and the blank icon of the same base name.</summary>
    Function WritePlugin(ByVal folder As String, ByVal name As String, ParamArray lines() As String) As String
        Dim ini As String = Path.Combine(folder, name & ".ini")
        File.WriteAllLines(ini, lines)
        File.WriteAllBytes(Path.Combine(folder, name & ".png"), New Byte() {})
        Return ini
    End Function

    ''' <summary>Writes a setting where sGet reads it.</summary>
    Sub SetSetting(ByVal section As String, ByVal key As String, ByVal value As String)
        CleanSpace.sysCore.writeINI(If(section = "", "SETTINGS", section), key, value, CleanSpace.sysCore.getProgramSettingsDirectoryIn_AppDataRoaming() & "\settings.ini")
    End Sub

End Module

''' <summary>
''' Answers every message box that the code puts up while it lives, and keeps their texts.
''' </summary>
Friend Class MessageBoxAnswer
    Implements IDisposable

    Private WithEvents _timer As New Timer With {.Interval = 50}
    Private ReadOnly _answer As DialogResult
    Private ReadOnly _answered As New HashSet(Of Form)
    Public ReadOnly Texts As New List(Of String)

    Public Sub New(ByVal answer As DialogResult)
        _answer = answer
        _timer.Start()
    End Sub

    Private Sub Answer(ByVal sender As Object, ByVal e As EventArgs) Handles _timer.Tick
        For Each box As Form In Application.OpenForms
            If box.GetType().Name = "MessageBoxForm" AndAlso _answered.Add(box) Then
                Texts.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box)))
                box.DialogResult = _answer
                Exit For
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _timer.Dispose()
    End Sub
End Class
