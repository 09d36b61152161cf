Imports System.IO

Namespace CleanSpace
''' <summary>
''' The program's own helpers: plain INI files, its settings, files and folders, its text data,
''' and the page panels of its forms.
''' </summary>
Module sysCore

    ''' <summary>
    ''' Reads key from [section] of a plain INI file. Section and key names ignore case, and the
    ''' value is trimmed. A missing file, section or key gives defaultValue.
    ''' </summary>
    Public Function readINI(ByVal section As String, ByVal key As String, ByVal file As String, ByVal defaultValue As String) As String
        If checkFile(file) = False Then Return defaultValue
        Dim inSection As Boolean = False
        For Each line As String In IO.File.ReadAllLines(file)
            Dim trimmed As String = line.Trim()
            If trimmed.StartsWith("[") And trimmed.EndsWith("]") Then
                inSection = String.Equals(trimmed.Substring(1, trimmed.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase)
            ElseIf inSection And trimmed.IndexOf("=") > 0 Then
                If String.Equals(trimmed.Substring(0, trimmed.IndexOf("=")).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    Return trimmed.Substring(trimmed.IndexOf("=") + 1).Trim()
                End If
            End If
        Next
        Return defaultValue
    End Function

    ''' <summary>
    ''' Writes key=value into [section] of a plain INI file: the key is replaced where it stands,
    ''' or added at the end of its section; a missing section or file is added.
    ''' </summary>
    Public Sub writeINI(ByVal section As String, ByVal key As String, ByVal value As String, ByVal file As String)
        Dim lines As New List(Of String)
        If checkFile(file) Then lines.AddRange(IO.File.ReadAllLines(file))
        Dim sectionStart As Integer = -1
        Dim insertAt As Integer = -1
        For i As Integer = 0 To lines.Count - 1
            Dim trimmed As String = lines(i).Trim()
            If trimmed.StartsWith("[") And trimmed.EndsWith("]") Then
                If sectionStart > -1 Then Exit For
                If String.Equals(trimmed.Substring(1, trimmed.Length - 2).Trim(), section, StringComparison.OrdinalIgnoreCase) Then
                    sectionStart = i : insertAt = i + 1
                End If
            ElseIf sectionStart > -1 And trimmed.Length > 0 Then
                insertAt = i + 1
                If trimmed.IndexOf("=") > 0 AndAlso String.Equals(trimmed.Substring(0, trimmed.IndexOf("=")).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    lines(i) = key & "=" & value
                    IO.File.WriteAllLines(file, lines)
                    Exit Sub
                End If
            End If
        Next
        If sectionStart = -1 Then
            lines.Add("[" & section & "]")
            lines.Add(key & "=" & value)
        Else
            lines.Insert(insertAt, key & "=" & value)
        End If
        IO.File.WriteAllLines(file, lines)
    End Sub

    ''' <summary>
    ''' The program's own setting key from the given section of settings.ini in the settings
    ''' folder ("" names the default section SETTINGS); "" when unset.
    ''' </summary>
    Public Function sGet(ByVal key As String, ByVal section As String) As String
        If Len(section) = 0 Then section = "SETTINGS"
        Return readINI(section, key, getProgramSettingsDirectoryIn_AppDataRoaming() & "\settings.ini", "")
    End Function

    Public Function checkFile(ByVal path As String) As Boolean
        Return File.Exists(path)
    End Function

    Public Function checkFolder(ByVal path As String) As Boolean
        Return Directory.Exists(path)
    End Function

    ''' <summary>
    ''' The program's folder under the user's application data folder, made when missing.
    ''' </summary>
    Public Function getProgramSettingsDirectoryIn_AppDataRoaming() As String
        Dim folder As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\" & JupiterSettings.softwareTitle
        If checkFolder(folder) = False Then Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' The program's English text data, [TEXT] by id and [GROUP-TITLES] for plugin group titles.
    ''' </summary>
    Private Function englishTextFile() As String
        Return Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly().Location) & "\lang\english.ini"
    End Function

    Public Function getTranslation(ByVal id As String) As String
        Return readINI("TEXT", id, englishTextFile(), "")
    End Function

    ''' <summary>
    ''' Adds a plugin group's title to the English text data, once.
    ''' </summary>
    Public Sub addTitle2englishText(ByVal title As String)
        If Len(title) = 0 Then Exit Sub
        If Len(readINI("GROUP-TITLES", title, englishTextFile(), "")) = 0 Then writeINI("GROUP-TITLES", title, title, englishTextFile())
    End Sub

    Public Function isRunningAsAdministrator() As Boolean
        Return New Security.Principal.WindowsPrincipal(Security.Principal.WindowsIdentity.GetCurrent()).IsInRole(Security.Principal.WindowsBuiltInRole.Administrator)
    End Function

    ''' <summary>
    ''' Whole seconds from 1970-01-01 UTC to the given time.
    ''' </summary>
    Public Function getUnixTime(ByVal time As DateTime) As Long
        Return CLng(Math.Floor((time.ToUniversalTime() - New DateTime(1970, 1, 1, 0, 0, 0, DateTimeKind.Utc)).TotalSeconds))
    End Function

    ''' <summary>
    ''' The program's version: all four parts when full is True, else major.minor.
    ''' </summary>
    Public Function getApplicationVersion(ByVal full As Boolean) As String
        Dim version As Version = Reflection.Assembly.GetExecutingAssembly().GetName().Version
        If full Then Return version.ToString()
        Return version.ToString(2)
    End Function

    ''' <summary>
    ''' Closes the running program exeName before cleaning. autoClose closes it without asking,
    ''' ask puts a Yes/No question naming it first, justSkip never offers to close it. True once it
    ''' no longer runs; False when it is left running.
    ''' </summary>
    Public Function rule_CloseThisApp(ByVal autoClose As Boolean, ByVal ask As Boolean, ByVal justSkip As Boolean, ByVal exeName As String, ByVal path2plugin As String, ByVal title As String) As Boolean
        Dim running() As Process = Process.GetProcessesByName(Path.GetFileNameWithoutExtension(exeName))
        If running.Length = 0 Then Return True
        If justSkip Then Return False
        If ask Then
            If MsgBox(title & " (" & exeName & ") is running. Close it before cleaning?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, JupiterSettings.softwareTitle) = MsgBoxResult.No Then Return False
        ElseIf autoClose = False Then
            Return False
        End If
        For Each p As Process In running
            Try
                If p.CloseMainWindow() = False OrElse p.WaitForExit(5000) = False Then p.Kill()
                p.WaitForExit(5000)
            Catch ex As Exception
            End Try
        Next
        Return Process.GetProcessesByName(Path.GetFileNameWithoutExtension(exeName)).Length = 0
    End Function

    ''' <summary>
    ''' Hides a page panel of form.
    ''' </summary>
    Public Sub panelHide(ByVal panel As Panel, ByVal form As Form)
        panel.Visible = False
    End Sub

    ''' <summary>
    ''' Shows a page panel of form at its top left, in front of the other pages.
    ''' </summary>
    Public Sub panelShow(ByVal panel As Panel, ByVal form As Form)
        panel.Location = New Point(0, 0)
        panel.Visible = True
        panel.BringToFront()
    End Sub

End Module
End Namespace
