' Exercises the plugin editor form as a user would, against a private plugins folder. Each test
' instance writes two plugin INI files, alpha (UID 007, two groups) and beta (UID 012, universal,
' one ONDELETE rule). It points Detection.pluginsFolder at that folder before building the editor,
' because the listing checks expect the editor to read plugins from there. Tests set controls
' directly, press buttons with PerformClick, and call protected On… event methods through Raise
' for events with no public trigger. Flipping CheckBox8 either way is how the tests make the
' editor rebuild its list and export after a filter, a setting or a plugin file changes.
Imports System.Reflection
Imports CleanSpace

Public Class PluginEditorTests
    Implements IDisposable

    ''' <summary>
    ''' A fresh, uniquely named temp folder for each test instance, so plugin files written by one
    ''' test never show up in another.
    ''' </summary>
    Private ReadOnly _plugins As String = NewFolder()
    Private ReadOnly _editor As PluginEditor

    Public Sub New()
        ' Set before the editor is constructed, since every listing check below expects plugins
        ' from this folder.
        Detection.pluginsFolder = _plugins
        WritePlugin(_plugins, "alpha", "[GENERAL]", "UID=007", "TITLE=Alpha Browser", "FAMILY=FireFox-based browsers", "REVISION=100",
                    "GROUPS-COUNT=2", "[GROUP-1]", "TITLE=Cache files", "[GROUP-2]", "TITLE=History")
        ' The revision is the current Unix time rather than a fixed number. UNIVERSAL=Y is what
        ' the " *** Universal" suffix on beta's entry is checked against.
        WritePlugin(_plugins, "beta", "[GENERAL]", "UID=012", "TITLE=Beta Player", "UNIVERSAL=Y", "GROUPS-COUNT=1",
                    "REVISION=" & sysCore.getUnixTime(DateTime.UtcNow), "[GROUP-1]", "TITLE=Cache files", "ONDELETE-1=FILE %TMP%\beta.log")
        _editor = New PluginEditor()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        _editor.Dispose()
    End Sub

    Private Function Export() As String
        ' The desktop folder that opening the editor is expected to fill with icons and index
        ' files.
        Return Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory) & "\cs-balista"
    End Function

    Private Sub Raise(ByVal control As Control, ByVal onEvent As String, ByVal args As EventArgs)
        ' Invokes a non-public instance method by name with the given event args, such as
        ' OnMouseClick, to fire handlers that have no PerformClick.
        control.GetType().GetMethod(onEvent, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {args})
    End Sub

    <Fact>
    Public Sub OpeningListsThePluginsAndWritesTheExport()
        ' The stale file lets a later check show that opening the editor clears the export folder
        ' before writing it.
        Directory.CreateDirectory(Export())
        File.WriteAllText(Export() & "\stale.png", "old")
        _editor.Show()
        ' The caption is the product title, the full version and the process bitness, joined by a
        ' space and by " / ".
        Assert.Equal(JupiterSettings.softwareTitle & " " & sysCore.getApplicationVersion(True) & " / " & If(Environment.Is64BitProcess, "64bit", "32bit"), _editor.Text)
        ' The commands text is expected to name rule keywords and to show environment folders
        ' already expanded, with no %A% token left.
        Assert.Contains("SQLITE TABLE", _editor.commandsList.Text)
        Assert.Contains(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), _editor.commandsList.Text)
        Assert.DoesNotContain("%A%", _editor.commandsList.Text)
        ' Sorted before comparing, so the check does not depend on the order in which files are
        ' enumerated.
        Assert.Equal({"Alpha Browser", "Beta Player *** Universal"}, _editor.programsList.Items.Cast(Of String)().OrderBy(Function(t) t))
        ' fileListBox runs parallel to programsList: the same index gives the listed program's INI
        ' path.
        Assert.Equal(Path.Combine(_plugins, "beta.ini"), _editor.fileListBox.Items(_editor.programsList.Items.IndexOf("Beta Player *** Universal")))
        Assert.Equal(0, _editor.programsList.SelectedIndex)
        Assert.False(File.Exists(Export() & "\stale.png"))
        ' One icon per plugin, named by UID rather than by file name.
        Assert.True(File.Exists(Export() & "\007.png") And File.Exists(Export() & "\012.png"))
        Assert.Equal({"'007' => 'Alpha Browser',", "'012' => 'Beta Player',"}, File.ReadAllLines(Export() & "\index.hash").OrderBy(Function(l) l))
        ' Each group title is preceded by ", ", so alpha's two groups give ", Cache files,
        ' History".
        Assert.Equal({"'007' => ', Cache files, History',", "'012' => ', Cache files',"}, File.ReadAllLines(Export() & "\index.groups").OrderBy(Function(l) l))
        ' Only alpha's fixed revision is checked; beta's follows the clock.
        Assert.Contains("'007' => '100',", File.ReadAllLines(Export() & "\index.revisions"))
        ' The language file next to the editor's assembly is expected to gain a GROUP-TITLES entry
        ' whose key and value are both the group title.
        Dim englishText As String = Path.GetDirectoryName(GetType(PluginEditor).Assembly.Location) & "\lang\english.ini"
        Assert.Equal("History", sysCore.readINI("GROUP-TITLES", "History", englishText, ""))
        ' A quote in a title would end the entry early, so it is left out, as in the groups.
        WritePlugin(_plugins, "delta", "[GENERAL]", "UID=099", "TITLE=Dad's Player", "GROUPS-COUNT=0")
        _editor.CheckBox8.Checked = True
        Assert.Contains("'099' => 'Dads Player',", File.ReadAllLines(Export() & "\index.hash"))
    End Sub

    <Fact>
    Public Sub TheListFollowsItsFiltersAndTheStoredSelection()
        ' Stored selection index; the final checks expect it to be applied once every filter is
        ' empty again.
        SetSetting("", "SELECTED-PLUGIN", "1")
        ' This box filters by file content, and only beta's file contains ONDELETE.
        _editor.searchBox2.Text = "ONDELETE"
        _editor.Show()
        Assert.Equal(New Object() {"Beta Player *** Universal"}, _editor.programsList.Items.Cast(Of Object)().ToArray())
        _editor.searchBox2.Text = ""
        ' Title search ignores case: "alpha" finds "Alpha Browser".
        _editor.searchBox.Text = "alpha"
        _editor.CheckBox8.Checked = True
        Assert.Equal(New Object() {"Alpha Browser"}, _editor.programsList.Items.Cast(Of Object)().ToArray())
        _editor.searchBox.Text = ""
        ' No plugin has FAMILY Windows, so the list is expected to be empty.
        _editor.ComboBox2.SelectedItem = "Windows"
        _editor.CheckBox8.Checked = False
        Assert.Empty(_editor.programsList.Items)
        ' Alpha's FAMILY value keeps only alpha, as beta has no FAMILY.
        _editor.ComboBox2.SelectedItem = "FireFox-based browsers"
        _editor.CheckBox8.Checked = True
        Assert.Equal(New Object() {"Alpha Browser"}, _editor.programsList.Items.Cast(Of Object)().ToArray())
        _editor.ComboBox2.SelectedItem = ""
        _editor.CheckBox8.Checked = False
        Assert.Equal(1, _editor.programsList.SelectedIndex)
        ' A stored value that is not a number falls back to the first item.
        SetSetting("", "SELECTED-PLUGIN", "x")
        _editor.CheckBox8.Checked = True
        Assert.Equal(0, _editor.programsList.SelectedIndex)
    End Sub

    <Fact>
    Public Sub ADuplicateUidWarnsAndIsStillListed()
        ' Gamma reuses alpha's UID 007.
        WritePlugin(_plugins, "gamma", "[GENERAL]", "UID=007", "TITLE=Gamma", "GROUPS-COUNT=0")
        ' Answers OK so Show does not block on the warning, and records its text.
        Using answer As New MessageBoxAnswer(DialogResult.OK)
            _editor.Show()
            Assert.Single(answer.Texts)
            Assert.StartsWith("UID 007", answer.Texts(0))
        End Using
        ' Both plugins sharing UID 007 stay listed, alongside beta.
        Assert.Equal(3, _editor.programsList.Items.Count)
    End Sub

    <Fact>
    Public Sub RenamingADescriptionRewritesEveryGroupWithThatTitle()
        _editor.Show()
        ' Button46 swaps the file list panel for the rename panel.
        _editor.Button46.PerformClick()
        Assert.True(_editor.PanelRenameDescriptions.Visible)
        Assert.False(_editor.panelFileList.Visible)
        ' Distinct group titles across all plugins, in sorted order; "Cache files" appears once
        ' although both plugins use it.
        Assert.Equal(New Object() {"Cache files", "History"}, _editor.allDescriptions.Items.Cast(Of Object)().ToArray())
        _editor.allDescriptions.SelectedIndex = 0
        ' A mouse click, not a selection change alone, loads the chosen title into TextBoxRD.
        Raise(_editor.allDescriptions, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0))
        Assert.Equal("Cache files", _editor.TextBoxRD.Text)
        Assert.Contains("**** Cache ****", _editor.AllDescr.Items.Cast(Of String)())
        _editor.TextBoxRD.Text = "Cached pages"
        ' Button48 renames every group with the matching TITLE in every plugin file and gives each
        ' a non-empty TITLE-EDITED key. Other groups, such as alpha's History, keep their title.
        _editor.Button48.PerformClick()
        For Each plugin As String In {"alpha.ini", "beta.ini"}
            Assert.Equal("Cached pages", sysCore.readINI("GROUP-1", "TITLE", Path.Combine(_plugins, plugin), ""))
            Assert.NotEqual("", sysCore.readINI("GROUP-1", "TITLE-EDITED", Path.Combine(_plugins, plugin), ""))
        Next
        Assert.Equal("History", sysCore.readINI("GROUP-2", "TITLE", Path.Combine(_plugins, "alpha.ini"), ""))
        ' With CheckBox10 ticked, only History, the title left unrenamed, is expected in the list.
        _editor.CheckBox10.Checked = True
        Assert.Equal(New Object() {"History"}, _editor.allDescriptions.Items.Cast(Of Object)().ToArray())
        _editor.Button47.PerformClick()
        Assert.True(_editor.panelFileList.Visible)
        Assert.False(_editor.PanelRenameDescriptions.Visible)
    End Sub

    <Fact>
    Public Sub ComposingAnOndeleteLine()
        _editor.Show()
        sysCore.panelShow(_editor.panelAddONDELETE, _editor)
        ' Adding with no rule type chosen adds nothing and keeps the panel open.
        _editor.Button40.PerformClick()
        Assert.Equal("", _editor.TextBox10.Text)
        Assert.True(_editor.panelAddONDELETE.Visible)
        ' The third type fills its five fields with defaults.
        _editor.radioDELETE3.Checked = True
        Assert.Equal({"Y", "*", "NONE", "*", "NONE"}, {_editor.p1i.Text, _editor.p2i.Text, _editor.p3i.Text, _editor.p4i.Text, _editor.p5i.Text})
        ' The second type shows p2i, and hides and clears p3i.
        _editor.radioDELETE2.Checked = True
        Assert.True(_editor.p2i.Visible)
        Assert.False(_editor.p3i.Visible)
        Assert.Equal("", _editor.p3i.Text)
        _editor.p1i.Text = ""
        _editor.TextBox18.Text = "%TMP%"
        ' Button44 appends a pair of backticks to the path box.
        _editor.Button44.PerformClick()
        Assert.Equal("%TMP%``", _editor.TextBox18.Text)
        ' The composed line is appended to TextBox10 with a line break, and the view returns to
        ' the cleaning options.
        _editor.Button40.PerformClick()
        Assert.Equal("FILES NONE %TMP%``" & vbNewLine, _editor.TextBox10.Text)
        Assert.False(_editor.panelAddONDELETE.Visible)
        Assert.True(_editor.panelCleaningOptions.Visible)
        sysCore.panelShow(_editor.panelAddONDELETE, _editor)
        ' Button39 cancels back to the cleaning options without adding.
        _editor.Button39.PerformClick()
        Assert.False(_editor.panelAddONDELETE.Visible)
        Assert.True(_editor.panelCleaningOptions.Visible)
    End Sub

    <Fact>
    Public Sub TheBacktickButtonsCopyABacktick()
        _editor.Show()
        ' The two buttons sit on different panels, so each panel is shown first. Resetting the
        ' clipboard to "x" makes each copy visible.
        For Each copy As Button In {_editor.Button41, _editor.Button30}
            Clipboard.SetText("x")
            sysCore.panelShow(CType(copy.Parent, Panel), _editor)
            copy.PerformClick()
            Assert.Equal("`", Clipboard.GetText())
        Next
    End Sub

    <Fact>
    Public Sub TheCleaningOptionsPageRefreshesItsGroupsAndProUnticksTheDefault()
        _editor.Show()
        _editor.programsList.SelectedIndex = _editor.programsList.Items.IndexOf("Alpha Browser")
        sysCore.panelShow(_editor.panelCleaningOptions, _editor)
        ' Button27 refills groupsBox from the plugin selected in programsList, here alpha.
        _editor.Button27.PerformClick()
        Assert.Equal(New Object() {"Cache files", "History"}, _editor.groupsBox.Items.Cast(Of Object)().ToArray())
        _editor.CheckBox1.Checked = True
        _editor.CheckBox9.Checked = True
        Assert.False(_editor.CheckBox1.Checked)
    End Sub

    <Fact>
    Public Sub ThePlusButtonsGiveAnUnusedUidAndNowGivesTheUnixTime()
        ' A non-numeric UID must be passed over when a new one is chosen.
        WritePlugin(_plugins, "delta", "[GENERAL]", "UID=ABC", "TITLE=Delta")
        _editor.Show()
        sysCore.panelShow(_editor.panelEditProgramInfo, _editor)
        _editor.Button42.PerformClick()
        ' Expected "013": one past 012, the highest numeric UID, kept at three digits.
        Assert.Equal("013", _editor.TextBox15.Text)
        Dim before As Long = sysCore.getUnixTime(DateTime.UtcNow)
        _editor.Button45.PerformClick()
        ' The Unix time must fall within two seconds after the moment read before the click.
        Assert.InRange(CLng(_editor.TextBox20.Text), before, before + 2)
        sysCore.panelShow(_editor.panelAddNewApp, _editor)
        _editor.Button43.PerformClick()
        Assert.Equal("013", _editor.TextBox13.Text)
    End Sub

    <Fact>
    Public Sub TheDetectionLinkCopiesTheExeName()
        _editor.Show()
        sysCore.panelShow(_editor.panelDetection, _editor)
        _editor.TextBox4.Text = "player.exe"
        ' LinkLabel has no PerformClick, so OnLinkClicked is raised with its first link.
        Raise(_editor.LinkLabel3, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(_editor.LinkLabel3.Links(0)))
        Assert.Equal("player.exe", _editor.TextBox21.Text)
    End Sub

    <Fact>
    Public Sub TheCleanerDialogOpensOnItsFirstPage()
        Using dialog As New Global.App.Dialogs.CleanerForm()
            dialog.Show()
            Dim client As New Drawing.Rectangle(Drawing.Point.Empty, dialog.ClientSize)
            ' Only the button panel lies inside the client area; every other page sits outside it.
            Assert.True(client.Contains(dialog.ButtonPanel.Bounds))
            For Each page As Control In dialog.Controls
                If page IsNot dialog.ButtonPanel Then Assert.False(client.IntersectsWith(page.Bounds), page.Name)
            Next
            Dim count As Integer = dialog.Controls.Count
            ' Cancelling the close keeps the form alive, and the unchanged control count shows
            ' that closing does not tear the pages down.
            AddHandler dialog.FormClosing, Sub(sender, e) e.Cancel = True
            dialog.Close()
            Assert.Equal(count, dialog.Controls.Count)
        End Using
    End Sub

End Class
