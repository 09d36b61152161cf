' Builds and drives the plugin editor window, which lists the plugin .ini files found in
' pluginsFolder and lets the user filter and inspect them. On load, the form sets its title, reads
' the embedded command reference and hides every panel. It then fills the plugin list and shows
' only the file-list panel. loadFilesIntoFileListBox keeps fileListBox and programsList in step,
' entry for entry, so an index chosen in programsList finds its file path at the same index in
' fileListBox. The same pass writes index files and icons to a folder on the desktop. newUID and
' the revision button fill form fields with values derived from the plugins folder and the clock.
Imports System.IO

Namespace CleanSpace
Partial Public Class PluginEditor
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Button41 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Full-text filter: when it is not empty, a plugin is listed only if its whole .ini text
    ''' contains this text, ignoring case.
    ''' </summary>
    Friend WithEvents searchBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents Button42 As System.Windows.Forms.Button
    Friend WithEvents Button43 As System.Windows.Forms.Button
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Button44 As System.Windows.Forms.Button
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    ''' <summary>
    ''' Family values that are copied into ComboBox2 when the form loads.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    ''' <summary>
    ''' Family filter: when its text is not empty, only plugins whose GENERAL/FAMILY matches it
    ''' exactly are listed.
    ''' </summary>
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Button45 As System.Windows.Forms.Button
    ''' <summary>
    ''' When checked, plugins whose revision is newer than 180 days are hidden, and each change
    ''' reloads the list.
    ''' </summary>
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents CheckBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button46 As System.Windows.Forms.Button
    Friend WithEvents PanelRenameDescriptions As System.Windows.Forms.Panel
    Friend WithEvents Button47 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Button48 As System.Windows.Forms.Button
    Friend WithEvents TextBoxRD As System.Windows.Forms.TextBox
    Friend WithEvents allDescriptions As System.Windows.Forms.ListBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents AllDescr As System.Windows.Forms.ListBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox

    ' Form start
    Private Sub PluginEditor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim arch As String = ""
        ' The process bitness, not the OS bitness, goes into the window title, so a 32-bit process
        ' on a 64-bit system shows "32bit".
        If Environment.Is64BitProcess Then arch = "64bit" Else arch = "32bit"
        Me.Icon = System.Drawing.Icon.ExtractAssociatedIcon(Application.ExecutablePath)
        Me.Text = JupiterSettings.softwareTitle & " " & sysCore.getApplicationVersion(True) & " / " & arch
        Dim a As System.Reflection.Assembly = Me.GetType.Assembly
        Dim resName As String = a.GetName().Name
        ' The resource name is the assembly name followed by ".CommandsLIST.txt", so it depends on
        ' how the text file is embedded in the project.
        Dim stream = a.GetManifestResourceStream(resName & ".CommandsLIST.txt")
        Dim reader = New StreamReader(stream)
        commandsList.Text = reader.ReadToEnd
        reader.Close()
        commandsList.Text = Processing.convertSpecialVariables(commandsList.Text, "000", "")
        SysCore.panelHide(panelFileList, Me)
        SysCore.panelHide(panelDetection, Me)
        SysCore.panelHide(panelEditProgramInfo, Me)
        SysCore.panelHide(panelAddNewApp, Me)
        SysCore.panelHide(panelCleaningOptions, Me)
        SysCore.panelHide(panelCloseBeforeCleanup, Me)
        SysCore.panelHide(panelCommands, Me)
        SysCore.panelHide(panelResults, Me)
        SysCore.panelHide(panelAddDescription, Me)
        SysCore.panelHide(panelAddONDELETE, Me)
        SysCore.panelHide(panelAddONSELECT, Me)
        SysCore.panelHide(PanelRenameDescriptions, Me)
        ' Copying every ComboBox1 entry gives the family filter the same choices as the family
        ' editor field.
        For i As Integer = 0 To ComboBox1.Items.Count - 1
            ComboBox2.Items.Add(ComboBox1.Items(i))
        Next
        ' The list is filled before the file-list panel is shown, so the first panel the user sees
        ' is already populated.
        loadFilesIntoFileListBox()
        panelShow(panelFileList, Me)
    End Sub


    'Load list of all
    Private Sub loadFilesIntoFileListBox()
        fileListBox.Items.Clear()
        programsList.Items.Clear()
        ' The export folder is emptied on each reload so that it holds only this pass's output.
        ' Files that cannot be deleted are skipped silently and stay in the folder.
        Dim pDir As String = System.Environment.GetFolderPath(System.Environment.SpecialFolder.DesktopDirectory) & "\cs-balista"
        If checkFolder(pDir) Then
            For Each toDelete As String In Directory.GetFiles(pDir)
                Try
                    File.Delete(toDelete)
                Catch ex As Exception
                    'Do nothing - just ignore
                End Try
            Next
        Else
            MkDir(pDir)
        End If
        ' These writers create or overwrite the three index files. They stay open for the whole
        ' loop and are closed only after it ends.
        Dim wrHash As New StreamWriter(pDir & "\index.hash")
        Dim wrGroups As New StreamWriter(pDir & "\index.groups")
        Dim wrRevisions As New StreamWriter(pDir & "\index.revisions")
        Dim titlesV As String = ""
        ' The list order follows the order in which Directory.GetFiles returns the files. Only
        ' names ending in ".ini" are processed.
        Dim files() As String = IO.Directory.GetFiles(pluginsFolder)
        Dim uuids As String = ""
        For Each fl As String In files
            If fl.EndsWith(".ini") Then
                Dim uid As String = sysCore.readINI("GENERAL", "UID", fl, "000")
                If Len(uid) > 0 Then
                    ' Wrapping in "|" makes the match cover whole UIDs only. For example, with
                    ' uuids "001|002|" the search text "|001|002|" contains "|002|" but not
                    ' "|02|". A duplicate only raises a warning, and the plugin is still
                    ' processed.
                    If ("|" & uuids).IndexOf("|" & uid & "|") = -1 Then
                        uuids &= uid & "|"
                    Else
                        MsgBox("UID " & uid & vbNewLine & "Mentioned twice in the plugins! Das caput!" & vbNewLine & "First file " & fl & vbNewLine & "Second you should search... Sorry.", vbExclamation, JupiterSettings.softwareTitle)
                    End If
                Else
                    ' A plugin without a UID is still listed and exported, and its empty UID goes
                    ' into the index lines and the icon name.
                    MsgBox(fl & " have no UID", vbExclamation, JupiterSettings.softwareTitle)
                End If
                Dim title As String = sysCore.readINI("GENERAL", "TITLE", fl, "???")
                Dim universal As String = sysCore.readINI("GENERAL", "UNIVERSAL", fl, "")
                Dim family As String = sysCore.readINI("GENERAL", "FAMILY", fl, "")
                Dim putToFileList As Boolean = True
                If CheckBox8.Checked Then
                    Dim rev As String = sysCore.readINI("GENERAL", "REVISION", fl, "")
                    If Len(rev) = 0 Then rev = "0"
                    ' 86400 * 180 is 180 days in seconds. With now = 1,700,000,000 the cutoff is
                    ' 1,684,448,000, so a revision of 1,690,000,000 is hidden. A missing revision
                    ' counts as 0 and always stays listed.
                    If Int(rev) > Int(sysCore.getUnixTime(DateTime.UtcNow) - (86400 * 180)) Then
                        putToFileList = False
                    End If
                End If
                If Len(ComboBox2.Text) > 0 Then
                    If ComboBox2.Text <> family Then
                        putToFileList = False
                    End If
                Else
                    'Do nothing here
                End If
                'Searching
                If Len(searchBox.Text) > 0 Then
                    ' The title filter is a case-insensitive substring match on TITLE only.
                    If LCase(title).IndexOf(LCase(searchBox.Text)) = -1 Then
                        putToFileList = False
                    End If
                End If
                'Searching
                If Len(searchBox2.Text) > 0 Then
                    ' The whole file is read only when the full-text filter is in use, so plain
                    ' reloads avoid this extra read.
                    Dim Reader As New IO.StreamReader(fl)
                    Dim SearchData As String = Reader.ReadToEnd
                    Reader.Close()
                    If LCase(SearchData).IndexOf(LCase(searchBox2.Text)) = -1 Then
                        putToFileList = False
                    End If
                End If
                If putToFileList Then
                    ' Both lists get one entry per listed plugin in the same order, which is the
                    ' index pairing that Button27_Click relies on.
                    fileListBox.Items.Add(fl)
                    If universal = "Y" Then
                        programsList.Items.Add(title & " *** Universal")
                    Else
                        programsList.Items.Add(title)
                    End If
                    Dim groupsCount As Integer = CInt(sysCore.readINI("GENERAL", "GROUPS-COUNT", fl, "0"))
                    ' titlesV records each exported title as "=title=". When several plugins share
                    ' a title, only the first one writes index lines and copies an icon, although
                    ' every one of them still appears in both lists.
                    If titlesV.IndexOf("=" & title & "=") < 0 Then
                        titlesV &= "=" & title & "="
                        ' The icon is expected next to the .ini with the same base name and is
                        ' copied as "<uid>.png", overwriting an existing copy.
                        File.Copy(fl.Replace(".ini", ".png"), pDir & "\" & uid & ".png", True)
                        ' Each entry is written as "'uid' => 'value',". Single quotes are removed
                        ' from the title, as from the groups below.
                        wrHash.WriteLine("'" & uid & "' => '" & title.Replace("'", "") & "',")
                        wrRevisions.WriteLine("'" & uid & "' => '" & sysCore.readINI("GENERAL", "REVISION", fl, "0") & "',")
                        Dim groups As String = ""
                        For i As Integer = 1 To groupsCount
                            Dim groupTitle As String = sysCore.readINI("GROUP-" & CStr(i), "TITLE", fl, "")
                            addTitle2englishText(groupTitle)
                            groups &= ", " & groupTitle
                        Next
                        ' Group titles are joined with a leading ", ". For example, groups "Cache"
                        ' and "Logs" give ", Cache, Logs", with single quotes stripped so the
                        ' quoted index entry stays intact.
                        groups = groups.Replace("'", "")
                        wrGroups.WriteLine("'" & uid & "' => '" & groups & "',")
                    End If
                End If
            End If
        Next
        wrRevisions.Close()
        wrGroups.Close()
        wrHash.Close()
        If programsList.Items.Count > 0 Then
            Try
                ' Restores the stored selection. A numeric value below the list count selects that
                ' row. A non-numeric value selects the first row. A numeric value past the end
                ' leaves the selection unchanged, and so does any exception.
                Dim selected As String = sGet("SELECTED-PLUGIN", "")
                If IsNumeric(selected) Then
                    If Int(selected) < programsList.Items.Count Then
                        programsList.SelectedIndex = Int(selected)
                    End If
                Else
                    programsList.SelectedIndex = 0
                End If
            Catch ex As Exception
                'Do not change
            End Try
        End If
    End Sub

    ' Refresh: the group titles of the plugin selected in the list
    Private Sub Button27_Click(sender As System.Object, e As System.EventArgs) Handles Button27.Click
        groupsBox.Items.Clear()
        ' With no selection there is no file to read, so the box is left empty.
        If programsList.SelectedIndex < 0 Then Exit Sub
        ' The selected title's index is reused in fileListBox, which holds the matching .ini path
        ' at the same position.
        Dim fl As String = fileListBox.Items(programsList.SelectedIndex)
        Dim groupsCount As Integer = CInt(sysCore.readINI("GENERAL", "GROUPS-COUNT", fl, "0"))
        For i As Integer = 1 To groupsCount
            groupsBox.Items.Add(sysCore.readINI("GROUP-" & CStr(i), "TITLE", fl, ""))
        Next
    End Sub

    ''' <summary>
    ''' A UID that no plugin in the plugins folder uses yet: one more than the highest numeric UID,
    ''' in three digits at least.
    ''' </summary>
    Private Function newUID() As String
        Dim highest As Integer = 0
        For Each fl As String In IO.Directory.GetFiles(pluginsFolder)
            If fl.EndsWith(".ini") Then
                Dim uid As String = sysCore.readINI("GENERAL", "UID", fl, "")
                ' Non-numeric UIDs are ignored, so they never affect the next number.
                If IsNumeric(uid) AndAlso CInt(uid) > highest Then highest = CInt(uid)
            End If
        Next
        ' The number is padded to at least three digits. For example, a highest UID of 41 gives
        ' "042", and 1234 gives "1235".
        Return Format(highest + 1, "000")
    End Function

    Private Sub Button42_Click(sender As System.Object, e As System.EventArgs) Handles Button42.Click
        ' newUID rescans the folder on every call and reserves nothing, so two calls return the
        ' same value until a plugin with that UID is saved.
        TextBox15.Text = newUID()
    End Sub

    Private Sub Button43_Click(sender As System.Object, e As System.EventArgs) Handles Button43.Click
        TextBox13.Text = newUID()
    End Sub

    ' Now: the revision in Unix time
    Private Sub Button45_Click(sender As System.Object, e As System.EventArgs) Handles Button45.Click
        ' The revision is written in the same Unix-seconds unit that the CheckBox8 age filter
        ' compares against.
        TextBox20.Text = sysCore.getUnixTime(DateTime.UtcNow).ToString()
    End Sub

    Private Sub CheckBox8_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles CheckBox8.CheckedChanged
        ' Rebuilding the list applies the new filter state at once. It also empties and rewrites
        ' the export folder.
        loadFilesIntoFileListBox()
    End Sub

End Class
End Namespace
