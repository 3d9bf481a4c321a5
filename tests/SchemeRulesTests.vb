''' <summary>
''' Calls the shared scheme helpers directly, with no window open, against registry values written
''' by SaveScheme: the copy mode order, reading flags, the log and shutdown summary, the details
''' text and the value hints.
''' </summary>
Public Class SchemeRulesTests
    Inherits SchemeTestBase

    <Fact>
    Public Sub CopyModeTakesMirrorThenMoveDirThenMoveFilesElseCopy()
        SaveScheme("all", "Mirror", 1, "MoveDir", 1, "MoveFiles", 1)
        SaveScheme("moves", "Mirror", 0, "MoveDir", 1, "MoveFiles", 1)
        SaveScheme("files", "MoveFiles", 1)
        SaveScheme("none")
        ' Mirror outranks MoveDir and MoveDir outranks MoveFiles, so all three set reads Mirror,
        ' Mirror at 0 reads Move folders, and no flags gives Copy.
        Assert.Equal({"Mirror", "Move folders", "Move files", "Copy"}, {"all", "moves", "files", "none"}.Select(AddressOf GetCopyModeText))
    End Sub

    <Fact>
    Public Sub FlagsStoredAsTextCountOnlyWhenTheyReadAsANonZeroNumber()
        SaveScheme("text flags", "Mirror", "yes", "MoveDir", "1")
        ' Yes does not parse as a number, so it is false, while the string 1 is true; a missing
        ' scheme is false.
        Assert.False(RegDwordTrue("text flags", "Mirror"))
        Assert.True(RegDwordTrue("text flags", "MoveDir"))
        Assert.False(RegDwordTrue("no such scheme", "MoveDir"))
    End Sub

    <Fact>
    Public Sub LogSummaryFollowsTheLogFlags()
        SaveScheme("log off", "Log", 0, "LogAllFile", "/all.log", "Shutdown", 1)
        SaveScheme("statistics", "Log", 1, "LogUpdateStatistics", 1, "LogFileStatistics", "/stats.log", "LogAllFile", "/all.log")
        SaveScheme("append", "Log", 1, "LogAppendAllLogs", 1, "LogAllFile", "/all.log")
        SaveScheme("plain", "Log", 1, "LogAllFile", "/all.log")
        SaveScheme("empty path", "Log", 1, "LogAllFile", "")
        ' With Log at 0 the summary is COMM_NONE, even though LogAllFile is set.
        Assert.Equal(COMM_NONE, GetLogSummary("log off"))
        Assert.Equal("Shut down when done", LogAndShutdownText("log off"))
        ' With LogUpdateStatistics set, LogFileStatistics wins over LogAllFile, and an unset
        ' Shutdown adds No shutdown after a comma.
        Assert.Equal("/stats.log, No shutdown", LogAndShutdownText("statistics"))
        Assert.Equal("/all.log", GetLogSummary("append"))
        Assert.Equal("/all.log", GetLogSummary("plain"))
        ' An empty LogAllFile still gives the comma, with nothing before it.
        Assert.Equal(", No shutdown", LogAndShutdownText("empty path"))
    End Sub

    <Fact>
    Public Sub DetailsOfASchemeWithNoValuesShowOnlyModeAndSummary()
        SaveScheme("bare")
        Assert.Equal(String.Join(Environment.NewLine, "Copy", "No shutdown", "", ""), FormatSchemeRegistryDetails("bare"))
    End Sub

    <Fact>
    Public Sub HintsMatchValueNamesInAnyCaseAndGiveEmptyOtherwise()
        Assert.Equal("Source folder(s)", SchemeRegistryValueHint("sourcepath"))
        Assert.Equal(SchemeRegistryValueHint("CreateDateFormat"), SchemeRegistryValueHint("MODDATEFORMAT"))
        Assert.Equal("", SchemeRegistryValueHint(""))
        Assert.Equal("", SchemeRegistryValueHint(Nothing))
        Assert.Equal("", SchemeRegistryValueHint("NoSuchValue"))
    End Sub

End Class
