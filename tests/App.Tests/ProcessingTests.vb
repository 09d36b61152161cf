' Runs plugin cleaning rules through Processing against real files, SQLite databases, an INI file,
' HKCU registry keys, processes and the clipboard. Each test builds a one-group plugin with
' GroupPlugin, or writes one directly. It then calls processingONDELETEpluginAll with False to
' scan only or True to clean, and checks the returned tuple and the data left behind. The tuple's
' first item is the report text. The tests expect the second item to stay empty, the third to hold
' the size found, and the fourth the size removed, which is zero on a scan. Registry data sits
' under a per-instance key that Dispose deletes.
Imports System.Data.SQLite
Imports Microsoft.Win32
Imports CleanSpace

Public Class ProcessingTests
    Implements IDisposable

    ''' <summary>
    ''' Rule targets and plugin files live in separate temp folders.
    ''' </summary>
    Private ReadOnly _dir As String = NewFolder()
    Private ReadOnly _plugins As String = NewFolder()
    ''' <summary>
    ''' The GUID makes the key unique per test instance. _reg names the same key in the
    ''' HKEY_CURRENT_USER\ form that rule lines use.
    ''' </summary>
    Private ReadOnly _regPath As String = "Software\AppTests\" & Guid.NewGuid().ToString("N")
    Private ReadOnly _reg As String = "HKEY_CURRENT_USER\" & _regPath

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Passing False keeps this from throwing when a test never created the key.
        Registry.CurrentUser.DeleteSubKeyTree(_regPath, False)
    End Sub

    Private Function GroupPlugin(ParamArray groupLines() As String) As String
        ' Every generated plugin has UID 500 and one group. Each argument becomes ONDELETE-1,
        ' ONDELETE-2, … in the order given.
        Dim lines As New List(Of String) From {"[GENERAL]", "UID=500", "GROUPS-COUNT=1", "[GROUP-1]"}
        For i As Integer = 0 To groupLines.Length - 1
            lines.Add("ONDELETE-" & (i + 1) & "=" & groupLines(i))
        Next
        ' A GUID file name, so several plugins written in one test do not overwrite each other.
        Return WritePlugin(_plugins, Guid.NewGuid().ToString("N"), lines.ToArray())
    End Function

    Private Function Touch(ByVal relative As String, Optional ByVal length As Integer = 10) As String
        Dim file As String = Path.Combine(_dir, relative)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        ' New Byte(length - 1) holds exactly length zero bytes, and a length of 0 gives an empty
        ' file. Parent folders are created first.
        IO.File.WriteAllBytes(file, New Byte(length - 1) {})
        Return file
    End Function

    ''' <summary>Runs statement once with each row's values as @v0, @v1, …, or once without values when no row is given.</summary>
    Private Sub Sql(ByVal db As String, ByVal statement As String, ParamArray rows() As IList)
        Using connection As New SQLiteConnection("Data Source=" & db & ";")
            connection.Open()
            ' With no rows, one empty row makes the statement run once without parameters; CREATE
            ' TABLE is sent this way.
            For Each row As IList In If(rows.Length = 0, {New Object() {}}, rows)
                Using command As SQLiteCommand = connection.CreateCommand()
                    command.CommandText = statement
                    For i As Integer = 0 To row.Count - 1
                        command.Parameters.AddWithValue("@v" & i, row(i))
                    Next
                    command.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

    Private Function Rows(ByVal db As String, ByVal query As String) As String
        Using connection As New SQLiteConnection("Data Source=" & db & ";")
            connection.Open()
            Using command As SQLiteCommand = connection.CreateCommand()
                command.CommandText = query
                ' Joins column 0 of each result row with commas, so no rows give "" and two hosts
                ' give "a,b".
                Return String.Join(",", From row As Object In command.ExecuteReader() Select value = CType(row, IDataRecord)(0).ToString())
            End Using
        End Using
    End Function

    ''' <summary>A folder tree, a cookie table, an INI value, registry values and keys, and Firefox places.</summary>
    Private Function EverythingPlugin() As String
        ' The 90-byte length feeds the size checked in the scan report.
        Touch("one.tmp", 90)
        Touch("tree\a.tmp", 5)
        ' Files under tree\keep and files that are not .tmp are expected to survive the FOLDER
        ' rule's keep and *.tmp arguments.
        Touch("tree\keep\b.tmp")
        Touch("tree\sub\c.tmp")
        Touch("tree\sub\c.txt")
        ' An empty folder, expected to be reported on a scan and removed on a clean.
        Directory.CreateDirectory(Path.Combine(_dir, "tree\empty"))
        Sql(Path.Combine(_dir, "cookies.sqlite"), "CREATE TABLE moz_cookies (host TEXT, name TEXT)")
        Sql(Path.Combine(_dir, "cookies.sqlite"), "INSERT INTO moz_cookies VALUES (@v0, @v1)", {"ads.example", "a"}, {"keep.example", "b"})
        ' Hosts listed in cookie-keeper.txt in the settings folder are expected to be spared by
        ' the cookie table rule.
        File.WriteAllText(sysCore.getProgramSettingsDirectoryIn_AppDataRoaming() & "\cookie-keeper.txt", "keep.example")
        File.WriteAllLines(Path.Combine(_dir, "app.ini"), {"[Recent]", "File1=secret.txt"})
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(_regPath)
            key.SetValue("pair", "abc")
            ' Values under "folder" whose name contains "keep" are to stay; mru1 is to go.
            key.CreateSubKey("folder").SetValue("mru1", "x")
            key.CreateSubKey("folder").SetValue("keepme", "y")
            ' A nested child key, so the tree rule has to reach below the first level.
            key.CreateSubKey("tree\child").SetValue("v", "12345")
        End Using
        Sql(Path.Combine(_dir, "places.sqlite"), "CREATE TABLE moz_places (id INTEGER, url TEXT, favicon_id TEXT)")
        Sql(Path.Combine(_dir, "places.sqlite"), "CREATE TABLE moz_bookmarks (id INTEGER, type INTEGER, fk INTEGER)")
        Sql(Path.Combine(_dir, "places.sqlite"), "INSERT INTO moz_places VALUES (@v0, @v1, @v2)", {1, "http://kept", "7"}, {2, "http://gone", "8"})
        ' The bookmark row with fk 1 points at place 1, which is expected to be kept while
        ' unbookmarked place 2 is removed.
        Sql(Path.Combine(_dir, "places.sqlite"), "INSERT INTO moz_bookmarks VALUES (@v0, @v1, @v2)", {1, 1, 1})
        Return GroupPlugin("FILE " & _dir & "\one.tmp",
                      "FOLDER Y * keep *.tmp NONE " & _dir & "\tree",
                      "SQLITE TABLE moz_cookies " & _dir & "\cookies.sqlite FF-COOKIE-MANAGER",
                      "INI Recent File1 NULL " & _dir & "\app.ini",
                      "REGPAIR " & _reg & "\pair",
                      "REGFOLDER ALL keep " & _reg & "\folder",
                      "REGTREE ALL NONE ALL NONE " & _reg & "\tree",
                      "FFH " & _dir & "\places.sqlite")
    End Function

    <Fact>
    Public Sub ScanningReportsWhatAPluginWouldCleanAndDeletesNothing()
        ' False builds the report without deleting anything, as the last three checks confirm.
        Dim result = Processing.processingONDELETEpluginAll(False, Nothing, Nothing, EverythingPlugin())
        Dim report As String = result.Item1
        ' Reported size is the file length plus the path length. For example, a 20-character _dir
        ' gives a 28-character path, so 90 + 28 = 118 bytes.
        Assert.Contains(_dir & "\one.tmp - (" & (90 + Len(_dir & "\one.tmp")) & " bytes) " & vbCrLf, report)
        Assert.Contains("a.tmp", report)
        Assert.Contains("c.tmp", report)
        Assert.DoesNotContain("b.tmp", report)
        Assert.DoesNotContain("c.txt", report)
        Assert.Contains("empty Empty. Ready for deletion.", report)
        Assert.Contains("ads.examplea" & vbCrLf, report)
        Assert.DoesNotContain("keep.example", report)
        ' For the INI rule, the size is the length of the value "secret.txt": 10 characters.
        Assert.Contains(" [Recent] File1=secret.txt (10 bytes) ", report)
        Assert.Contains(_reg & "\pair - String 7 bytes,  value: ""abc"" ", report)
        Assert.Contains("mru1", report)
        Assert.DoesNotContain("keepme", report)
        Assert.Contains(_reg & "\tree\child - Ready for deletion", report)
        ' Place row 2's id, url and favicon_id appear run together.
        Assert.Contains("2http://gone8", report)
        Assert.DoesNotContain("http://kept", report)
        Assert.Equal("", result.Item2)
        Assert.True(result.Item3 > 0)
        Assert.Equal(0L, result.Item4)
        Assert.Equal(0L, result.Item5)
        ' After the scan, the file, the cookie rows and the registry value are all unchanged.
        Assert.True(File.Exists(Path.Combine(_dir, "one.tmp")))
        Assert.Equal("ads.example,keep.example", Rows(Path.Combine(_dir, "cookies.sqlite"), "SELECT host FROM moz_cookies"))
        Assert.Equal("abc", Registry.CurrentUser.OpenSubKey(_regPath).GetValue("pair"))
    End Sub

    <Fact>
    Public Sub CleaningDeletesWhatTheScanFound()
        Dim plugin As String = EverythingPlugin()
        Dim scan = Processing.processingONDELETEpluginAll(False, Nothing, Nothing, plugin)
        Dim result = Processing.processingONDELETEpluginAll(True, Nothing, Nothing, plugin)
        Assert.Equal("", result.Item2)
        ' Cleaning must remove exactly what the scan found: the found totals match, and the
        ' removed total equals the found total.
        Assert.Equal(scan.Item3, result.Item3)
        Assert.Equal(result.Item3, result.Item4)
        Assert.Contains("Deleted OK", result.Item1)
        Assert.False(File.Exists(Path.Combine(_dir, "one.tmp")))
        Assert.False(File.Exists(Path.Combine(_dir, "tree\a.tmp")))
        ' The empty folder goes, while the kept subfolder and the non-matching file stay.
        Assert.False(Directory.Exists(Path.Combine(_dir, "tree\empty")))
        Assert.True(File.Exists(Path.Combine(_dir, "tree\keep\b.tmp")))
        Assert.True(File.Exists(Path.Combine(_dir, "tree\sub\c.txt")))
        Assert.Equal("keep.example", Rows(Path.Combine(_dir, "cookies.sqlite"), "SELECT host FROM moz_cookies"))
        ' Expected "" rather than the default "gone": the entry reads back empty.
        Assert.Equal("", sysCore.readINI("Recent", "File1", Path.Combine(_dir, "app.ini"), "gone"))
        Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey(_regPath)
        Assert.Null(key.GetValue("pair"))
        Assert.Equal({"keepme"}, key.OpenSubKey("folder").GetValueNames())
        ' The whole tree key is deleted, not just its values.
        Assert.Null(key.OpenSubKey("tree"))
        Assert.Equal("1", Rows(Path.Combine(_dir, "places.sqlite"), "SELECT id FROM moz_places"))
    End Sub

    <Fact>
    Public Sub CleaningRunsResetsFaviconsAndClosesPrograms()
        Dim places As String = Path.Combine(_dir, "places.sqlite")
        Sql(places, "CREATE TABLE moz_places (id INTEGER, url TEXT, favicon_id TEXT)")
        Sql(places, "INSERT INTO moz_places VALUES (@v0, @v1, @v2)", {1, "http://a", "7"})
        ' Uses the system sleep and touch commands, so the test needs a platform that provides
        ' them.
        Dim sleeper As Process = Process.Start("sleep", "300")
        ' Both "ran" and "run" are expected, so the space inside the backtick token still
        ' separates two names. The RUN rule after CLOSE must still run.
        Processing.processingONDELETEpluginAll(True, Nothing, Nothing, GroupPlugin(
            "RFFI " & places, "RUN touch `" & Path.Combine(_dir, "ran") & " " & Path.Combine(_dir, "run") & "`", "CLOSE EXE NOASK sleep Sleeper", "RUN touch " & Path.Combine(_dir, "after")))
        Assert.Equal("", Rows(places, "SELECT favicon_id FROM moz_places"))
        Assert.True(File.Exists(Path.Combine(_dir, "ran")) And File.Exists(Path.Combine(_dir, "run")))
        ' NOASK closes the process without a prompt; it must exit within five seconds.
        Assert.True(sleeper.WaitForExit(5000))
        Assert.True(File.Exists(Path.Combine(_dir, "after")))
    End Sub

    <Fact>
    Public Sub AProgramLeftRunningStopsTheGroup()
        Dim sleeper As Process = Process.Start("sleep", "300")
        Dim left As String = Touch("left.tmp")
        Try
            ' Answering No to the prompt refuses to close the program.
            Using answer As New MessageBoxAnswer(DialogResult.No)
                Processing.processingONDELETEpluginAll(True, Nothing, Nothing, GroupPlugin("CLOSE EXE ASK sleep Sleeper", "FILE " & left))
                ' Exactly one prompt is expected, and it names the program.
                Assert.Contains("Sleeper", answer.Texts.Single())
            End Using
            Assert.False(sleeper.HasExited)
            ' The FILE rule after the refused CLOSE is not applied; the group stops there.
            Assert.True(File.Exists(left))
        Finally
            ' Ends the sleeper even when an assertion has failed.
            sleeper.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub UntickedGroupsAreSkipped()
        Dim byDefault As String = Touch("default.tmp")
        Dim unticked As String = Touch("unticked.tmp")
        Dim plugin As String = WritePlugin(_plugins, "skip", "[GENERAL]", "UID=501", "GROUPS-COUNT=3",
            "[GROUP-1]", "SELECTED-BY-DEFAULT=NO", "ONDELETE-1=FILE " & byDefault,
            "[GROUP-2]", "ONDELETE-1=FILE " & unticked, "[GROUP-3]", "SELECTED-BY-DEFAULT=NO", "ONDELETE-1=FILE " & Touch("ticked.tmp"))
        ' Stored choices are keyed UID_group under Checkboxes and override SELECTED-BY-DEFAULT
        ' both ways. Group 2 is on by default but unticked, and group 3 is off by default but
        ' ticked. Group 1 has no stored choice and stays off.
        SetSetting("Checkboxes", "501_2", "Unselected")
        SetSetting("Checkboxes", "501_3", "Selected")
        Processing.processingONDELETEpluginAll(True, Nothing, Nothing, plugin)
        Assert.True(File.Exists(byDefault))
        Assert.True(File.Exists(unticked))
        Assert.False(File.Exists(Path.Combine(_dir, "ticked.tmp")))
    End Sub

    <Fact>
    Public Sub CleaningKeepsDailyStatsInKilobytes()
        Dim stats As String = sysCore.getProgramSettingsDirectoryIn_AppDataRoaming() & "\stats.txt"
        ' Starting with no stats file shows which call creates it.
        File.Delete(stats)
        Dim target As String = Path.Combine(_dir, "stats.tmp")
        Dim plugin As String = GroupPlugin("FILE " & target)
        ' The file is sized so that its length plus its path length is 3000, that is 3 KB per
        ' clean. Touch runs inside the argument, so the file exists before the scan, and a scan
        ' must not write stats.
        Processing.processingONDELETEpluginAll(False, Nothing, Nothing, GroupPlugin("FILE " & Touch("stats.tmp", 3000 - Len(target))))
        Assert.False(IO.File.Exists(stats))
        Processing.processingONDELETEpluginAll(True, Nothing, Nothing, plugin)
        ' The first clean records the start day, and the later clean must keep it.
        Dim started As String = sysCore.readINI("START", "DAY-UNIX", stats, "")
        Assert.NotEqual("", started)
        Touch("stats.tmp", 3000 - Len(target))
        Processing.processingONDELETEpluginAll(True, Nothing, Nothing, plugin)
        Assert.Equal(started, sysCore.readINI("START", "DAY-UNIX", stats, ""))
        ' Two cleans of 3000 each give 6 KB under today's DATE-year-month-day key, with month and
        ' day written without leading zeros.
        Assert.Equal("6", sysCore.readINI("DAILY", "DATE-" & Now.Year & "-" & Now.Month & "-" & Now.Day, stats, ""))
        ' Adding 4 KB on another day gives 10, so getStatsULong_InKiloBytes sums every DAILY
        ' entry.
        sysCore.writeINI("DAILY", "DATE-2000-1-1", "4", stats)
        Assert.Equal(10UL, Processing.getStatsULong_InKiloBytes())
    End Sub

    <Fact>
    Public Sub TheRepeaterRunsTheNextRulesForEachItem()
        Touch("r1.tmp") : Touch("r2.tmp") : Touch("r3.tmp")
        ' Drives are counted as the DISKS repeater is expected to see them: fixed and ready.
        Dim fixedDrives As Integer = IO.DriveInfo.GetDrives().Count(Function(d) d.DriveType = IO.DriveType.Fixed And d.IsReady)
        ' NUMBERS 1 2 runs the next rule with %RPT% as 1, then 2. DISKS runs its rule once per
        ' drive, and OFF returns to single runs. The last rule rebuilds _dir from %TMP% plus the
        ' part of _dir after the temp path, keeping the leading separator.
        Dim report As String = Processing.processingONDELETEpluginAll(False, Nothing, Nothing, GroupPlugin(
            "REPEATER NUMBERS 1 2", "FILE " & _dir & "\r%RPT%.tmp", "REPEATER DISKS", "FILE " & _dir & "%RPT%r3.tmp", "REPEATER OFF", "FILE %TMP%" & _dir.Substring(Path.GetTempPath().Length - 1) & "\r%RPT%3.tmp")).Item1
        Assert.Contains("r1.tmp", report)
        Assert.Contains("r2.tmp", report)
        ' One "r3.tmp" per fixed ready drive from the DISKS rule, plus one from the rule after
        ' REPEATER OFF.
        Assert.Equal(fixedDrives + 1, report.Split({"r3.tmp"}, StringSplitOptions.None).Length - 1)
    End Sub

    <Fact>
    Public Sub TheClipboardIsListedAndCleared()
        Clipboard.SetText("copied words")
        Dim plugin As String = GroupPlugin("SPECIAL CLIPBOARD")
        ' A scan lists the clipboard text but leaves it in place.
        Assert.Contains("copied words", Processing.processingONDELETEpluginAll(False, Nothing, Nothing, plugin).Item1)
        Assert.True(Clipboard.ContainsText())
        Dim result = Processing.processingONDELETEpluginAll(True, Nothing, Nothing, plugin)
        Assert.Contains("Clipboard contains text:", result.Item1)
        Assert.False(Clipboard.ContainsText())
    End Sub

    <Fact>
    Public Sub SecureDeletionRunsEveryStepAndTheFileIsGone()
        ' Turns on all five secure deletion steps.
        For Each step1 As String In {"WriteRandom2randomPlaces", "OverwriteAll", "EmptyFileContentAfterOverwrite", "Rename2random", "SetOldDate"}
            SetSetting("", "SecureDeletion-" & step1, "Yes")
        Next
        SetSetting("", "WriteRandomCharactersToRandomPlaces-Level", "100")
        SetSetting("", "OverwriteContent-Level", "2")
        Dim sdelete As String = sysCore.getProgramSettingsDirectoryIn_AppDataRoaming() & "\sdelete.exe"
        Try
            Dim secret As String = Touch("secret.bin", 60000)
            ' Success is an empty string, and the folder must be empty afterwards.
            Assert.Equal("", Processing.securelyDeleteTheFile(secret, Nothing))
            Assert.Empty(Directory.GetFiles(_dir))
            ' A missing file gives a non-empty message both with every step on and with every step
            ' off.
            Assert.NotEqual("", Processing.securelyDeleteTheFile(Path.Combine(_dir, "missing.bin"), Nothing))
            For Each step1 As String In {"WriteRandom2randomPlaces", "OverwriteAll", "EmptyFileContentAfterOverwrite", "Rename2random", "SetOldDate"}
                SetSetting("", "SecureDeletion-" & step1, "No")
            Next
            Assert.NotEqual("", Processing.securelyDeleteTheFile(Path.Combine(_dir, "missing.bin"), Nothing))
            ' An sdelete.exe in the settings folder takes over, with the pass count of its setting.
            File.WriteAllText(sdelete, "#!/bin/sh" & vbLf & "echo ""$@"" > " & _dir & "/args.txt" & vbLf)
            ' Marks the script executable so it can be started.
            Process.Start("chmod", "+x " & sdelete.Replace("\", "/")).WaitForExit()
            SetSetting("", "SDelete-Level", "3")
            ' The script ignores its file argument, so even a path that does not exist returns "".
            Assert.Equal("", Processing.securelyDeleteTheFile(Path.Combine(_dir, "x.bin"), Nothing))
            ' The arguments start with the pass count from SDelete-Level, then -q.
            Assert.StartsWith("-p 3 -q ", File.ReadAllText(Path.Combine(_dir, "args.txt")))
        Finally
            File.Delete(sdelete)
            ' Removing settings.ini keeps the enabled steps and levels from carrying into other
            ' tests.
            File.Delete(sysCore.getProgramSettingsDirectoryIn_AppDataRoaming() & "\settings.ini")
        End Try
    End Sub

    <Fact>
    Public Sub TheProblemCheckNamesEachProblem()
        Dim appData As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
        ' Group 1 is admin-only and lists three checklist entries; group 2 has no checks of its
        ' own.
        Dim plugin As String = WritePlugin(_plugins, "problems", "[GENERAL]", "UID=502", "SPECIALV=Chromey", "GROUPS-COUNT=2",
            "[GROUP-1]", "ADMIN-ONLY=YES", "CHECKLIST=FFSIGNEDINUSER OPERASYNCDATA CHROMESYNCDATA", "[GROUP-2]")
        ' Without admin rights, the admin-only group reports translation 146 as a bulleted line;
        ' as administrator it reports nothing.
        Assert.Equal(If(sysCore.isRunningAsAdministrator(), "", "• " & sysCore.getTranslation("146") & vbCrLf), Processing.isAny_PROBLEMS_ForProcessingOfThisGroup(1, plugin))
        ' Creates, under the real AppData folders, the profile and data files that the three
        ' checklist entries are expected to detect.
        Directory.CreateDirectory(appData & "/Mozilla/FireFox/prof")
        File.WriteAllLines(appData & "/Mozilla/FireFox/profiles.ini", {"[Profile0]", "Path=prof"})
        File.WriteAllText(appData & "/Mozilla/FireFox/prof/signedInUser.json", New String("x"c, 101))
        Directory.CreateDirectory(appData & "/Opera Software/Opera Stable")
        File.WriteAllText(appData & "/Opera Software/Opera Stable/Preferences", "{""op_encryption_bootstrap_token"":1}")
        Dim sync As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) & "/Chromey/User Data/Default/Sync Data"
        Directory.CreateDirectory(sync)
        File.WriteAllText(sync & "/SyncData.sqlite3", "")
        ' Marking UID 502 unavailable puts translation 144 first in every group's problems.
        Processing.unavailablePrograms = {"502"}
        Try
            Dim problems As String = Processing.isAny_PROBLEMS_ForProcessingOfThisGroup(1, plugin)
            Assert.StartsWith("• " & sysCore.getTranslation("144") & vbCrLf, problems)
            Assert.Contains("• " & sysCore.getTranslation("147") & vbCrLf, problems)
            ' Translation 158 is expected twice among the checklist problems.
            Assert.Equal(2, problems.Split({sysCore.getTranslation("158")}, StringSplitOptions.None).Length - 1)
            ' Group 2 has only the unavailable-program problem.
            Assert.Equal("• " & sysCore.getTranslation("144") & vbCrLf, Processing.isAny_PROBLEMS_ForProcessingOfThisGroup(2, plugin))
        Finally
            ' Resets the shared static field so that later tests see no unavailable program.
            Processing.unavailablePrograms = {""}
        End Try
    End Sub

    <Fact>
    Public Sub OnSelectAlertsAndAsks()
        Dim plugin As String = WritePlugin(_plugins, "select", "[GENERAL]", "UID=503", "[GROUP-1]", "ONSELECT-1=ALERT Close the browser first",
                                           "ONSELECT-2=ASK Remove saved passwords?", "[GROUP-2]", "ONSELECT-1=ASK Sure?")
        Using answer As New MessageBoxAnswer(DialogResult.No)
            ' Answering No to the ASK gives False, and both boxes appear in rule order.
            Assert.False(Processing.processingONSELECTgroup(plugin, 1))
            Assert.Equal({"Close the browser first", "Remove saved passwords?"}, answer.Texts)
        End Using
        Using answer As New MessageBoxAnswer(DialogResult.Yes)
            ' Answering Yes to the only ASK gives True.
            Assert.True(Processing.processingONSELECTgroup(plugin, 2))
        End Using
    End Sub

    <Fact>
    Public Sub RuleLinesSplitOnSpacesAndBackticks()
        ' A backtick-enclosed token keeps its spaces and loses the backticks.
        Assert.Equal({"FILE", "C:\a b\c.txt"}, Processing.transplantation("FILE `C:\a b\c.txt`"))
        Assert.Equal({"RUN", "x", "a b", "c"}, Processing.transplantation("RUN x `a b` c"))
        ' A backtick inside a token is kept as a literal character.
        Assert.Equal({"A", "b`c"}, Processing.transplantation("A b`c"))
        ' Two spaces give an empty token between them.
        Assert.Equal({"A", "", "B"}, Processing.transplantation("A  B"))
        ' An empty line gives an empty array, not one empty token.
        Assert.Empty(Processing.transplantation(""))
    End Sub

    <Fact>
    Public Sub RulesOnWhatIsMissingReportNothing()
        ' Each rule points at a file, folder, INI, database or registry key that does not exist.
        Dim result = Processing.processingONDELETEpluginAll(True, Nothing, Nothing, GroupPlugin(
            "FILE " & _dir & "\none.tmp", "FILES * NONE " & _dir & "\nofolder", "INI S K NULL " & _dir & "\none.ini",
            "SQLITE TABLE t " & _dir & "\none.sqlite NONE", "REGPAIR " & _reg & "\none", "REGFOLDER ALL NONE " & _reg & "\none"))
        ' Missing targets yield an empty report, an empty second item and zero totals.
        Assert.Equal(New Tuple(Of String, String, Long, Long, Long)("", "", 0, 0, 0), result)
    End Sub

End Class
