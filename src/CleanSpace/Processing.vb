Imports System.IO
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.Data.SQLite

Namespace CleanSpace
''' <summary>
''' All fields are process-wide module state with no locking. The processing methods write to Label
''' controls and call Application.DoEvents, so they run on the UI thread, and each DoEvents call
''' lets UI events, such as a stop request, run in the middle of a rule.
''' </summary>
Module Processing
    ''' <summary>
    ''' Declared from Srclient.dll and called only by getSysRestorePoints in delete mode, once per
    ''' enumerated restore point, with that point's sequence number; the integer result is stored
    ''' but not examined.
    ''' </summary>
    <DllImport("Srclient.dll")>
    Public Function SRRemoveRestorePoint(ByVal index As Integer) As Integer
    End Function
    ''' <summary>
    ''' Takes the raw OS handle that callers pull from a FileStream's SafeFileHandle; the overwrite
    ''' routines call it periodically during long write loops, so buffered writes are pushed to the
    ''' disk before the progress label is refreshed.
    ''' </summary>
    Public Declare Function FlushFileBuffers Lib "kernel32" (ByVal hFile As Long) As Long
    ''' <summary>
    ''' Bound to the ANSI entry point, so the root path is marshalled as an ANSI string; the only
    ''' caller passes an empty path and a zero window handle from the SPECIAL RECYCLE BIN command.
    ''' </summary>
    Private Declare Ansi Function SHEmptyRecycleBin Lib "shell32.dll" Alias "SHEmptyRecycleBinA" (ByVal hWnd As Integer, _
        ByVal pszRootPath As String, ByVal dwFlags As Integer) As Integer
    ''' <summary>
    ''' Bit flags meant to be combined with Or; the recycle-bin call uses NOCONFIRMATION Or NOSOUND,
    ''' which is &amp;H5.
    ''' </summary>
    Private Const SHERB_NOCONFIRMATION As Integer = &H1
    Private Const SHERB_NOPROGRESSUI As Integer = &H2
    Private Const SHERB_NOSOUND As Integer = &H4

    ''' <summary>
    ''' Called right after emptying the bin so the shell refreshes the bin icon; its return value is
    ''' ignored.
    ''' </summary>
    Private Declare Function SHUpdateRecycleBinIcon Lib "shell32.dll" () As Integer

    ''' <summary>
    ''' Polled by every loop and at the start of most handlers; when True, the current walk unwinds
    ''' through each method's exit label, keeping whatever totals were gathered so far. This module
    ''' only reads it, so once it is True every later call here returns early until something else
    ''' clears it.
    ''' </summary>
    Public globalProcessingInterruptionFlag_STOP_NOW As Boolean = False
    ''' <summary>
    ''' Starts as one empty item, so each ONDELETE line runs exactly once with %RPT% expanding to
    ''' nothing. REPEATER NUMBERS or DISKS replaces it and REPEATER OFF restores the single empty
    ''' item. Being module-level, it keeps its value into later groups and later plugin runs until
    ''' changed.
    ''' </summary>
    Private repeaterArray() As String = {""}
    ''' <summary>
    ''' Set by processingONDELETEgroupX before each expansion, so convertSpecialVariables can
    ''' replace %RPT% with the item of the current repeater pass.
    ''' </summary>
    Private repeaterCurrentItem As String = ""
    ''' <summary>
    ''' Plugin UIDs checked by isAny_PROBLEMS_ForProcessingOfThisGroup; the default holds a single
    ''' empty string, so only a UID that reads as empty would match before the array is filled.
    ''' </summary>
    Public unavailablePrograms() As String = {""}
    ''' <summary>
    ''' Running byte count shown in progressDataLabel. It is zeroed when a group starts and when it
    ''' ends, and grows once per scanned folder in processingONDELETE_FilesInOneFolder.
    ''' </summary>
    Public forProgressDataLabel As Int64

    ''' <summary>
    ''' Formats a count with space-separated groups of three digits; zero and negative values return
    ''' "0". Example: 1234567 formats with leading literal spaces from the unused placeholders, the
    ''' checks strip them, and the result is 1 234 567.
    ''' </summary>
    Public Function giveNiceNumber(ByVal someNumber As Int64) As String
        If someNumber > 0 Then
            giveNiceNumber = String.Format("{0:### ### ### ###}", someNumber)
            ' Each check removes one leading space (code 32). The pattern has three literal spaces
            ' that can sit before the first digit of a short number, so three checks are enough. A
            ' positive value always yields at least one digit, so Substring(0, 1) always has a
            ' character to read.
            If Asc(giveNiceNumber.Substring(0, 1)) = 32 Then giveNiceNumber = giveNiceNumber.Substring(1)
            If Asc(giveNiceNumber.Substring(0, 1)) = 32 Then giveNiceNumber = giveNiceNumber.Substring(1)
            If Asc(giveNiceNumber.Substring(0, 1)) = 32 Then giveNiceNumber = giveNiceNumber.Substring(1)
        Else
            giveNiceNumber = "0"
        End If
    End Function

    ''' <summary>
    ''' Totals one plugin by calling processingONDELETEgroupX for every group from 1 to GROUPS-COUNT
    ''' that isCheckBoxSelected reports as checked, concatenating the texts and adding the three
    ''' sizes. A missing GROUPS-COUNT reads as "0" and yields an empty tuple; the INI string is
    ''' converted to Integer implicitly.
    ''' </summary>
    Public Function processingONDELETEpluginAll(ByVal deleteOn As Boolean, ByVal progressLabel As Label, ByVal progressDataLabel As Label, ByVal path2selectedPlugin As String) As Tuple(Of String, String, Int64, Int64, Int64)
        Dim errorsOutput As String = ""
        Dim succesOutput As String = ""
        Dim grandTotalWaster As Int64 = 0
        Dim grandTotalDeleted As Int64 = 0
        Dim grandTotalProblematic As Int64 = 0

        ' "000" is used when the plugin has no UID; the UID is the prefix of the stored checkbox
        ' keys and the value some placeholders are resolved with.
        Dim UID As String = readINI("GENERAL", "UID", path2selectedPlugin, "000")
        Dim groupsCount As Integer = readINI("GENERAL", "GROUPS-COUNT", path2selectedPlugin, "0")
        If groupsCount > 0 Then
            For i = 1 To groupsCount
                If isCheckBoxSelected(UID, i, path2selectedPlugin) = True Then   ' only if the current operation category (group of operations) is selected in the tree view (checked) then do the clean-up and so on.....
                    Dim temp As Tuple(Of String, String, Int64, Int64, Int64) = processingONDELETEgroupX(deleteOn, progressLabel, progressDataLabel, path2selectedPlugin, i)
                    errorsOutput = errorsOutput + temp.Item1
                    succesOutput = succesOutput + temp.Item2
                    grandTotalWaster = grandTotalWaster + temp.Item3
                    grandTotalDeleted = grandTotalDeleted + temp.Item4
                    grandTotalProblematic = grandTotalProblematic + temp.Item5

                    ' Checked only after the group's totals are added, so an interrupted group
                    ' still contributes its partial results and no later group starts.
                    If globalProcessingInterruptionFlag_STOP_NOW = True Then
                        Exit For
                    End If

                End If
            Next
        End If
        Return New Tuple(Of String, String, Int64, Int64, Int64)(errorsOutput, succesOutput, grandTotalWaster, grandTotalDeleted, grandTotalProblematic)
    End Function

    ''' <summary>
    ''' Runs one group: reads keys ONDELETE-1 to ONDELETE-30 of section GROUP-n and runs each
    ''' non-empty line once per repeaterArray item. An empty key is skipped rather than ending the
    ''' scan, so numbering may have gaps, but keys above 30 are never read. After the loop, delete
    ''' mode adds the deleted bytes to the daily stats file.
    ''' </summary>
    Public Function processingONDELETEgroupX(ByVal deleteOn As Boolean, ByVal progressLabel As Label, ByVal progressDataLabel As Label, ByVal path2selectedPlugin As String, ByVal groupID As Integer) As Tuple(Of String, String, Int64, Int64, Int64)
        Dim errorsOutput As String = ""
        Dim succesOutput As String = ""
        Dim grandTotalWaster As Int64 = 0
        Dim grandTotalDeleted As Int64 = 0
        Dim grandTotalProblematic As Int64 = 0

        ' The progress total is per group; FilesInOneFolder adds to it while folders are
        ' processed.
        forProgressDataLabel = 0
        Dim UID As String = readINI("GENERAL", "UID", path2selectedPlugin, "000")
        ' The group's section name GROUP-n comes from the groupID passed in, so the group
        ' numbering in the plugin must match the indexes the caller loops over.
        For i As Integer = 1 To 30
            Dim onDeleteCommand As String = readINI("GROUP-" + groupID.ToString, "ONDELETE-" + i.ToString, path2selectedPlugin, "")
            If Len(onDeleteCommand) > 0 Then
                ' For Each evaluates repeaterArray once when the loop starts, so a REPEATER
                ' command changes only the passes of the following ONDELETE lines. Example: after
                ' REPEATER NUMBERS 1 3, a next line FILE %A%\log%RPT%.txt runs three times, with
                ' %RPT% as 1, 2 and 3. An empty repeaterArray makes later lines run zero times.
                For Each repeatingItem In repeaterArray
                    repeaterCurrentItem = repeatingItem
                    onDeleteCommand = readINI("GROUP-" + groupID.ToString, "ONDELETE-" + i.ToString, path2selectedPlugin, "")
                    ' Commands that produce no tuple (RFFI, CLOSE, REPEATER, ALERT, or an unknown
                    ' word) leave this zero tuple, so they add nothing to the totals.
                    Dim temp As New Tuple(Of String, String, Int64, Int64, Int64)("", "", 0, 0, 0)
                    Dim onDeleteCommandLineElements() As String
                    ' Placeholders are expanded before splitting, so a substituted path that
                    ' contains spaces stays one element only if the plugin wraps it in backticks,
                    ' which transplantation treats as a quoted span.
                    onDeleteCommandLineElements = transplantation(convertSpecialVariables(onDeleteCommand, UID, path2selectedPlugin))

                    ' The first word is compared exactly and case-sensitively; the checks are
                    ' separate Ifs, and each line's first word matches at most one of them.
                    If onDeleteCommandLineElements(0) = "REGPAIR" Then
                        temp = processingONDELETE_registryPair(deleteOn, progressLabel, onDeleteCommandLineElements)
                    End If
                    ' REGFOLDER handles the values of one key (include filter, exclude filter, key
                    ' path); REGPAIR handles a single value given as a full path.
                    If onDeleteCommandLineElements(0) = "REGFOLDER" Then
                        temp = processingONDELETE_registryPairsInOneFolder(deleteOn, progressLabel, onDeleteCommandLineElements)
                    End If
                    ' REGTREE recurses through subkeys and may delete the keys themselves; see
                    ' processingONDELETE_registryTree for the element order.
                    If onDeleteCommandLineElements(0) = "REGTREE" Then
                        temp = processingONDELETE_registryTree(deleteOn, progressLabel, onDeleteCommandLineElements)
                    End If
                    If onDeleteCommandLineElements(0) = "FILE" Then
                        temp = processingONDELETE_file(deleteOn, progressLabel, onDeleteCommandLineElements)
                    End If
                    ' FILES handles one folder without descending into it; FOLDER below also
                    ' visits matching subfolders and removes those left empty.
                    If onDeleteCommandLineElements(0) = "FILES" Then
                        temp = processingONDELETE_FilesInOneFolder(deleteOn, progressLabel, progressDataLabel, onDeleteCommandLineElements)
                    End If
                    If onDeleteCommandLineElements(0) = "FOLDER" Then
                        temp = processingONDELETE_folders(deleteOn, progressLabel, progressDataLabel, True, onDeleteCommandLineElements)
                    End If
                    ' SQLITE needs TABLE as its second word; elements 2 to 4 are the table name,
                    ' the database path and a special-condition word such as FF-COOKIE-MANAGER.
                    If onDeleteCommandLineElements(0) = "SQLITE" And onDeleteCommandLineElements(1) = "TABLE" Then
                        temp = processingONDELETE_SQLite_Table(deleteOn, progressLabel, onDeleteCommandLineElements)
                    End If
                    ' INI rewrites a single key; the value given in the rule is written in place
                    ' of the current one, and the word NULL stands for an empty value.
                    If onDeleteCommandLineElements(0) = "INI" Then
                        temp = processingONDELETE_special_ini(deleteOn, onDeleteCommandLineElements)
                    End If
                    ' RUN passes element 1 as the program and element 2 as the argument string;
                    ' arguments with spaces have to be backtick-quoted to stay one element.
                    If onDeleteCommandLineElements(0) = "RUN" Then
                        temp = processingONDELETE_run(deleteOn, onDeleteCommandLineElements(1), onDeleteCommandLineElements(2))
                    End If
                    If onDeleteCommandLineElements(0) = "SPECIAL" Then
                        temp = processingONDELETE_special(deleteOn, onDeleteCommandLineElements)
                    End If
                    If onDeleteCommandLineElements(0) = "FFH" Then     ' special FireFox processing
                        temp = processingONDELETE_special_FIREFOX(deleteOn, progressLabel, onDeleteCommandLineElements(1))
                    End If
                    If onDeleteCommandLineElements(0) = "RFFI" Then  ' RFFI - REMOVE FIREFOX FAVICONS
                        processingONDELETE_special_FIREFOX_resetFavIcons(deleteOn, onDeleteCommandLineElements(1))
                    End If
                    ' Only acts in delete mode. ASK and NOASK choose which Boolean flags go to
                    ' rule_CloseThisApp, and elements 3 and 4 are passed through. A False result
                    ' abandons the rest of the group by jumping to GATEout, where the stats update
                    ' still runs with the totals gathered so far.
                    If onDeleteCommandLineElements(0) = "CLOSE" And onDeleteCommandLineElements(1) = "EXE" And deleteOn = True Then ' close some running program
                        Dim res As Boolean = False
                        If onDeleteCommandLineElements(2) = "ASK" Then res = rule_CloseThisApp(False, True, False, onDeleteCommandLineElements(3), path2selectedPlugin, onDeleteCommandLineElements(4))
                        If onDeleteCommandLineElements(2) = "NOASK" Then res = rule_CloseThisApp(True, False, False, onDeleteCommandLineElements(3), path2selectedPlugin, onDeleteCommandLineElements(4))
                        If res = False Then
                            GoTo GATEout
                        End If
                    End If

                    ' REPEATER only changes repeaterArray for the lines that follow. NUMBERS takes
                    ' an inclusive range (REPEATER NUMBERS 1 5 gives five passes), DISKS takes
                    ' fixed ready drive letters, and OFF returns to a single pass.
                    If onDeleteCommandLineElements(0) = "REPEATER" Then
                        If onDeleteCommandLineElements(1) = "OFF" Then
                            repeaterArray = {""}
                        End If
                        If onDeleteCommandLineElements(1) = "NUMBERS" Then
                            repeaterNumbers(Int(onDeleteCommandLineElements(2)), Int(onDeleteCommandLineElements(3)))
                        End If
                        If onDeleteCommandLineElements(1) = "DISKS" Then
                            repeaterDisks()
                        End If
                    End If
                    ' Shows the raw line minus its first six characters ("ALERT" and one space),
                    ' expanded again, so the message keeps its spacing and backticks exactly as
                    ' written instead of being rebuilt from the split elements.
                    If onDeleteCommandLineElements(0) = "ALERT" Then
                        MsgBox(convertSpecialVariables(Mid(onDeleteCommand, 7, Len(onDeleteCommand)), UID, path2selectedPlugin))
                    End If
                    errorsOutput = errorsOutput + temp.Item1
                    succesOutput = succesOutput + temp.Item2
                    grandTotalWaster = grandTotalWaster + temp.Item3
                    grandTotalDeleted = grandTotalDeleted + temp.Item4
                    grandTotalProblematic = grandTotalProblematic + temp.Item5

                    ' Checked after every repeater pass, so an interruption skips the remaining
                    ' passes and lines but keeps the totals added so far.
                    If globalProcessingInterruptionFlag_STOP_NOW = True Then GoTo GATEout
                Next
            End If
        Next
' Single exit for normal completion, a refused CLOSE and an interruption; every path zeroes the
' progress total and may update the stats.
GATEout:
        forProgressDataLabel = 0
        ' Stats are written only for real deletions that removed at least one byte; previews and
        ' empty runs leave stats.txt untouched.
        If deleteOn = True Then
            If grandTotalDeleted > 0 Then
                ' An empty START DAY marks a first use, so the header note, the start day and the
                ' start Unix time are written once; later runs find DAY set and skip this block.
                If Len(readINI("START", "DAY", getProgramSettingsDirectoryIn_AppDataRoaming() + "\stats.txt", "")) = 0 Then
                    writeINI("START", "INFORMATION", "******************************************** VALUES IN THIS FILE ARE IN KILOBYTES!", getProgramSettingsDirectoryIn_AppDataRoaming() + "\stats.txt")
                    writeINI("START", "DAY", Now.Day.ToString + " " + MonthName(Now.Month) + " " + Now.Year.ToString, getProgramSettingsDirectoryIn_AppDataRoaming() + "\stats.txt")
                    writeINI("START", "DAY-UNIX", getUnixTime(DateTime.UtcNow).ToString, getProgramSettingsDirectoryIn_AppDataRoaming() + "\stats.txt")
                End If
                ' Key DATE-<year>-<month>-<day> has no zero padding, and the stored text is
                ' converted implicitly to ULong; a missing key reads as "0".
                Dim statValue As ULong = readINI("DAILY", "DATE-" + Now.Year.ToString + "-" + Now.Month.ToString + "-" + Now.Day.ToString, getProgramSettingsDirectoryIn_AppDataRoaming() + "\stats.txt", "0")
                ' The division by 1000 yields a Double, and assigning the sum back to ULong rounds
                ' to the nearest whole number with ties to even. Example: 2500 bytes deleted on a
                ' day holding 10 gives 12.5, stored as 12.
                statValue = statValue + grandTotalDeleted / 1000
                writeINI("DAILY", "DATE-" + Now.Year.ToString + "-" + Now.Month.ToString + "-" + Now.Day.ToString, statValue.ToString, getProgramSettingsDirectoryIn_AppDataRoaming() + "\stats.txt")
            End If
        End If
        Return New Tuple(Of String, String, Int64, Int64, Int64)(errorsOutput, succesOutput, grandTotalWaster, grandTotalDeleted, grandTotalProblematic)
    End Function
    ''' <summary>
    ''' Sums every stored daily figure in stats.txt and returns 0 when the file is missing. Only
    ''' lines starting with DATE- count, which leaves out the START entries such as DAY and
    ''' DAY-UNIX.
    ''' </summary>
    Public Function getStatsULong_InKiloBytes() As ULong
        Dim fileNotExists As Boolean = (checkFile(getProgramSettingsDirectoryIn_AppDataRoaming() + "\stats.txt") = False)
        If fileNotExists Then Return 0

        Dim output As ULong = 0
        Try
            Dim statsFile As New StreamReader(getProgramSettingsDirectoryIn_AppDataRoaming() + "\stats.txt")
            Do While statsFile.Peek <> -1
                Dim aLine As String = statsFile.ReadLine()

                If aLine.StartsWith("DATE-") Then
                    ' The value is the text after the first "=" of a key=value line; non-numeric
                    ' values are skipped rather than failing the whole sum.
                    If IsNumeric(aLine.Split("=")(1)) Then
                        Dim tempNum As ULong = CULng(aLine.Split("=")(1))

                        output = output + tempNum
                    End If
                End If
            Loop
            statsFile.Close()
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "error reading from stats file", getProgramSettingsDirectoryIn_AppDataRoaming() + "\stats.txt")
            ' Any read or conversion failure discards the partial sum and returns 0.
            Return 0
        End Try

        Return output
    End Function
    ''' <summary>
    ''' Splits a rule line into elements at single spaces, except that a backtick right after a
    ''' space opens a span that runs to the next backtick followed by a space, so the span may
    ''' contain spaces. Example: FILE `C:\My Dir\a.txt` X gives FILE, C:\My Dir\a.txt and X. Two
    ''' spaces in a row produce an empty element, and an empty input returns an empty array.
    ''' </summary>
    Public Function transplantation(ByVal commanLine As String) As Array
        Dim commandLineToArray() As String = {}
        If Len(commanLine) = 0 Then
            Return commandLineToArray
        End If

        Dim separatorChar As String = "`"
        Try
            Dim commandLinePartsSeparator As String = " "
            Dim commandLinePart As String = ""

            ' The For variable is advanced inside the loop to step over the backtick or space that
            ' switched the separator, so that character is not added to the next element.
            For i As Integer = 1 To Len(commanLine)
                Dim ch As String = Mid(commanLine, i, 1)
                If ch = commandLinePartsSeparator Then
                    Array.Resize(commandLineToArray, commandLineToArray.Length + 1)
                    commandLineToArray(commandLineToArray.Length - 1) = commandLinePart
                    commandLinePart = ""

                    ' Mid returns an empty string past the end of the text, so looking ahead from
                    ' the last character is harmless and simply causes no switch.
                    Dim nch As String = Mid(commanLine, i + 1, 1)
                    ' Opening a quoted span: after a space that is followed by a backtick, the
                    ' separator becomes the backtick and the backtick itself is skipped.
                    If commandLinePartsSeparator = " " And nch = separatorChar Then
                        commandLinePartsSeparator = separatorChar
                        If i < Len(commanLine) Then
                            i = i + 1
                        End If
                    End If
                    ' Closing a quoted span: after a backtick that is followed by a space, the
                    ' separator returns to a space and that space is skipped, so no empty element
                    ' appears after the span.
                    If commandLinePartsSeparator = separatorChar And nch = " " Then
                        commandLinePartsSeparator = " "
                        If i < Len(commanLine) Then
                            i = i + 1
                        End If
                    End If
                Else
                    commandLinePart = commandLinePart + ch
                End If
            Next
            ' The trailing element is added only when non-empty, so a line ending in a separator,
            ' or a span closed at the very end, adds no blank element.
            If Len(commandLinePart) > 0 Then
                Array.Resize(commandLineToArray, commandLineToArray.Length + 1)
                commandLineToArray(commandLineToArray.Length - 1) = commandLinePart
            End If
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "error in transplantation", commanLine)
        End Try

        Return commandLineToArray
    End Function
    ''' <summary>
    ''' Fills repeaterArray with the first letter of each fixed drive that is ready, so "C:\"
    ''' contributes "C" for %RPT% paths such as %RPT%:\Temp. If no drive qualifies, the array stays
    ''' empty.
    ''' </summary>
    Private Sub repeaterDisks()
        repeaterArray = {}
        Try
            Dim drives() As DriveInfo = DriveInfo.GetDrives()
            For Each d As DriveInfo In drives
                If d.DriveType = DriveType.Fixed And d.IsReady Then
                    Array.Resize(repeaterArray, repeaterArray.Length + 1)
                    repeaterArray(repeaterArray.Length - 1) = d.Name.Substring(0, 1)
                End If
            Next
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "error in disks repeater", "")
        End Try
    End Sub
    ''' <summary>
    ''' Fills repeaterArray with every integer from fromN to toN inclusive, converted to text; 1 to
    ''' 3 gives "1", "2", "3", and fromN greater than toN leaves it empty.
    ''' </summary>
    Private Sub repeaterNumbers(ByVal fromN As Integer, ByVal toN As Integer)
        repeaterArray = {}
        Try
            For i As Integer = fromN To toN
                Array.Resize(repeaterArray, repeaterArray.Length + 1)
                repeaterArray(repeaterArray.Length - 1) = i
            Next
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "error in disks repeater array update", "")
        End Try
    End Sub
    ''' <summary>
    ''' Joins the elements from startPosition onward with single spaces and drops the final space.
    ''' Example: ASK, Delete, all? with startPosition 1 gives "Delete all?". A start past the end
    ''' returns an empty string.
    ''' </summary>
    Private Function getWordsTillTheEndOfArray(ByVal arr As Array, ByVal startPosition As Integer) As String
        Dim out As String = ""
        Dim j As Integer = 0
        Dim value As String = ""
        Try
            For Each value In arr
                If j >= startPosition Then
                    out += value + " "
                End If
                j = j + 1
            Next
            If Len(out) > 0 Then
                out = out.Substring(0, Len(out) - 1)
            End If
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "error in getWordsTillTheEndOfArray", "")
        End Try
        Return out
    End Function
    ''' <summary>
    ''' Returns the stored checkbox state under key "&lt;UID&gt;_&lt;group&gt;" in the Checkboxes
    ''' store; UID 000 and group 2 read key 000_2. With nothing stored, the group counts as selected
    ''' unless SELECTED-BY-DEFAULT is NO. A stored value counts only when it equals "Selected".
    ''' </summary>
    Public Function isCheckBoxSelected(ByVal UID As String, ByVal GROUP As Integer, ByVal path2selectedPlugin As String) As Boolean

        Dim selectedByDefault As String = readINI("GROUP-" + GROUP.ToString, "SELECTED-BY-DEFAULT", path2selectedPlugin, "")

        Dim data As String = sGet(UID + "_" + GROUP.ToString, "Checkboxes")
        If Len(data) = 0 Then
            If selectedByDefault = "NO" Then Return False
            Return True
        Else
            If data = "Selected" Then Return True
        End If

        Return False
    End Function
    ''' <summary>
    ''' Builds a bullet list of translated warnings for one group, one per line, each starting with
    ''' a bullet and ending with CRLF; an empty result means nothing blocks the group. The CHECKLIST
    ''' tokens are found by substring search, so one CHECKLIST value can carry several of them.
    ''' </summary>
    Public Function isAny_PROBLEMS_ForProcessingOfThisGroup(ByVal GROUP As Integer, ByVal path2selectedPlugin As String) As String
        Dim out As String = ""

        Dim adminRights As String = readINI("GROUP-" + GROUP.ToString, "ADMIN-ONLY", path2selectedPlugin, "")
        Dim checkList As String = readINI("GROUP-" + GROUP.ToString, "CHECKLIST", path2selectedPlugin, "")

        Dim UID As String = readINI("GENERAL", "UID", path2selectedPlugin, "000")

        For Each z In unavailablePrograms
            If UID = z Then out += "• " + getTranslation("144") + vbCrLf
        Next
        ' ADMIN-ONLY must be exactly YES; any other value, including a missing key, skips the
        ' elevation check.
        If adminRights = "YES" And isRunningAsAdministrator() = False Then out += "• " + getTranslation("146") + vbCrLf

        ' FFSIGNEDINUSER looks in the profile folder returned by getFireFoxDefaultAccount; the
        ' warning appears only when signedInUser.json exists and is larger than 100 bytes.
        If checkList.IndexOf("FFSIGNEDINUSER") > -1 Then
            Dim pathTosigninJSON As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\Mozilla\FireFox\" + getFireFoxDefaultAccount() + "\signedInUser.json"
            If checkFile(pathTosigninJSON) = True Then
                If My.Computer.FileSystem.GetFileInfo(pathTosigninJSON).Length > 100 Then out = out + "• " + getTranslation("147") + vbCrLf
            End If
        End If

        ' OPERASYNCDATA reads the whole Preferences file and warns when it contains the token
        ' string; a read failure is ignored and adds no warning.
        If checkList.IndexOf("OPERASYNCDATA") > -1 Then
            Dim operaPrefFile As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\Opera Software\Opera Stable\Preferences"
            If checkFile(operaPrefFile) = True Then
                Try
                    Dim operaPrefFileContent As String = File.ReadAllText(operaPrefFile)
                    If InStr(operaPrefFileContent, "op_encryption_bootstrap_token") > 0 Then out = out + "• " + getTranslation("158") + vbCrLf
                Catch ex As Exception
                End Try
            End If
        End If

        ' SPECIALV names the folder under local application data that the CHROMESYNCDATA check
        ' looks in; the mere existence of the sync database adds the same translated warning as
        ' the previous check.
        Dim specialV As String = readINI("GENERAL", "SPECIALV", path2selectedPlugin, "")
        If checkList.IndexOf("CHROMESYNCDATA") > -1 Then
            Dim chromeSyncDb As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) + "\" + specialV + "\User Data\Default\Sync Data\SyncData.sqlite3"
            If checkFile(chromeSyncDb) = True Then
                out = out + "• " + getTranslation("158") + vbCrLf
            End If
        End If

        Return out
    End Function
    ''' <summary>
    ''' Appends one line, message&lt;=&gt;context&lt;=&gt;item, to errors.txt in the settings
    ''' folder. Any failure while writing is swallowed, so callers can log from inside their own
    ''' Catch blocks without a second exception.
    ''' </summary>
    Private Sub recordError_forTeleportingLater(ByVal exMessage As String, ByVal errorText As String, ByVal itemInQuestion As String)
        Try
            Dim errorsFile As New StreamWriter(getProgramSettingsDirectoryIn_AppDataRoaming() + "\errors.txt", True)
            errorsFile.WriteLine(exMessage + "<=>" + errorText + "<=>" + itemInQuestion)
            errorsFile.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Scatters single random bytes over the file. The number of writes is level percent of the
    ''' file length, where the level comes from WriteRandomCharactersToRandomPlaces-Level and falls
    ''' back to 5 when missing or non-numeric. Example: a 10000-byte file at level 5 gets 500
    ''' one-byte writes. Returns an error message, or "" on completion.
    ''' </summary>
    Private Function randomWriteToFile(ByVal filePath As String, ByVal progressLabel As Label) As String

#Region "level of file destruction - presets"
        Dim level As String = sGet("WriteRandomCharactersToRandomPlaces-Level", "")
        If level = "" Or IsNumeric(level) = False Then level = "5"
        Dim levelPercent As Integer = Int(level)
#End Region
        Try

            ' FileMode.Open fails for a missing file, and the exception text becomes the return
            ' value.
            Dim fileStream As New FileStream(filePath, FileMode.Open)
            Dim fileLen As Long = My.Computer.FileSystem.GetFileInfo(filePath).Length
            Dim fileHandle As Long = fileStream.SafeFileHandle.DangerousGetHandle
            Dim forFlush As Long = 0
            Dim countWriting As Long = Int(fileLen / 100 * levelPercent)
            ' Small or empty files still get one write, because the computed count rounds down to
            ' zero below 100/level bytes.
            If countWriting < 1 Then countWriting = 1
            For i As Integer = 1 To countWriting
                forFlush = forFlush + 1
                ' Progress work happens every 51200 writes: flush, label update and DoEvents.
                ' dataBlock is one percent of the write count, so i / dataBlock is the percentage.
                ' Example: 1000000 writes give dataBlock 10000, and the first update shows 5%.
                ' Reaching this branch needs more than 51200 writes, which keeps dataBlock at 512
                ' or more.
                If forFlush > 51200 Then
                    FlushFileBuffers(fileHandle)
                    Dim dataBlock As Long = Int(fileLen / 100 * levelPercent) / 100
                    If progressLabel IsNot Nothing Then progressLabel.Text = filePath + " - " + CStr(Int(i / dataBlock)) + "%"
                    forFlush = 0
                    Application.DoEvents()
                End If

                ' An interruption returns an empty string, which securelyDeleteTheFile treats the
                ' same as success.
                If globalProcessingInterruptionFlag_STOP_NOW = True Then
                    fileStream.Close()
                    Return ""
                End If

                ' Rnd lies in [0, 1), so Ceiling gives positions from 0 up to fileLen.
                Dim seekPosition As Integer = Math.Ceiling(Rnd() * fileLen)
                fileStream.Seek(seekPosition, SeekOrigin.Begin)

                ' Ceiling(Rnd * 26) is 0 to 26; after the +1 and +63 the written byte is between
                ' 64 and 90.
                Dim ch As Integer = Math.Ceiling(Rnd() * 26) + 1
                ch = ch + 63
                fileStream.WriteByte(ch)
            Next
            Application.DoEvents()
            fileStream.Close()
        Catch ex As Exception
            Return ex.Message
        End Try

        Return ""
    End Function
    ''' <summary>
    ''' Overwrites the file from its start with 512-byte blocks of random capital letters, once per
    ''' pass; OverwriteContent-Level sets the pass count (default 1). A new random block is drawn
    ''' every OverwriteContent-UniqueBlocks blocks (default 25). Returns an error message or "".
    ''' </summary>
    Private Function overwriteFile(ByVal filePath As String, ByVal progressLabel As Label) As String
        Dim levelOfOverwrite As String = sGet("OverwriteContent-Level", "")
        If levelOfOverwrite = "" Or IsNumeric(levelOfOverwrite) = False Then levelOfOverwrite = "1"

        Dim maximumNumberOfUniqueBlocksOfData As String = sGet("OverwriteContent-UniqueBlocks", "")
        If maximumNumberOfUniqueBlocksOfData = "" Or IsNumeric(maximumNumberOfUniqueBlocksOfData) = False Then maximumNumberOfUniqueBlocksOfData = "25"

        Dim levelOfOverwriteN As Integer = Int(levelOfOverwrite)

        Try
            For j As Integer = 1 To levelOfOverwriteN
                Dim fileLen As Long = My.Computer.FileSystem.GetFileInfo(filePath).Length
                Dim dataBlock() As Byte = RandomNumbers(90, 65, 512)
                ' Int(len / 512) + 1 is the last loop index and the loop starts at 0, so each pass
                ' writes Int(len / 512) + 2 blocks. Example: a 1000-byte file gets 3 blocks, 1536
                ' bytes, so the file ends up longer than it was.
                Dim pass As Long = Int(fileLen / dataBlock.Length)
                pass = pass + 1
                Dim bottomLimitDB As Integer = 0
                ' OpenOrCreate with write access starts at offset 0 and does not truncate, so each
                ' pass writes over the previous one.
                Dim fileStream As FileStream = IO.File.Open(filePath, FileMode.OpenOrCreate, FileAccess.Write)
                Dim fileHandle As Long = fileStream.SafeFileHandle.DangerousGetHandle
                For i As Long = 0 To pass
                    fileStream.Write(dataBlock, 0, dataBlock.Length)
                    bottomLimitDB = bottomLimitDB + 1
                    ' bottomLimitDB is at least 1 when compared, so a UniqueBlocks setting of 0
                    ' never matches; the first block is then reused for the whole pass, with no
                    ' flushes and no progress updates.
                    If bottomLimitDB = Int(maximumNumberOfUniqueBlocksOfData) Then
                        dataBlock = RandomNumbers(90, 65, 512)
                        bottomLimitDB = 0
                        FlushFileBuffers(fileHandle)
                        If progressLabel IsNot Nothing Then progressLabel.Text = filePath + " - " + j.ToString + "/" + levelOfOverwriteN.ToString
                        Application.DoEvents()
                    End If
                    If globalProcessingInterruptionFlag_STOP_NOW = True Then
                        fileStream.Close()
                        Return ""
                    End If
                Next
                fileStream.Close()
            Next
        Catch ex As Exception
            Return ex.Message
        End Try

        Return ""
    End Function
    ''' <summary>
    ''' Builds a name of the requested length from 36 capitals and digits; Next(0, 36) excludes 36,
    ''' so every index is valid. A length of 0 gives an empty string.
    ''' </summary>
    Private Function generateRandomName(ByVal howManyChars As Integer) As String
        Dim pool As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789"
        Dim r As New Random
        Dim output As String = ""

        For i As Integer = 1 To howManyChars
            Dim picker As Integer = r.Next(0, 36)
            output = output + pool.Substring(picker, 1)
        Next

        Return output
    End Function
    ''' <summary>
    ''' Returns HowMany bytes, each Lower plus Ceiling(Rnd * (Upper - Lower)). Rnd is below 1, so
    ''' values range from Lower to Upper, with Lower only when Rnd returns exactly 0. The overwrite
    ''' code passes 90, 65 and 512, giving 512 bytes between 65 and 90.
    ''' </summary>
    Public Function RandomNumbers(Upper As Integer, Optional ByVal Lower As Integer = 1, Optional ByVal HowMany As Integer = 1) As System.Array
        Dim Results(HowMany - 1) As Byte
        For I As Integer = 0 To HowMany - 1
            Dim Tmp As Integer = Math.Ceiling(Rnd() * (Upper - Lower))
            Tmp = Tmp + Lower
            Results(I) = Tmp
        Next

        Return Results
    End Function
    ''' <summary>
    ''' Deletes one file in one of two ways and returns an error message or "" on success. When
    ''' sdelete.exe exists in the settings folder, the program is run hidden with the SDelete-Level
    ''' pass count and waited for. Otherwise the steps below run in a fixed order, each switched on
    ''' by a setting equal to "Yes", and the first failing step returns its message and stops the
    ''' chain.
    ''' </summary>
    Public Function securelyDeleteTheFile(ByVal x As String, ByVal progressLabel As Label) As String
        If checkFile(getProgramSettingsDirectoryIn_AppDataRoaming() + "\sdelete.exe") Then
            Try
                Dim levelOfOverwrite As String = sGet("SDelete-Level", "")
                If levelOfOverwrite = "" Or IsNumeric(levelOfOverwrite) = False Then levelOfOverwrite = "1"
                Dim sDel As New Process
                sDel.StartInfo.FileName = getProgramSettingsDirectoryIn_AppDataRoaming() + "\sdelete.exe"
                ' The path is wrapped in double quotes (Chr(34)) so names with spaces stay one
                ' argument; the exit code is not read, and processingONDELETE_file judges success
                ' by whether the file still exists.
                sDel.StartInfo.Arguments = "-p " + levelOfOverwrite + " -q " + Chr(34) + x + Chr(34)
                sDel.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                sDel.Start()
                sDel.WaitForExit()
                sDel.Close()
            Catch ex As Exception
                Return ex.Message
            End Try
        Else
            Dim fileNoErr As String = ""
            ' The random scatter runs before the full overwrite, which in turn runs before
            ' truncation, so later steps always see the content left by the earlier ones.
            If sGet("SecureDeletion-WriteRandom2randomPlaces", "") = "Yes" Then
                fileNoErr = randomWriteToFile(x, progressLabel)
            End If
            If Len(fileNoErr) > 0 Then
                Return fileNoErr
            End If
            If sGet("SecureDeletion-OverwriteAll", "") = "Yes" Then
                fileNoErr = overwriteFile(x, progressLabel)
            End If
            If Len(fileNoErr) > 0 Then
                Return fileNoErr
            End If
            If sGet("SecureDeletion-EmptyFileContentAfterOverwrite", "") = "Yes" Then
                Dim truncatingWriter As StreamWriter
                Try
                    ' Opening a StreamWriter with append False empties the file to zero length
                    ' before the rename and delete.
                    truncatingWriter = New StreamWriter(x, False)
                    truncatingWriter.Close()
                Catch ex As Exception
                    Return ex.Message
                End Try
            End If
            If sGet("SecureDeletion-Rename2random", "") = "Yes" Then
                Try
                    ' The random name keeps the length of the original file name, extension
                    ' included, so the length of the name does not change.
                    Dim randomName As String = generateRandomName(Len(System.IO.Path.GetFileName(x)))
                    Dim p As String = System.IO.Path.GetDirectoryName(x)
                    ' GetDirectoryName of a file in a drive root already ends with a backslash, so
                    ' one is added only when missing, avoiding a doubled separator.
                    If p.Substring(p.Length - 1) <> "\" Then p = p + "\"
                    Rename(x, p + randomName)
                    ' x now names the renamed file, so the timestamp step and the final Kill act
                    ' on the new name.
                    x = p + randomName
                Catch ex As Exception
                    Return ex.Message
                End Try
            End If
            If sGet("SecureDeletion-SetOldDate", "") = "Yes" Then
                Try
                    ' All three timestamps are set to the same fixed old value before deletion.
                    System.IO.File.SetLastWriteTime(x, New DateTime(1970, 1, 1))
                    System.IO.File.SetCreationTime(x, New DateTime(1970, 1, 1))
                    System.IO.File.SetLastAccessTime(x, New DateTime(1970, 1, 1))
                Catch ex As Exception
                    Return ex.Message
                End Try
            End If
            Try
                Kill(x)
            Catch ex As Exception
                Return ex.Message
            End Try
        End If
        Return ""
    End Function
    ''' <summary>
    ''' Handles SQLITE TABLE: lists every row of the table that passes the filter, counts the
    ''' characters of each row's concatenated field text as its size, and in delete mode deletes the
    ''' same rows. The "WHERE 1" prefix lets " AND ..." clauses be appended with or without filters.
    ''' A missing database or an interruption returns an empty tuple.
    ''' </summary>
    Private Function processingONDELETE_SQLite_Table(ByVal deleteOn As Boolean, ByVal progressLabel As Label, ByVal translantArray() As String) As Tuple(Of String, String, Int64, Int64, Int64)

        Dim tableName As String = translantArray(2)
        Dim tableFilePath As String = translantArray(3)
        Dim specialCondition As String = translantArray(4)

        Dim sqlOutput As String = ""
        Dim theOutput As String = ""
        Dim problematicOutput As String = ""

        Dim sizeOfFileAfterReduction As Int64 = 0
        Dim sizeOfFileDeleted As Int64 = 0
        Dim sizeOfProblematicFiles As Int64 = 0
        Dim problemDetected As Boolean = False

        If globalProcessingInterruptionFlag_STOP_NOW = True Then GoTo GATEout
        If checkFile(tableFilePath) = False Then GoTo GATEout

        Dim sqlConnection As SQLiteConnection = Nothing
        Try
            sqlConnection = New SQLiteConnection
            sqlConnection.ConnectionString = "Data Source=" + tableFilePath + ";"
            sqlConnection.Open()
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "processing SQL table connection open failed on file", tableFilePath) : GoTo GATEout
        End Try

        Dim filter_condition As String = ""
        Dim filter_values As New List(Of String)
        ' With a cookie-manager condition, each line of cookie-keeper.txt becomes a NOT LIKE
        ' filter on the host column (host or host_key); entries keep the hosts that contain them.
        ' Example: lines keep and bank give "WHERE 1 AND host NOT LIKE @keep0 AND host NOT LIKE
        ' @keep1" with values %keep% and %bank%.
        If specialCondition = "FF-COOKIE-MANAGER" Or specialCondition = "CHROME-COOKIE-MANAGER" Then
            Try
                If checkFile(getProgramSettingsDirectoryIn_AppDataRoaming() + "\cookie-keeper.txt") = True Then
                    Dim cookieKeeperFile As StreamReader = File.OpenText(getProgramSettingsDirectoryIn_AppDataRoaming() + "\cookie-keeper.txt")
                    Dim cookieKeeperLineOfFile As String = Nothing
                    Do While cookieKeeperFile.Peek <> -1
                        If specialCondition = "FF-COOKIE-MANAGER" Then
                            ' Parameter names are numbered from filter_values.Count before the
                            ' value is added, so @keepN always matches list index N, which the
                            ' binding loops rely on.
                            filter_condition = filter_condition + " AND host NOT LIKE @keep" + filter_values.Count.ToString
                            ' An empty line in the keeper file becomes "%%", which matches every
                            ' host, so NOT LIKE then excludes every row.
                            filter_values.Add("%" + cookieKeeperFile.ReadLine() + "%")
                        End If
                        If specialCondition = "CHROME-COOKIE-MANAGER" Then
                            filter_condition = filter_condition + " AND host_key NOT LIKE @keep" + filter_values.Count.ToString
                            filter_values.Add("%" + cookieKeeperFile.ReadLine() + "%")
                        End If
                    Loop
                    cookieKeeperFile.Close()
                End If
            Catch ex As Exception
            End Try
        End If

        Dim sqlDataLenghtWaster As Int64 = 0
        Dim sqlCommand As SQLiteCommand = Nothing
        Try
            sqlCommand = sqlConnection.CreateCommand()
            ' The SELECT and the DELETE are built from the same filter text and bound with the
            ' same values, so the rows counted in preview are the rows the delete targets.
            sqlCommand.CommandText = "SELECT * FROM " + tableName + " WHERE 1" + filter_condition
            For k As Integer = 0 To filter_values.Count - 1
                sqlCommand.Parameters.AddWithValue("@keep" + k.ToString, filter_values(k))
            Next
            Dim data As SQLiteDataReader = sqlCommand.ExecuteReader()
            Do While data.Read
                Dim nextLINEofSQLdata As String = ""
                For i = 0 To data.FieldCount - 1
                    nextLINEofSQLdata = nextLINEofSQLdata + data(i).ToString
                Next
                If progressLabel IsNot Nothing Then progressLabel.Text = nextLINEofSQLdata
                Application.DoEvents()
                sqlDataLenghtWaster = sqlDataLenghtWaster + Len(nextLINEofSQLdata)
                sqlOutput = sqlOutput + nextLINEofSQLdata + vbCrLf
            Loop
            data.Close()

        Catch ex_sql1 As Exception
            recordError_forTeleportingLater(ex_sql1.Message, "processing SQL table data execute reader failure", "")
            sqlConnection.Close()
            GoTo GATEout
        End Try
        ' The size is a count of characters in the rows' text form, not bytes in the database
        ' file.
        sizeOfFileAfterReduction = sqlDataLenghtWaster
        If deleteOn = True Then
            Try
                Dim sqlDeleteCommand As SQLiteCommand = sqlConnection.CreateCommand()
                sqlDeleteCommand.CommandText = "Delete from " + tableName + " where 1" + filter_condition
                For k As Integer = 0 To filter_values.Count - 1
                    sqlDeleteCommand.Parameters.AddWithValue("@keep" + k.ToString, filter_values(k))
                Next
                sqlDeleteCommand.ExecuteNonQuery()
            Catch ex_sql2 As Exception
                recordError_forTeleportingLater(ex_sql2.Message, "processing SQL table execute non query failire", "")
                problemDetected = True
                sizeOfProblematicFiles = sqlDataLenghtWaster
                ' A failed delete marks the run as a problem, so GATEout moves the whole row
                ' listing into Item2 and the deleted size stays 0.
                sqlOutput = sqlOutput + "Can't delete because " + ex_sql2.Message + vbCrLf : sqlConnection.Close() : GoTo GATEout
            End Try
            sizeOfFileDeleted = sqlDataLenghtWaster
        End If

        Try
            sqlCommand.Dispose()
            sqlConnection.Close()
        Catch ex_sql3 As Exception
            recordError_forTeleportingLater(ex_sql3.Message, "processing SQL table dispose", "")
        End Try

' The listing goes to Item1 on success or to Item2 when the delete failed; early exits arrive here
' with empty text and zero sizes.
GATEout:
        If problemDetected = True Then
            problematicOutput = sqlOutput
        Else
            theOutput = sqlOutput
        End If
        Return New Tuple(Of String, String, Int64, Int64, Int64)(theOutput, problematicOutput, sizeOfFileAfterReduction, sizeOfFileDeleted, sizeOfProblematicFiles)
    End Function
    ''' <summary>
    ''' Replaces the SystemRoot, SystemPath, WinDir and ProgramFiles tokens with folder paths; the
    ''' first three all map to the Windows folder. Only the three spellings listed for each are
    ''' matched, since IndexOf and Replace are case-sensitive here, so a mixed spelling such as
    ''' %Windir% stays as written.
    ''' </summary>
    Public Function convertWindowsSpecialVariables(ByVal incoming As String) As String
        Dim output As String = incoming
        Try
            If output.IndexOf("%SystemRoot%") > -1 Then output = output.Replace("%SystemRoot%", Environment.GetFolderPath(Environment.SpecialFolder.Windows))
            If output.IndexOf("%systemroot%") > -1 Then output = output.Replace("%systemroot%", Environment.GetFolderPath(Environment.SpecialFolder.Windows))
            If output.IndexOf("%SYSTEMROOT%") > -1 Then output = output.Replace("%SYSTEMROOT%", Environment.GetFolderPath(Environment.SpecialFolder.Windows))

            If output.IndexOf("%SystemPath%") > -1 Then output = output.Replace("%SystemPath%", Environment.GetFolderPath(Environment.SpecialFolder.Windows))
            If output.IndexOf("%systempath%") > -1 Then output = output.Replace("%systempath%", Environment.GetFolderPath(Environment.SpecialFolder.Windows))
            If output.IndexOf("%SYSTEMPATH%") > -1 Then output = output.Replace("%SYSTEMPATH%", Environment.GetFolderPath(Environment.SpecialFolder.Windows))

            If output.IndexOf("%WinDir%") > -1 Then output = output.Replace("%WinDir%", Environment.GetFolderPath(Environment.SpecialFolder.Windows))
            If output.IndexOf("%windir%") > -1 Then output = output.Replace("%windir%", Environment.GetFolderPath(Environment.SpecialFolder.Windows))
            If output.IndexOf("%WINDIR%") > -1 Then output = output.Replace("%WINDIR%", Environment.GetFolderPath(Environment.SpecialFolder.Windows))

            If output.IndexOf("%ProgramFiles%") > -1 Then output = output.Replace("%ProgramFiles%", Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles))
            If output.IndexOf("%programfiles%") > -1 Then output = output.Replace("%programfiles%", Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles))
            If output.IndexOf("%PROGRAMFILES%") > -1 Then output = output.Replace("%PROGRAMFILES%", Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles))

        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "error in converting windows vars", incoming)
        End Try
        Return output
    End Function

    ''' <summary>
    ''' Replaces each plugin placeholder in a fixed order and returns the changed text, or the
    ''' partly converted text after an exception. No placeholder is a substring of another, so the
    ''' order does not change the result; a replaced value containing a later token would still be
    ''' expanded by the later check.
    ''' </summary>
    Public Function convertSpecialVariables(ByVal incoming As String, ByVal uid As String, ByVal path2plugin As String) As String
        Dim output As String = incoming
        Try
            ' special variables evaluated by API
            If output.IndexOf("%ICACHE%") > -1 Then output = output.Replace("%ICACHE%", Environment.GetFolderPath(Environment.SpecialFolder.InternetCache))
            If output.IndexOf("%ICOOKIES%") > -1 Then output = output.Replace("%ICOOKIES%", Environment.GetFolderPath(Environment.SpecialFolder.Cookies))
            If output.IndexOf("%IRECENT%") > -1 Then output = output.Replace("%IRECENT%", Environment.GetFolderPath(Environment.SpecialFolder.Recent))
            ' special variables
            If output.IndexOf("%SPECIALV%") > -1 And checkFile(path2plugin) Then output = output.Replace("%SPECIALV%", readINI("GENERAL", "SPECIALV", path2plugin, ""))
            ' %I% is replaced only when an install path is stored for this UID; otherwise the
            ' token stays in the text.
            If output.IndexOf("%I%") > -1 Then
                If Len(sGet(uid, "AppsInstallPaths")) > 0 Then output = output.Replace("%I%", sGet(uid, "AppsInstallPaths"))
            End If
            If output.IndexOf("%PF32%") > -1 Then output = output.Replace("%PF32%", Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles))
            If output.IndexOf("%PF64%") > -1 Then output = output.Replace("%PF64%", Environment.GetFolderPath(Environment.SpecialFolder.ProgramFilesX86))
            If output.IndexOf("%DOCS%") > -1 Then output = output.Replace("%DOCS%", Environment.GetFolderPath(Environment.SpecialFolder.Personal))
            If output.IndexOf("%U%") > -1 Then output = output.Replace("%U%", Environment.GetFolderPath(Environment.SpecialFolder.UserProfile))
            If output.IndexOf("%A%") > -1 Then output = output.Replace("%A%", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData))
            If output.IndexOf("%L%") > -1 Then output = output.Replace("%L%", Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData))
            If output.IndexOf("%W%") > -1 Then output = output.Replace("%W%", Environment.GetFolderPath(Environment.SpecialFolder.Windows))
            ' GetTempPath ends with a backslash, which is removed so rules can write %TMP%\name
            ' without a doubled separator.
            If output.IndexOf("%TMP%") > -1 Then output = output.Replace("%TMP%", Path.GetTempPath.Remove(Path.GetTempPath.Length - 1))
            ' %RPT% is the current repeater item, empty when no REPEATER is active.
            If output.IndexOf("%RPT%") > -1 Then output = output.Replace("%RPT%", repeaterCurrentItem)
            ' %S% becomes the first character of the system directory, the letter of the system
            ' drive.
            If output.IndexOf("%S%") > -1 Then output = output.Replace("%S%", Environment.SystemDirectory.Substring(0, 1))
            If output.IndexOf("%SKYPE%") > -1 Then output = output.Replace("%SKYPE%", getSkypeDefaultAccount())
            If output.IndexOf("%SKYPE_WSTORE%") > -1 Then output = output.Replace("%SKYPE_WSTORE%", getSkypeDefaultAccount_4WindowsStore())
            If output.IndexOf("%VIBER%") > -1 Then output = output.Replace("%VIBER%", getViberDefaultAccount())
            If output.IndexOf("%FIREFOX%") > -1 Then output = output.Replace("%FIREFOX%", getFireFoxDefaultAccount())
            If output.IndexOf("%CYBERFOX%") > -1 Then output = output.Replace("%CYBERFOX%", getCyberFoxDefaultAccount())
            If output.IndexOf("%SEAMONKEY%") > -1 Then output = output.Replace("%SEAMONKEY%", getSeaMonkeyDefaultAccount())
            If output.IndexOf("%WATERFOX%") > -1 Then output = output.Replace("%WATERFOX%", getWaterFoxDefaultAccount())
            If output.IndexOf("%PALEMOON%") > -1 Then output = output.Replace("%PALEMOON%", getPaleMoonDefaultAccount())
            If output.IndexOf("%THUNDERBIRD%") > -1 Then output = output.Replace("%THUNDERBIRD%", getThunderbirdDefaultAccount())
            If output.IndexOf("%ICEDRAGON%") > -1 Then output = output.Replace("%ICEDRAGON%", getIceDragonDefaultAccount())
            ' %VDJ% comes from the HomeFolder registry value; when that value is missing, the
            ' whole line becomes empty rather than keeping a path with an unresolved token.
            If output.IndexOf("%VDJ%") > -1 Then
                Dim virtualDjHomeFolder = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\VirtualDJ", "HomeFolder", Nothing)
                If Not virtualDjHomeFolder Is Nothing Then
                    output = output.Replace("%VDJ%", CStr(virtualDjHomeFolder))
                Else
                    output = ""
                End If
            End If
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "error in converting special vars", incoming + " " + uid)
        End Try
        Return output
    End Function
    ''' <summary>
    ''' Reads the first column of the Accounts row flagged IsDefault=1 from config.db under the
    ''' roaming folder. The name is returned only when a folder with that name exists beside the
    ''' database, otherwise "", and a database error also gives "".
    ''' </summary>
    Private Function getViberDefaultAccount() As String
        Dim pathToDb As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\ViberPC\config.db"
        If checkFile(pathToDb) = False Then Return ""

        Dim output As String = ""

        Try
            Dim sqlConnection As New SQLiteConnection
            sqlConnection.ConnectionString = "Data Source=" + pathToDb + ";"
            sqlConnection.Open()

            Dim sqlCommand As SQLiteCommand = sqlConnection.CreateCommand()
            sqlCommand.CommandText = "SELECT * FROM Accounts WHERE IsDefault=1 LIMIT 1"
            Dim data As SQLiteDataReader = sqlCommand.ExecuteReader()
            Do While data.Read
                output = data(0).ToString
            Loop
            data.Close()
            sqlCommand.Dispose()
        Catch ex2 As Exception
            recordError_forTeleportingLater(ex2.Message, "viber default account sql", pathToDb)
            Return ""
        End Try

        If checkFolder(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\ViberPC\" + output) = True Then Return output

        Return ""
    End Function
    ''' <summary>
    ''' Loads shared.xml from the roaming folder and takes the trimmed text of the first child of
    ''' each Default element, so the last such element wins. A missing file or a parse error gives
    ''' "".
    ''' </summary>
    Private Function getSkypeDefaultAccount() As String
        If checkFile(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\Skype\shared.xml") = False Then Return ""
        Dim xmlDokument As New Xml.XmlDocument()
        Dim i As Integer
        Dim out As String = ""
        Try
            Dim fs As New FileStream(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\Skype\shared.xml", FileMode.Open, FileAccess.Read)
            xmlDokument.Load(fs)
            Dim nl As Xml.XmlNodeList = xmlDokument.GetElementsByTagName("Default")
            For i = 0 To nl.Count - 1
                out = nl(i).ChildNodes.Item(0).InnerText.Trim()
            Next
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "xml processing failure during detection of SKYPE default account Desktop version", Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\Skype\shared.xml")
            Return ""
        End Try

        Return out
    End Function
    ''' <summary>
    ''' Picks the last package folder whose name contains the searched text, then reads the Default
    ''' element from LocalState\shared.xml in it the same way as getSkypeDefaultAccount. A missing
    ''' file returns "" and a parse error leaves the value empty.
    ''' </summary>
    Private Function getSkypeDefaultAccount_4WindowsStore() As String
        Dim skypeWinStoreFolder As String = Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) + "\Packages"
        If checkFolder(skypeWinStoreFolder) = False Then Return ""

        Dim out As String = ""
        Try
            For Each x As String In Directory.GetDirectories(skypeWinStoreFolder)
                If x.IndexOf("SkypeApp") > -1 Then out = x
            Next
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "folder reading failure during detection of SKYPE default account from WinStore", Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData) + "\Packages")
        End Try

        If checkFile(out + "\LocalState\shared.xml") = False Then Return ""

        Dim xmlDokument As New Xml.XmlDocument()
        Dim i As Integer
        Dim outt As String = ""
        Try
            Dim f2 As New FileStream(out + "\LocalState\shared.xml", FileMode.Open, FileAccess.Read)
            xmlDokument.Load(f2)
            Dim nl2 As Xml.XmlNodeList = xmlDokument.GetElementsByTagName("Default")
            For i = 0 To nl2.Count - 1
                outt = nl2(i).ChildNodes.Item(0).InnerText.Trim()
            Next
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "xml processing failure during detection of SKYPE default account from WinStore", out + "\LocalState\shared.xml")
            outt = ""
        End Try
        outt = Replace(outt, ":", "#3a")   ' - this is needed because otherwise PC reads something like c:/..... on the end of path to local storage and doesn't understand it - so - we need to replace the "colon" character with replacement whthin the context of the path of file or near the path

        Return outt
    End Function
    ''' <summary>
    ''' Returns the Path entry of section Profile0 in the given profiles.ini, or "" when the file is
    ''' missing. The following profile readers work the same way with other roaming subfolders, and
    ''' all of them take Profile0 only.
    ''' </summary>
    Private Function getFireFoxDefaultAccount() As String
        Dim profilesfile As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\Mozilla\FireFox\profiles.ini"
        If checkFile(profilesfile) = False Then Return ""
        Return readINI("Profile0", "Path", profilesfile, "")
    End Function
    Private Function getCyberFoxDefaultAccount() As String
        Dim profilesfile As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\8pecxstudios\Cyberfox\profiles.ini"
        If checkFile(profilesfile) = False Then Return ""
        Return readINI("Profile0", "Path", profilesfile, "")
    End Function
    Private Function getSeaMonkeyDefaultAccount() As String
        Dim profilesfile As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\Mozilla\SeaMonkey\profiles.ini"
        If checkFile(profilesfile) = False Then Return ""
        Return readINI("Profile0", "Path", profilesfile, "")
    End Function
    Private Function getWaterFoxDefaultAccount() As String
        Dim profilesfile As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\WaterFox\profiles.ini"
        If checkFile(profilesfile) = False Then Return ""
        Return readINI("Profile0", "Path", profilesfile, "")
    End Function
    Private Function getPaleMoonDefaultAccount() As String
        Dim profilesfile As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\Moonchild Productions\Pale Moon\profiles.ini"
        If checkFile(profilesfile) = False Then Return ""
        Return readINI("Profile0", "Path", profilesfile, "")
    End Function
    Private Function getIceDragonDefaultAccount() As String
        Dim profilesfile As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\Comodo\IceDragon\profiles.ini"
        If checkFile(profilesfile) = False Then Return ""
        Return readINI("Profile0", "Path", profilesfile, "")
    End Function
    Private Function getThunderbirdDefaultAccount() As String
        Dim profilesfile As String = Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\Thunderbird\profiles.ini"
        If checkFile(profilesfile) = False Then Return ""
        Return readINI("Profile0", "Path", profilesfile, "")
    End Function
    ''' <summary>
    ''' Runs a group's ONSELECT-1 to ONSELECT-30 lines when the group is picked, and returns False
    ''' if the user answered No to any ASK line. Lines are split on single spaces only, so backticks
    ''' are shown literally, and later lines still run after a No.
    ''' </summary>
    Public Function processingONSELECTgroup(ByVal path2selectedPlugin As String, ByVal groupID As Integer) As Boolean
        Dim resultOfQuestion As Boolean = True
        For i As Integer = 1 To 30
            Dim onSelectCommand As String = readINI("GROUP-" + groupID.ToString, "ONSELECT-" + i.ToString, path2selectedPlugin, "")
            If Len(onSelectCommand) > 0 Then
                Dim splitter() As String = onSelectCommand.Split(" ")

                If splitter(0) = "ALERT" Then    ' show info popup for every item selected - if the popup parameter is set to yes
                    MsgBox(getWordsTillTheEndOfArray(splitter, 1), MsgBoxStyle.Information, softwareTitle)
                End If
                ' ask - means that a question (YES-NO) is exposed to user and when the YES is selected the operation runs on but when NO is selected the operation stops
                If splitter(0) = "ASK" Then
                    Dim resp As MsgBoxResult = MsgBox(getWordsTillTheEndOfArray(splitter, 1), (MsgBoxStyle.Question + MsgBoxStyle.YesNo) + MsgBoxStyle.Critical, softwareTitle)
                    If resp = MsgBoxResult.No Then resultOfQuestion = False
                End If
            End If
        Next

        Return resultOfQuestion
    End Function
    ''' <summary>
    ''' Handles FOLDER: elements 1 to 6 are the recursion word, folder search patterns, folder
    ''' exclusion substrings, file patterns, file exclusions and the start path. Matching subfolders
    ''' are processed first, depth first, then the folder's own files, then the folder itself is
    ''' removed if that left it empty. The start folder (theRootFolder True) is never removed.
    ''' </summary>
    Private Function processingONDELETE_folders(ByVal deleteOn As Boolean, ByVal progressLabel As Label, ByVal progressDataLabel As Label, ByVal theRootFolder As Boolean, ByVal translantArray() As String) As Tuple(Of String, String, Int64, Int64, Int64)

        Dim recursionON_OFF As String = translantArray(1)
        Dim foldersCondsINCLUDING As String = translantArray(2)
        Dim foldersCondsEXCLUDING As String = translantArray(3)
        Dim filesCondsINcluding As String = translantArray(4)
        Dim filesCondsEXCLUDING As String = translantArray(5)
        Dim pathOfTheFolderToVisit As String = translantArray(6)

        Dim theOutput As String = ""
        Dim problemsList As String = ""
        Dim sizeOfFolderAfterReduction As Int64 = 0
        Dim sizeOfFolderDeleted As Int64 = 0
        Dim sizeOfProblematicFiles As Int64 = 0

        ' NONE means no exclusions; an empty include list means no subfolders are visited at all,
        ' while only the folder's own files are handled.
        If foldersCondsEXCLUDING = "NONE" Then foldersCondsEXCLUDING = ""

        Dim folderCondsINCLUDING_separated() As String = {}
        Dim folderCondsEXCLUDING_separated() As String = {}
        If foldersCondsINCLUDING.Length > 0 Then folderCondsINCLUDING_separated = foldersCondsINCLUDING.Split("|")
        If foldersCondsEXCLUDING.Length > 0 Then folderCondsEXCLUDING_separated = foldersCondsEXCLUDING.Split("|")

        If checkFolder(pathOfTheFolderToVisit) = False Then GoTo GATEout

        Dim pathLength As Integer = Len(pathOfTheFolderToVisit)

        ' 1st for cycle - CZ => vyhledavani adresaru dle podminky)
        Try
            If Directory.GetDirectories(pathOfTheFolderToVisit).Length > 0 Then   ' found actual directory that matters to condition
                ' Include entries are search patterns with wildcards for GetDirectories, while
                ' exclusions are case-sensitive substrings tested against the whole found path.
                ' Example: include *cache*, exclude Keep skips C:\A\cacheKeep.
                For Each contentOf_FoldersToBeSearchedFor In folderCondsINCLUDING_separated
                    For Each foundedFolder As String In Directory.GetDirectories(pathOfTheFolderToVisit, contentOf_FoldersToBeSearchedFor)
                        Dim isTHEfolderNOTfitting As Boolean = False
                        If folderCondsEXCLUDING_separated.Length > 0 Then
                            For Each contentOf_FoldersToBeExcluded In folderCondsEXCLUDING_separated
                                If foundedFolder.IndexOf(contentOf_FoldersToBeExcluded) > -1 Then isTHEfolderNOTfitting = True
                            Next
                        End If
                        If isTHEfolderNOTfitting = False Then
                            ' The child gets the same rule with its own path and theRootFolder
                            ' False, so it may be deleted once emptied; its element 0 is not read.
                            Dim temp As Tuple(Of String, String, Int64, Int64, Int64) = processingONDELETE_folders(deleteOn, progressLabel, progressDataLabel, False, {"FOLDERS", recursionON_OFF, foldersCondsINCLUDING, foldersCondsEXCLUDING, filesCondsINcluding, filesCondsEXCLUDING, foundedFolder})
                            theOutput = theOutput + temp.Item1
                            problemsList = problemsList + temp.Item2
                            sizeOfFolderAfterReduction = sizeOfFolderAfterReduction + temp.Item3
                            sizeOfFolderDeleted = sizeOfFolderDeleted + temp.Item4
                            sizeOfProblematicFiles = sizeOfProblematicFiles + temp.Item5
                        End If
                        System.Windows.Forms.Application.DoEvents()
                        ' Stopping here skips this folder's files and its own removal, but keeps
                        ' what the finished children reported.
                        If globalProcessingInterruptionFlag_STOP_NOW = True Then GoTo GATEout
                    Next
                Next
            End If
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "get directories", pathOfTheFolderToVisit)
        End Try

        ' 2nd for cycle folders - a.k.a deleting the files in the folders
        Dim filesResult As Tuple(Of String, String, Int64, Int64, Int64) = processingONDELETE_FilesInOneFolder(deleteOn, progressLabel, progressDataLabel, {"FOLDER", filesCondsINcluding, filesCondsEXCLUDING, pathOfTheFolderToVisit})
        theOutput = theOutput + filesResult.Item1
        problemsList = problemsList + filesResult.Item2
        sizeOfFolderAfterReduction = sizeOfFolderAfterReduction + filesResult.Item3
        sizeOfFolderDeleted = sizeOfFolderDeleted + filesResult.Item4
        sizeOfProblematicFiles = sizeOfProblematicFiles + filesResult.Item5

        If theRootFolder = False Then  ' check whether the actual folder is empty then delete the actual folder - only if it's not root directory
            Dim filesCountInFolder As Integer = 0
            Try
                ' A folder qualifies only when it has no subfolders, no files and the rename test
                ' passes; any exception during these checks leaves it in place.
                If Directory.GetDirectories(pathOfTheFolderToVisit).Length = 0 And Directory.GetFiles(pathOfTheFolderToVisit).Length = 0 And isFolderInUse(pathOfTheFolderToVisit) = False Then filesCountInFolder = 1
            Catch ex As Exception
            End Try
            If filesCountInFolder = 1 Then
                ' An empty folder is counted as the length of its path; C:\T\sub counts 8.
                sizeOfFolderAfterReduction = sizeOfFolderAfterReduction + pathLength
                If deleteOn = True Then
                    Try
                        ' Attributes are reset to Normal first, so a read-only flag does not stop
                        ' RmDir.
                        SetAttr(pathOfTheFolderToVisit, FileAttribute.Normal) : RmDir(pathOfTheFolderToVisit)
                    Catch ex As Exception
                        recordError_forTeleportingLater(ex.Message, "setattr + rmdir ", pathOfTheFolderToVisit)
                        sizeOfProblematicFiles = sizeOfProblematicFiles + pathLength : problemsList = problemsList + pathOfTheFolderToVisit + " - Can't delete because " + ex.Message + vbCrLf : GoTo GATEout
                    End Try
                    sizeOfFolderDeleted = sizeOfFolderDeleted + pathLength : theOutput = theOutput + pathOfTheFolderToVisit + " Deleted OK" + vbCrLf
                Else
                    theOutput = theOutput + pathOfTheFolderToVisit + " Empty. Ready for deletion." + vbCrLf
                End If
            End If
        End If

GATEout:
        Return New Tuple(Of String, String, Int64, Int64, Int64)(theOutput, problemsList, sizeOfFolderAfterReduction, sizeOfFolderDeleted, sizeOfProblematicFiles)
    End Function
    ''' <summary>
    ''' Handles FILES: elements 1 to 3 are the file search patterns, the exclusion substrings and
    ''' the folder. Matches are collected first and then each goes through processingONDELETE_file;
    ''' duplicate matches are not merged, so a file matched by two patterns appears twice in the
    ''' list.
    ''' </summary>
    Private Function processingONDELETE_FilesInOneFolder(ByVal deleteOn As Boolean, ByVal progressLabel As Label, ByVal progressDataLabel As Label, ByVal translantArray() As String) As Tuple(Of String, String, Int64, Int64, Int64)

        Dim filesCondsINcluding As String = translantArray(1)
        Dim filesCondsEXCLUDING As String = translantArray(2)
        Dim pathOfTheFolderToVisit As String = translantArray(3)

        Dim theOutput As String = ""
        Dim problemsList As String = ""
        Dim sizeOfFolderAfterReduction As Int64 = 0
        Dim sizeOfFolderDeleted As Int64 = 0
        Dim sizeOfProblematicFiles As Int64 = 0

        If filesCondsEXCLUDING = "NONE" Then filesCondsEXCLUDING = ""

        Dim allFiles_matchedAccordingToScanCondsInFindings() As String = {}  ' all found files matched to special conditions EXCLUDING or INCLUDING
        Dim filesCondsINCcludingSplitted() As String = {}
        Dim filesCondsEXCludingSplitted() As String = {}

        If filesCondsINcluding.Length > 0 Then filesCondsINCcludingSplitted = filesCondsINcluding.Split("|")
        If filesCondsEXCLUDING.Length > 0 Then filesCondsEXCludingSplitted = filesCondsEXCLUDING.Split("|")

        If checkFolder(pathOfTheFolderToVisit) = False Then GoTo GATEout

        ' get all files according to condition
        Try
            For Each contentOf_FilesToBeSearchedFor In filesCondsINCcludingSplitted
                For Each singleFileInFolder In Directory.GetFiles(pathOfTheFolderToVisit, contentOf_FilesToBeSearchedFor)
                    Dim shouldIBeSkipped As Boolean = False
                    If filesCondsEXCludingSplitted.Length > 0 Then
                        For Each contentOf_FilesToBeExcluded In filesCondsEXCludingSplitted
                            If singleFileInFolder.IndexOf(contentOf_FilesToBeExcluded) > -1 Then shouldIBeSkipped = True
                        Next
                    End If
                    If shouldIBeSkipped = False Then
                        Array.Resize(allFiles_matchedAccordingToScanCondsInFindings, allFiles_matchedAccordingToScanCondsInFindings.Length + 1)
                        allFiles_matchedAccordingToScanCondsInFindings(allFiles_matchedAccordingToScanCondsInFindings.Length - 1) = singleFileInFolder
                    End If
                    ' An interruption during the scan returns before any collected file is
                    ' processed.
                    If globalProcessingInterruptionFlag_STOP_NOW = True Then GoTo GATEout
                Next
            Next
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "get list of matched files scanner failed", pathOfTheFolderToVisit)
            ' A scan failure, such as a pattern the file system rejects, discards every match
            ' collected so far for this folder.
            GoTo GATEout
        End Try

        If allFiles_matchedAccordingToScanCondsInFindings.Length > 0 Then   ' in the folder is any file/files - so READY for deleting or deleted
            For Each foundedFILE As String In allFiles_matchedAccordingToScanCondsInFindings
                Dim temp As Tuple(Of String, String, Int64, Int64, Int64) = processingONDELETE_file(deleteOn, progressLabel, {"FILE", foundedFILE})
                theOutput = theOutput + temp.Item1
                problemsList = problemsList + temp.Item2
                sizeOfFolderAfterReduction = sizeOfFolderAfterReduction + temp.Item3
                sizeOfFolderDeleted = sizeOfFolderDeleted + temp.Item4
                sizeOfProblematicFiles = sizeOfProblematicFiles + temp.Item5
            Next

            ' The shared progress total grows by this folder's found size, including path lengths,
            ' and the label is refreshed once per folder.
            If progressDataLabel IsNot Nothing Then
                forProgressDataLabel = forProgressDataLabel + sizeOfFolderAfterReduction
                progressDataLabel.Text = giveNiceNumber(forProgressDataLabel)
                System.Windows.Forms.Application.DoEvents()
            End If
        End If

GATEout:
        Return New Tuple(Of String, String, Int64, Int64, Int64)(theOutput, problemsList, sizeOfFolderAfterReduction, sizeOfFolderDeleted, sizeOfProblematicFiles)
    End Function
    ''' <summary>
    ''' Measures and optionally deletes one file, with the path in element 1. The size is the file
    ''' length plus the path length: a 1000-byte file at C:\t\a.log counts 1010. Success needs both
    ''' an empty error from securelyDeleteTheFile and the file being gone afterwards.
    ''' </summary>
    Private Function processingONDELETE_file(ByVal deleteOn As Boolean, ByVal progressLabel As Label, ByVal translantArray() As String) As Tuple(Of String, String, Int64, Int64, Int64)

        Dim pathToFile As String = translantArray(1)

        Dim theOutput As String = ""
        Dim succesOutput As String = ""
        Dim problemsList As String = ""

        Dim sizeOfFileAfterReduction As Int64 = 0
        Dim sizeOfFileDeleted As Int64 = 0
        Dim sizeOfProblematicFiles As Int64 = 0
        Dim problemDetected As Boolean = False

        If globalProcessingInterruptionFlag_STOP_NOW = True Then GoTo GATEout

        theOutput = pathToFile + " - "
        ' A missing file gives empty text and zero sizes, so it is neither a success nor a
        ' problem.
        If checkFile(pathToFile) = False Then theOutput = "" : GoTo GATEout

        Dim fileLenght As Int64 = 0
        Try
            fileLenght = My.Computer.FileSystem.GetFileInfo(pathToFile).Length
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "file size", pathToFile)
            problemDetected = True : theOutput = theOutput + "Can't get file length because " + ex.Message : GoTo GATEout
        End Try

        fileLenght = fileLenght + Len(pathToFile)

        sizeOfFileAfterReduction = fileLenght
        theOutput = theOutput + "(" + fileLenght.ToString + " bytes) "

        Dim fileIsBusy As Boolean = isFileInUse(pathToFile)
        ' A busy file is dropped silently: its size goes back to 0 and its text is cleared, so it
        ' appears in neither list and in no total.
        If fileIsBusy = True Then
            sizeOfFileAfterReduction = 0 : theOutput = ""
        Else
            If progressLabel IsNot Nothing Then progressLabel.Text = pathToFile
            Application.DoEvents()
            If deleteOn = True Then
                Try
                    ' Attributes are reset before the delete chain so a read-only flag does not
                    ' make the overwrite or the Kill fail.
                    SetAttr(pathToFile, FileAttribute.Normal)
                Catch ex As Exception
                    recordError_forTeleportingLater(ex.Message, "setattr", pathToFile)
                    problemDetected = True : sizeOfProblematicFiles = fileLenght : theOutput = theOutput + "Can't setattr because " + ex.Message : GoTo GATEout
                End Try

                Dim complexDel As String = securelyDeleteTheFile(pathToFile, progressLabel)
                If Len(complexDel) > 0 Or checkFile(pathToFile) = True Then
                    recordError_forTeleportingLater(complexDel, "securelyDeleteTheFile", pathToFile)
                    problemDetected = True : sizeOfProblematicFiles = fileLenght : theOutput = theOutput + "Can't securelyDeleteTheFile because " + complexDel
                Else
                    sizeOfFileDeleted = fileLenght : theOutput = theOutput + "Deleted OK"
                End If
            End If
        End If

GATEout:
        ' CRLF is added only when there is text, so skipped items add no blank lines to the lists.
        If Len(theOutput) > 0 Then theOutput = theOutput + vbCrLf
        If problemDetected = True Then problemsList = theOutput Else succesOutput = theOutput

        Return New Tuple(Of String, String, Int64, Int64, Int64)(succesOutput, problemsList, sizeOfFileAfterReduction, sizeOfFileDeleted, sizeOfProblematicFiles)
    End Function
    ''' <summary>
    ''' Treats the file as in use when renaming it to name + "-" and back fails. When the temporary
    ''' name would be longer than 249 characters the test is skipped and the file counts as free.
    ''' </summary>
    Private Function isFileInUse(ByVal sFile As String) As Boolean
        Try
            If Len(sFile + "-") > 249 Then
            Else
                Rename(sFile, sFile + "-")
                Rename(sFile + "-", sFile)
            End If
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "is file in use - file double rename failed", sFile)
            Return True
        End Try

        Return False
    End Function
    ''' <summary>
    ''' Same rename test as isFileInUse, applied to a folder before it is removed.
    ''' </summary>
    Private Function isFolderInUse(ByVal sFolder As String) As Boolean
        Try
            If Len(sFolder + "-") > 249 Then
            Else
                Rename(sFolder, sFolder + "-")
                Rename(sFolder + "-", sFolder)
            End If
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "is folder in use - folder double rename failed", sFolder)
            Return True
        End Try

        Return False
    End Function
    ''' <summary>
    ''' Measures and optionally deletes one registry value, given in element 1 as
    ''' root\subkey\valueName. A {YS} in the value name stands for a backslash and is turned back
    ''' into one. Example: HKEY_CURRENT_USER\Software\App\Last{YS}Path gives subkey Software\App and
    ''' value Last\Path. The size is the value's text length plus the name length.
    ''' </summary>
    Private Function processingONDELETE_registryPair(ByVal deleteOn As Boolean, ByVal progressLabel As Label, ByVal translantArray() As String) As Tuple(Of String, String, Int64, Int64, Int64)

        Dim theRegistryPair As String = translantArray(1)

        Dim theOutput As String = ""
        Dim succesOutput As String = ""
        Dim problemsList As String = ""

        Dim sizeOfRegistryValueAtfterReduction As Int64 = 0
        Dim sizeOfRegistryValueDeleted As Int64 = 0
        Dim sizeOfRegistryValueProblematic As Int64 = 0
        Dim problemDetected As Boolean = False

        If globalProcessingInterruptionFlag_STOP_NOW = True Then GoTo GATEout

        Dim regPAIRsplitted() As String = theRegistryPair.Split("\")
        Dim registryItem As String = regPAIRsplitted(regPAIRsplitted.Length - 1)
        registryItem = registryItem.Replace("{YS}", "\")
        ' The subkey is the full text minus the last segment and the backslash before it.
        Dim registrySubKey As String = theRegistryPair.Substring(0, Len(theRegistryPair) - Len(regPAIRsplitted(regPAIRsplitted.Length - 1)) - 1)
        Dim rootKey As String = ""

        If registrySubKey.StartsWith("HKEY_LOCAL_MACHINE") = True Then
            rootKey = "HKEY_LOCAL_MACHINE"
            ' The root name and the backslash after it are cut off, because OpenSubKey wants a
            ' path relative to the root; only HKEY_LOCAL_MACHINE and HKEY_CURRENT_USER are
            ' recognised.
            registrySubKey = registrySubKey.Substring(Len(rootKey) + 1, Len(registrySubKey) - Len(rootKey) - 1)
        End If
        If registrySubKey.StartsWith("HKEY_CURRENT_USER") = True Then
            rootKey = "HKEY_CURRENT_USER"
            registrySubKey = registrySubKey.Substring(Len(rootKey) + 1, Len(registrySubKey) - Len(rootKey) - 1)
        End If
        theOutput = rootKey + "\" + registrySubKey + "\" + registryItem + " - "
        Try
            ' A missing key or value returns Nothing, which ends the item with empty text and zero
            ' sizes.
            If My.Computer.Registry.GetValue(rootKey + "\" + registrySubKey, registryItem, Nothing) Is Nothing Then
                theOutput = ""
                GoTo GATEout
            End If
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "pair not exists", rootKey + "\" + registrySubKey + "\" + registryItem)
            theOutput = "" : GoTo GATEout
        End Try

        Dim regValueKind As Microsoft.Win32.RegistryValueKind = RegistryValueKind.String
        Dim regValuecontent As String = ""
        Dim regValueSize As Int64 = 0
        Dim subKey As RegistryKey = Nothing

        Try
            ' The key is opened writable so the same handle can delete the value. For an
            ' unrecognised root subKey stays Nothing, the next call throws, and the handler ends
            ' the item with empty text.
            If rootKey = "HKEY_LOCAL_MACHINE" Then subKey = Registry.LocalMachine.OpenSubKey(registrySubKey, True)
            If rootKey = "HKEY_CURRENT_USER" Then subKey = Registry.CurrentUser.OpenSubKey(registrySubKey, True)
            regValueKind = subKey.GetValueKind(registryItem)
            regValuecontent = subKey.GetValue(registryItem).ToString
            regValueSize = Len(regValuecontent)
        Catch ex4 As Exception
            recordError_forTeleportingLater(ex4.Message, "open sub key", rootKey + "\" + registrySubKey + "\" + registryItem) : theOutput = "" : GoTo GATEout
        End Try

        sizeOfRegistryValueAtfterReduction = sizeOfRegistryValueAtfterReduction + regValueSize
        sizeOfRegistryValueAtfterReduction = sizeOfRegistryValueAtfterReduction + Len(registryItem)
        theOutput = theOutput + regValueKind.ToString + " " + (regValueSize + Len(registryItem)).ToString + " bytes, "

        ' Only string kinds show their text; other kinds are still measured through ToString but
        ' are reported as non-printable.
        If regValueKind = RegistryValueKind.String Or regValueKind = RegistryValueKind.ExpandString Or regValueKind = RegistryValueKind.MultiString Then theOutput = theOutput + " value: """ + regValuecontent + """ " Else theOutput = theOutput + " value have non-printable format "
        'ERASES ONLY A SINGLE REGISTRY ITEM xxx OF A SUBKEY
        'DO NOT ERASE THIS STUFF!

        If progressLabel IsNot Nothing Then progressLabel.Text = theRegistryPair
        Application.DoEvents()

        ' On a delete failure the key handle is closed before jumping to GATEout, because the exit
        ' label does not close it.
        If deleteOn = True Then
            Try
                subKey.DeleteValue(registryItem)
            Catch ex3 As Exception
                recordError_forTeleportingLater(ex3.Message, "delete value", rootKey + "\" + registrySubKey + "\" + registryItem)
                problemDetected = True : sizeOfRegistryValueProblematic = sizeOfRegistryValueProblematic + Len(registryItem) : sizeOfRegistryValueProblematic = sizeOfRegistryValueProblematic + regValueSize
                theOutput = theOutput + "Can't delete because " + ex3.Message : subKey.Close() : GoTo GATEout
            End Try
            ' if value has been erased correctly
            sizeOfRegistryValueDeleted = sizeOfRegistryValueDeleted + Len(registryItem)
            sizeOfRegistryValueDeleted = sizeOfRegistryValueDeleted + regValueSize
            theOutput = theOutput + "Deleted OK"
        Else
            ' no pairs are deleted
        End If
        subKey.Close()

GATEout:
        If Len(theOutput) > 0 Then theOutput = theOutput + vbCrLf
        If problemDetected = True Then problemsList = theOutput Else succesOutput = theOutput

        Return New Tuple(Of String, String, Int64, Int64, Int64)(succesOutput, problemsList, sizeOfRegistryValueAtfterReduction, sizeOfRegistryValueDeleted, sizeOfRegistryValueProblematic)
    End Function
    ''' <summary>
    ''' Handles REGFOLDER: elements 1 to 3 are the include substrings (ALL for every value), the
    ''' exclude substrings (NONE for none) and the key path. Matching values are collected and then
    ''' each goes through processingONDELETE_registryPair.
    ''' </summary>
    Private Function processingONDELETE_registryPairsInOneFolder(ByVal deleteOn As Boolean, ByVal progressLabel As Label, ByVal translantArray() As String) As Tuple(Of String, String, Int64, Int64, Int64)

        Dim includeTHESEKeys As String = translantArray(1)
        Dim excludeTHESEkeys As String = translantArray(2)
        Dim keyPath As String = translantArray(3)

        Dim theOutput As String = ""
        Dim problemsList As String = ""

        Dim sizeOfRegistryAtfterReduction As Int64 = 0
        Dim sizeOfRegistryDeleted As Int64 = 0
        Dim sizeOfRegistryProblematic As Int64 = 0

        If includeTHESEKeys = "ALL" Then includeTHESEKeys = "" ' include ALL keys
        If excludeTHESEkeys = "NONE" Then excludeTHESEkeys = ""

        Dim allKeys_matchedAccordingToScanCondsInFindings() As String = {} 'all found values matched to special conditions EXCLUDING or INCLUDING

        Dim registryKey As RegistryKey = Nothing
        Dim p_working As String = keyPath
        Dim rooty As String = ""

        ' Only HKEY_LOCAL_MACHINE and HKEY_CURRENT_USER paths set registryKey; any other root
        ' leaves it Nothing, and the failure is logged by the Catch below.
        If p_working.StartsWith("HKEY_LOCAL_MACHINE") = True Then
            registryKey = Registry.LocalMachine
            rooty = "HKEY_LOCAL_MACHINE"
            p_working = p_working.Substring(Len(rooty) + 1)
        End If
        If p_working.StartsWith("HKEY_CURRENT_USER") = True Then
            registryKey = Registry.CurrentUser
            rooty = "HKEY_CURRENT_USER"
            p_working = p_working.Substring(Len(rooty) + 1)
        End If

        Dim includeCommandS() As String = {}
        Dim excludeCommandS() As String = {}

        If includeTHESEKeys.Length > 0 Then
            includeCommandS = includeTHESEKeys.Split("|")
        End If
        If excludeTHESEkeys.Length > 0 Then
            excludeCommandS = excludeTHESEkeys.Split("|")
        End If

        Try
            Dim sKey As RegistryKey = registryKey.OpenSubKey(p_working, True)
            Dim EachValueNameInKey() As String = sKey.GetValueNames
            For Each va As String In EachValueNameInKey

                Dim skipFlag As Integer = 0

                ' With include entries a value name must contain at least one of them, and any
                ' exclude match overrides that. Example: include Recent|Last with exclude LastGood
                ' keeps LastOpened and skips LastGoodRun.
                If includeCommandS.Length = 0 Then
                    skipFlag = 0
                Else
                    skipFlag = 1
                    For Each contentOf_KeysToBeIncluded In includeCommandS
                        If va.IndexOf(contentOf_KeysToBeIncluded) > -1 Then skipFlag = 0
                    Next
                End If
                If excludeCommandS.Length > 0 Then
                    For Each contentOf_KeysToBeExcluded In excludeCommandS
                        If va.IndexOf(contentOf_KeysToBeExcluded) > -1 Then skipFlag = 1
                    Next
                End If
                If skipFlag = 0 Then
                    Array.Resize(allKeys_matchedAccordingToScanCondsInFindings, allKeys_matchedAccordingToScanCondsInFindings.Length + 1)
                    ' Backslashes in value names are written as {YS}, so registryPair's split on
                    ' backslash still finds the full name as the last segment.
                    allKeys_matchedAccordingToScanCondsInFindings(allKeys_matchedAccordingToScanCondsInFindings.Length - 1) = rooty + "\" + p_working + "\" + va.Replace("\", "{YS}")
                End If

            Next
            sKey.Close()
        Catch ex4 As Exception
            recordError_forTeleportingLater(ex4.Message, "get list of matched keys - open sub key failed", rooty + "\" + p_working)
            theOutput = "" : GoTo GATEout
        End Try

        If allKeys_matchedAccordingToScanCondsInFindings.Length > 0 Then   ' in the key is any value/values - so READY for deleting or deleted
            For Each fundedRegistryPair As String In allKeys_matchedAccordingToScanCondsInFindings
                Dim temp As Tuple(Of String, String, Int64, Int64, Int64) = processingONDELETE_registryPair(deleteOn, progressLabel, {"REGPAIR", fundedRegistryPair})
                theOutput = theOutput + temp.Item1
                problemsList = problemsList + temp.Item2
                sizeOfRegistryAtfterReduction = sizeOfRegistryAtfterReduction + temp.Item3
                sizeOfRegistryDeleted = sizeOfRegistryDeleted + temp.Item4
                sizeOfRegistryProblematic = sizeOfRegistryProblematic + temp.Item5
            Next
        End If

GATEout:
        Return New Tuple(Of String, String, Int64, Int64, Int64)(theOutput, problemsList, sizeOfRegistryAtfterReduction, sizeOfRegistryDeleted, sizeOfRegistryProblematic)
    End Function
    ''' <summary>
    ''' Handles REGTREE: elements 1 and 2 filter subkey names, elements 3 and 4 go to the value
    ''' step, and element 5 is the key being visited. Matching subkeys are visited first, depth
    ''' first, then this key's values are handled. The key itself is deleted only when neither
    ''' subkey filter is set and it is not the RecentDocs key, so that key keeps existing while its
    ''' contents are cleared.
    ''' </summary>
    Private Function processingONDELETE_registryTree(ByVal deleteOn As Boolean, ByVal progressLabel As Label, ByVal translantArray() As String) As Tuple(Of String, String, Int64, Int64, Int64)

        Dim includeTHESEKeys As String = translantArray(1)
        Dim excludeTHESEkeys As String = translantArray(2)
        Dim recursionON_OFF As String = translantArray(3)
        Dim rootPATHofThisSubtree As String = translantArray(4)
        Dim currentNodeKey As String = translantArray(5)

        If includeTHESEKeys = "ALL" Then includeTHESEKeys = "" ' include ALL keys
        If excludeTHESEkeys = "NONE" Then excludeTHESEkeys = ""

        Dim theOutput As String = ""
        Dim problemsList As String = ""

        Dim sizeOfRegistryAtfterReduction As Int64 = 0
        Dim sizeOfRegistryDeleted As Int64 = 0
        Dim sizeOfRegistryProblematic As Int64 = 0

        Dim actualNode As RegistryKey = Nothing
        Dim currentNodeKey_Splitted() As String = currentNodeKey.Split("\")
        Dim currentNodeKey_last As String = currentNodeKey_Splitted(currentNodeKey_Splitted.Length - 1)
        Dim p_working As String = currentNodeKey
        Dim rooty As String = ""

        If p_working.StartsWith("HKEY_LOCAL_MACHINE") = True Then
            actualNode = Registry.LocalMachine
            rooty = "HKEY_LOCAL_MACHINE"
            p_working = p_working.Substring(Len(rooty) + 1)
        End If
        If p_working.StartsWith("HKEY_CURRENT_USER") = True Then
            actualNode = Registry.CurrentUser
            rooty = "HKEY_CURRENT_USER"
            p_working = p_working.Substring(Len(rooty) + 1)
        End If

        Dim includeCommandS() As String = {}
        Dim excludeCommandS() As String = {}

        If includeTHESEKeys.Length > 0 Then includeCommandS = includeTHESEKeys.Split("|")
        If excludeTHESEkeys.Length > 0 Then excludeCommandS = excludeTHESEkeys.Split("|")

        ' 1 FOR-EACH GOING THROUGH ALL SUBFOLDERS THAT ARE PLACED IN DEEPER AND DEEPER ASSOCIATION LEVEL UNDER WHAT IS TARGETED IN THE RULE
        Try
            Dim subKey As RegistryKey = actualNode.OpenSubKey(p_working, True)
            Dim EachSubKeyInKey() As String = subKey.GetSubKeyNames
            For Each subb As String In EachSubKeyInKey
                Dim skipFlag As Integer
                ' "ALL" was turned into an empty string above, so an empty include list lets every
                ' subkey through, and exclude matches still override.
                If Len(includeTHESEKeys) = 0 Then
                    skipFlag = 0
                Else
                    skipFlag = 1
                    For Each contentOf_subKeysToBeIncluded In includeCommandS
                        If subb.IndexOf(contentOf_subKeysToBeIncluded) > -1 Then skipFlag = 0
                    Next
                End If
                If Len(excludeTHESEkeys) > 0 Then
                    For Each contentOf_subKeysToBeExcluded In excludeCommandS
                        If subb.IndexOf(contentOf_subKeysToBeExcluded) > -1 Then skipFlag = 1
                    Next
                End If
                If skipFlag = 0 Then
                    ' The child path is built from the parsed root and relative path plus the
                    ' subkey name, so the recursion works with full root-qualified paths.
                    Dim temp As Tuple(Of String, String, Int64, Int64, Int64) = processingONDELETE_registryTree(deleteOn, progressLabel, {"REGTREE", includeTHESEKeys, excludeTHESEkeys, recursionON_OFF, rootPATHofThisSubtree, rooty + "\" + p_working + "\" + subb})
                    theOutput = theOutput + temp.Item1
                    problemsList = problemsList + temp.Item2
                    sizeOfRegistryAtfterReduction = sizeOfRegistryAtfterReduction + temp.Item3
                    sizeOfRegistryDeleted = sizeOfRegistryDeleted + temp.Item4
                    sizeOfRegistryProblematic = sizeOfRegistryProblematic + temp.Item5
                End If
            Next

            ' 2 GOING THROUGH ALL VALUES OF THE CURRENT KEY
            ' The values of each visited key are filtered by elements 3 and 4 of the REGTREE
            ' command. They are passed here as the include and exclude lists of REGFOLDER, which
            ' applies "ALL" and "NONE" to them.
            Dim valuesResult As Tuple(Of String, String, Int64, Int64, Int64) = processingONDELETE_registryPairsInOneFolder(deleteOn, progressLabel, {"REGFOLDER", recursionON_OFF, rootPATHofThisSubtree, currentNodeKey})
            theOutput = theOutput + valuesResult.Item1
            problemsList = problemsList + valuesResult.Item2
            sizeOfRegistryAtfterReduction = sizeOfRegistryAtfterReduction + valuesResult.Item3
            sizeOfRegistryDeleted = sizeOfRegistryDeleted + valuesResult.Item4
            sizeOfRegistryProblematic = sizeOfRegistryProblematic + valuesResult.Item5
            subKey.Close()
        Catch ex As Exception
            ' An error opening this key skips its values and its own deletion, but the children's
            ' results already added are kept.
            recordError_forTeleportingLater(ex.Message, "reg visit subfolders - open sub key failed", rooty + "\" + p_working)
            GoTo GATEout
        End Try

        ' With any include or exclude filter set, no key is ever removed, only values. The
        ' RecentDocs path is compared exactly, so its subkeys can still be deleted.
        If currentNodeKey <> "HKEY_CURRENT_USER\Software\Microsoft\Windows\CurrentVersion\Explorer\RecentDocs" And Len(includeTHESEKeys) = 0 And Len(excludeTHESEkeys) = 0 Then
            Dim keyPathLength As Integer = Len(currentNodeKey)
            sizeOfRegistryAtfterReduction = sizeOfRegistryAtfterReduction + keyPathLength
            If deleteOn = True Then
                Try
                    ' The parent path is found by cutting the last segment off the relative path.
                    ' DeleteSubKey with False does not complain about a missing key, but it fails
                    ' while subkeys remain, so a child that could not be deleted makes its parent
                    ' fail too.
                    Dim parentNodeStr As String = p_working.Substring(0, Len(p_working) - Len(currentNodeKey_last) - 1)

                    Dim parentNode As RegistryKey = actualNode.OpenSubKey(parentNodeStr, True)
                    parentNode.DeleteSubKey(currentNodeKey_last, False)
                    parentNode.Close()
                Catch ex As Exception
                    recordError_forTeleportingLater(ex.Message, "delete sub key", rooty + "\" + p_working)
                    sizeOfRegistryProblematic = sizeOfRegistryProblematic + keyPathLength : problemsList = problemsList + currentNodeKey + " - Can't delete because " + ex.Message + vbCrLf
                    GoTo GATEout
                End Try
                sizeOfRegistryDeleted = sizeOfRegistryDeleted + keyPathLength : theOutput = theOutput + currentNodeKey + " - Deleted OK" + vbCrLf
            Else
                theOutput = theOutput + currentNodeKey + " - Ready for deletion" + vbCrLf
            End If
        End If
GATEout:
        Return New Tuple(Of String, String, Int64, Int64, Int64)(theOutput, problemsList, sizeOfRegistryAtfterReduction, sizeOfRegistryDeleted, sizeOfRegistryProblematic)
    End Function
    ''' <summary>
    ''' Handles INI: elements 1 to 4 are the section, the key, a comparison value (NULL meaning
    ''' empty) and the file. A key that is empty, or that already equals a non-empty comparison
    ''' value, is skipped. Otherwise, in delete mode, the comparison value is written over the
    ''' current one. Example: INI Settings LastFile NULL path with LastFile=doc.txt counts 7 and
    ''' writes an empty value.
    ''' </summary>
    Private Function processingONDELETE_special_ini(ByVal deleteOn As Boolean, ByVal translantArray() As String) As Tuple(Of String, String, Int64, Int64, Int64)

        Dim iniSection As String = translantArray(1)
        Dim iniKey As String = translantArray(2)
        Dim iniWhatToCompareBefore As String = translantArray(3)
        Dim iniFilePath As String = translantArray(4)

        Dim theOutput As String = ""
        Dim succesOutput As String = ""
        Dim problemsList As String = ""

        Dim iniLineSizeAtfterReduction As Int64 = 0
        Dim iniLineSizeDeleted As Int64 = 0
        Dim iniLineSizeProblematic As Int64 = 0
        Dim problemDetected As Boolean = False

        If iniWhatToCompareBefore = "NULL" Then iniWhatToCompareBefore = ""

        If globalProcessingInterruptionFlag_STOP_NOW = True Then GoTo GATEout
        theOutput = iniFilePath + " - "
        If checkFile(iniFilePath) = False Then theOutput = "" : GoTo GATEout

        Dim currentIniValue As String = readINI(iniSection, iniKey, iniFilePath, "")

        Dim valueLength As Int64 = Len(currentIniValue)
        ' And binds tighter than Or, so this skips when the value is empty, or when it equals a
        ' non-empty comparison value.
        If valueLength = 0 Or currentIniValue = iniWhatToCompareBefore And Len(iniWhatToCompareBefore) > 0 Then theOutput = "" : GoTo GATEout

        iniLineSizeAtfterReduction = valueLength
        theOutput = theOutput + " [" + iniSection + "] " + iniKey + "=" + currentIniValue + " (" + valueLength.ToString + " bytes) "

        If deleteOn = True Then
            Try
                ' Attributes are reset to Normal first so a read-only INI file can be rewritten.
                SetAttr(iniFilePath, FileAttribute.Normal)
                writeINI(iniSection, iniKey, iniWhatToCompareBefore, iniFilePath)
            Catch ex As Exception
                recordError_forTeleportingLater(ex.Message, "write ini", iniFilePath)
                problemDetected = True
                iniLineSizeProblematic = valueLength
                theOutput = theOutput + "Can't write ini because " + ex.Message : GoTo GATEout
            End Try
            iniLineSizeDeleted = valueLength : theOutput = theOutput + "Deleted OK"
        Else
            ' when nothing should be deleted
        End If

GATEout:
        If Len(theOutput) > 0 Then theOutput = theOutput + vbCrLf
        If problemDetected = True Then problemsList = theOutput Else succesOutput = theOutput

        Return New Tuple(Of String, String, Int64, Int64, Int64)(succesOutput, problemsList, iniLineSizeAtfterReduction, iniLineSizeDeleted, iniLineSizeProblematic)
    End Function
    ''' <summary>
    ''' Handles RFFI: in delete mode sets favicon_id to an empty value in every moz_places row of
    ''' the given database. It returns no tuple, so nothing is counted or listed, and failures are
    ''' only logged.
    ''' </summary>
    Private Sub processingONDELETE_special_FIREFOX_resetFavIcons(ByVal deleteOn As Boolean, ByVal filePath As String)
        If globalProcessingInterruptionFlag_STOP_NOW = True Then Exit Sub
        If deleteOn = False Then Exit Sub
        If checkFile(filePath) = False Then Exit Sub

        Try
            Dim sqlConnection = New SQLiteConnection
            sqlConnection.ConnectionString = "Data Source=" + filePath + ";"
            sqlConnection.Open()
            Dim sqlCommand As SQLiteCommand = sqlConnection.CreateCommand()
            sqlCommand.CommandText = "UPDATE moz_places SET favicon_id='' WHERE 1=1;"
            sqlCommand.ExecuteNonQuery()
            sqlCommand.Dispose()
            sqlConnection.Close()
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "reset ff icons", filePath)
        End Try
    End Sub
    ''' <summary>
    ''' Handles FFH: lists, measures and in delete mode deletes every moz_places row not referenced
    ''' by a bookmark. Each bookmark row with fk&gt;0 adds an "AND id&lt;&gt;n" clause using its
    ''' third column, so bookmarked places survive. Example: bookmarks pointing to 5 and 9 give
    ''' "id&gt;0 AND id&lt;&gt;5 AND id&lt;&gt;9".
    ''' </summary>
    Private Function processingONDELETE_special_FIREFOX(ByVal deleteOn As Boolean, ByVal progressLabel As Label, ByVal filePath As String) As Tuple(Of String, String, Int64, Int64, Int64)
        Dim theOutput As String = ""
        Dim succesOutput As String = ""
        Dim problemsList As String = ""

        Dim sizeOfFileAfterReduction As Int64 = 0
        Dim sizeOfFileDeleted As Int64 = 0
        Dim sizeOfProblematicFiles As Int64 = 0
        Dim problemDetected As Boolean = False

        If globalProcessingInterruptionFlag_STOP_NOW = True Then GoTo GATEout
        If checkFile(filePath) = False Then GoTo GATEout

        Dim sqlDataLenghtWaster As Int64 = 0
        Dim filter_condition As String = ""

        Dim sqlConnection As SQLiteConnection = Nothing
        Try
            sqlConnection = New SQLiteConnection
            sqlConnection.ConnectionString = "Data Source=" + filePath + ";"
            sqlConnection.Open()
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "special firefox SQL connect", filePath)
            GoTo GATEout
        End Try

        Try
            Dim sqlCommand As SQLiteCommand = sqlConnection.CreateCommand()
            sqlCommand.CommandText = "SELECT * FROM moz_bookmarks where fk>0"
            Dim data As SQLiteDataReader = sqlCommand.ExecuteReader()
            Do While data.Read
                filter_condition = filter_condition + " AND id<>" + data(2).ToString
            Loop
            data.Close()

            ' The command object is reused for the second query once the first reader is closed.
            sqlCommand.CommandText = "select * from moz_places where id>0" + filter_condition
            data = sqlCommand.ExecuteReader()
            Do While data.Read
                Dim nextLINEofSQLdata As String = ""
                For i = 0 To data.FieldCount - 1
                    nextLINEofSQLdata = nextLINEofSQLdata + data(i).ToString
                Next
                sqlDataLenghtWaster = sqlDataLenghtWaster + Len(nextLINEofSQLdata)
                If progressLabel IsNot Nothing Then progressLabel.Text = nextLINEofSQLdata
                Application.DoEvents()
                theOutput = theOutput + nextLINEofSQLdata + vbCrLf
            Loop
            data.Close()

            sqlCommand.Dispose()
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "special SQL firefox reading", filePath)
            ' A read failure clears the listing and the size, so this database reports nothing at
            ' all.
            sizeOfFileAfterReduction = 0 : theOutput = "" : GoTo GATEout
        End Try
        sizeOfFileAfterReduction = sqlDataLenghtWaster
        ' The delete uses the same exclusion clauses, so rows kept out of the listing are also
        ' kept out of the delete.
        If deleteOn = True Then
            Try
                Dim sqlCommand As SQLiteCommand = sqlConnection.CreateCommand()
                sqlCommand.CommandText = "Delete from moz_places where 1=1" + filter_condition
                sqlCommand.ExecuteNonQuery()
                sqlCommand.Dispose()
            Catch ex_sql2 As Exception
                recordError_forTeleportingLater(ex_sql2.Message, "special SQL firefox deleting", filePath)
                problemDetected = True
                sizeOfProblematicFiles = sqlDataLenghtWaster
                theOutput = theOutput + "Can't delete because " + ex_sql2.Message + vbCrLf : GoTo GATEout
            End Try
            sizeOfFileDeleted = sqlDataLenghtWaster
        End If

        Try
            sqlConnection.Close()
        Catch ex As Exception
            recordError_forTeleportingLater(ex.Message, "special firefox closing sql", filePath)
        End Try
GATEout:
        If problemDetected = True Then problemsList = theOutput Else succesOutput = theOutput
        Return New Tuple(Of String, String, Int64, Int64, Int64)(succesOutput, problemsList, sizeOfFileAfterReduction, sizeOfFileDeleted, sizeOfProblematicFiles)
    End Function
    ''' <summary>
    ''' Handles SPECIAL. CLIPBOARD lists and measures the clipboard description and clears the
    ''' clipboard only in delete mode. RECYCLE BIN empties the bin in delete mode only, counting
    ''' nothing and ignoring errors. SYSRESTORE lists restore points and removes them in delete
    ''' mode.
    ''' </summary>
    Private Function processingONDELETE_special(ByVal deleteOn As Boolean, ByVal translantArray() As String) As Tuple(Of String, String, Int64, Int64, Int64)

        Dim theOutput As String = ""
        Dim problemsList As String = ""

        Dim sizeOfFileAfterReduction As Int64 = 0
        Dim sizeOfFileDeleted As Int64 = 0
        Dim sizeOfProblematicFiles As Int64 = 0

        ' deleting clipboard content
        If deleteOn = True Then
            If translantArray(1) = "CLIPBOARD" Then
                Dim clipboardText As String = getClipboardContents()
                theOutput = theOutput + clipboardText
                sizeOfFileAfterReduction = sizeOfFileAfterReduction + Len(clipboardText)
                sizeOfFileDeleted = sizeOfFileDeleted + Len(clipboardText)
                Clipboard.Clear()
            End If
            If translantArray(1) = "RECYCLE" Then
                If translantArray(2) = "BIN" Then
                    Try
                        SHEmptyRecycleBin(0, "", SHERB_NOCONFIRMATION Or SHERB_NOSOUND)
                        SHUpdateRecycleBinIcon()
                    Catch ex_recycle As Exception
                    End Try
                End If
            End If
            If translantArray(1) = "SYSRESTORE" Then
                Dim restorePoints As String = getSysRestorePoints(True)
                theOutput = theOutput + restorePoints
                ' Each character of the restore-point listing is counted as 1048576 bytes: a
                ' 60-character listing counts 62914560. CLng makes the product Long, because the
                ' Integer from Len times 1048576 would overflow for listings of 2048 characters or
                ' more.
                sizeOfFileAfterReduction = sizeOfFileAfterReduction + (CLng(Len(restorePoints)) * 1024 * 1024)
                sizeOfFileDeleted = sizeOfFileDeleted + (CLng(Len(restorePoints)) * 1024 * 1024)
            End If
        Else
            If translantArray(1) = "CLIPBOARD" Then
                Dim clipboardText As String = getClipboardContents()
                theOutput = theOutput + clipboardText
                sizeOfFileAfterReduction = sizeOfFileAfterReduction + Len(clipboardText)
            End If
            If translantArray(1) = "SYSRESTORE" Then
                Dim restorePoints As String = getSysRestorePoints(False)
                theOutput = theOutput + restorePoints
                sizeOfFileAfterReduction = sizeOfFileAfterReduction + (CLng(Len(restorePoints)) * 1024 * 1024)
            End If
        End If

        Return New Tuple(Of String, String, Int64, Int64, Int64)(theOutput, problemsList, sizeOfFileAfterReduction, sizeOfFileDeleted, sizeOfProblematicFiles)
    End Function
    ''' <summary>
    ''' Lists restore points from the WMI SystemRestore class, one line each with description, type
    ''' name and date, and in delete mode removes each one right after listing it. Any exception
    ''' discards the listing and returns "", even if some points were already removed.
    ''' </summary>
    Private Function getSysRestorePoints(ByVal doDelete As Boolean) As String
        Dim grandOutputVariable As String = ""
        Dim outp As String = ""
        Try
            Dim oServices As Object = GetObject("winmgmts:root/default")
            Dim SysRestores As Object = oServices.InstancesOf("SystemRestore")
            Dim sysrestore(4) As String
            Dim sysRestoreENTRY As Object
            Dim sysRestoreENTRYnice As String
            For Each sysRestoreENTRY In SysRestores
                ' CreationTime starts with year, month, day, hour and minute as digits
                ' (YYYYMMDDhhmm), which are rearranged as DD/MM/YYYY hh:mm.
                Dim y As String = Mid(sysRestoreENTRY.CreationTime, 1, 4)
                Dim m As String = Mid(sysRestoreENTRY.CreationTime, 5, 2)
                Dim d As String = Mid(sysRestoreENTRY.CreationTime, 7, 2)
                Dim hh As String = Mid(sysRestoreENTRY.CreationTime, 9, 2)
                Dim mm As String = Mid(sysRestoreENTRY.CreationTime, 11, 2)
                Dim dateOfEntry As String = d + "/" + m + "/" + y + " " + hh + ":" + mm
                ' Only the four type codes mapped here get a name; any other code is shown as
                ' Unknown.
                If sysRestoreENTRY.RestorePointType = "0" Then
                    sysRestoreENTRYnice = "Application Install"
                ElseIf sysRestoreENTRY.RestorePointType = "1" Then
                    sysRestoreENTRYnice = "Application Uninstall"
                ElseIf sysRestoreENTRY.RestorePointType = "7" Then
                    sysRestoreENTRYnice = "System"
                ElseIf sysRestoreENTRY.RestorePointType = "16" Then
                    sysRestoreENTRYnice = "Manual"
                Else
                    sysRestoreENTRYnice = "Unknown"
                End If
                sysrestore(0) = CStr(sysRestoreENTRY.SequenceNumber)
                sysrestore(1) = CStr(sysRestoreENTRY.Description)
                sysrestore(2) = sysRestoreENTRYnice
                sysrestore(3) = dateOfEntry
                outp = outp + sysrestore(1) + " " + sysrestore(2) + " " + sysrestore(3) + vbNewLine

                Dim restorePointNumber As Integer
                Dim removeResult As Integer
                If doDelete Then
                    restorePointNumber = CInt(sysrestore(0))
                    removeResult = SRRemoveRestorePoint(restorePointNumber)
                End If
            Next
            grandOutputVariable = outp
        Catch ex As Exception
            grandOutputVariable = ""
        End Try

        Return grandOutputVariable
    End Function
    ''' <summary>
    ''' Describes the clipboard as text: the full text if present, a note for an image or audio, and
    ''' each path of a file list. An empty clipboard gives "".
    ''' </summary>
    Private Function getClipboardContents() As String
        Dim output As String = ""
        If Clipboard.ContainsText() Then output = output + "Clipboard contains text:" + vbCrLf + Clipboard.GetText() + vbCrLf
        If Clipboard.ContainsImage() Then output = output + "Clipboard contains some image" + vbCrLf
        If Clipboard.ContainsFileDropList() Then
            output = output + "Clipboard contains file list:" + vbCrLf
            Try
                Dim coll As System.Collections.Specialized.StringCollection = My.Computer.Clipboard.GetFileDropList()
                Dim itm As String
                For Each itm In coll
                    output = output + itm + vbCrLf
                Next
            Catch ex As Exception
                recordError_forTeleportingLater(ex.Message, "clipboard file listing failure", "")
            End Try
        End If
        If Clipboard.ContainsAudio() Then output = output + "Clipboard contains some audio" + vbCrLf
        Return output
    End Function
    ''' <summary>
    ''' Handles RUN: only in delete mode starts the program hidden and waits for it to exit with no
    ''' timeout, so processing blocks until it ends. It always returns a zero tuple, and start
    ''' failures are only logged.
    ''' </summary>
    Private Function processingONDELETE_run(ByVal deleteOn As Boolean, ByVal exe2run As String, ByVal args As String) As Tuple(Of String, String, Int64, Int64, Int64)
        If deleteOn = True Then
            Try
                Dim program As New Process
                program.StartInfo.FileName = exe2run
                program.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                program.StartInfo.Arguments = args
                program.Start()
                program.WaitForExit()
                program.Close()
            Catch ex As Exception
                recordError_forTeleportingLater(ex.Message, "run exe failed", exe2run + " " + args)
            End Try
        End If

        Return New Tuple(Of String, String, Int64, Int64, Int64)("", "", 0, 0, 0)
    End Function


End Module
End Namespace
