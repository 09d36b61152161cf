' Tests sysCore's INI helpers on a file in a new folder.
Imports CleanSpace

Public Class SysCoreTests

    <Fact>
    Public Sub ReadIniGivesTheDefaultForWhatIsMissing()
        Dim ini As String = Path.Combine(NewFolder(), "a.ini")
        Assert.Equal("d", sysCore.readINI("GENERAL", "UID", ini, "d"))
        ' Section and key match ignoring case and surrounding spaces; an empty value beats the
        ' default; other sections' keys are not found.
        File.WriteAllLines(ini, {"[GENERAL]", " uid = 42 ", "EMPTY=", "[OTHER]", "TITLE=x"})
        Assert.Equal("42", sysCore.readINI("general", "UID", ini, "d"))
        Assert.Equal("", sysCore.readINI("GENERAL", "EMPTY", ini, "d"))
        Assert.Equal("d", sysCore.readINI("GENERAL", "TITLE", ini, "d"))
        Assert.Equal("d", sysCore.readINI("MISSING", "TITLE", ini, "d"))
    End Sub

    <Fact>
    Public Sub WriteIniReplacesOrAddsTheKeyInItsSection()
        Dim ini As String = Path.Combine(NewFolder(), "a.ini")
        sysCore.writeINI("ONE", "A", "1", ini)
        sysCore.writeINI("TWO", "B", "2", ini)
        sysCore.writeINI("ONE", "C", "3", ini)
        ' Replaces A in place with the new key spelling, while C was added at the end of ONE,
        ' before [TWO].
        sysCore.writeINI("one", "a", "4", ini)
        Assert.Equal({"[ONE]", "a=4", "C=3", "[TWO]", "B=2"}, File.ReadAllLines(ini))
    End Sub

End Class
