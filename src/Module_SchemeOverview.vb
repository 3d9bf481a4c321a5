' Builds display texts that summarize a named scheme's stored settings: its copy mode, and its log
' and shutdown choices. RegString and RegDwordTrue read values through ReadRegValue and turn
' missing or unreadable ones into empty text or False. The text builders combine these results
' with the copy-mode labels kept in the module fields.
Option Strict On
Module Module_SchemeOverview
    Friend strCopyModeMirror As String = GetString(FN_COPY_MODE_MIRROR)
    Friend strCopyModeCopy As String = GetString(COMM_COPY)
    Friend strCopyModeMoveDir As String = GetString(FN_COPY_MODE_MOVE_DIR)
    Friend strCopyModeMoveFiles As String = GetString(FN_COPY_MODE_MOVE_FILES)

    ''' <summary>
    ''' If Chinese is the current language, the labels keep the GetString values loaded at module
    ''' initialization; otherwise each label is passed with its key to StringUpdateLangText.
    ''' </summary>
    Friend Sub RefreshCopyModeDisplayLangText()
        If WMPCL.MultiLanguage.CurrentLanguage = WMPCL.MultiLanguage.LanguageType.Chinese.ToString() Then
            Exit Sub
        End If
        WMPCL.MultiLanguage.StringUpdateLangText(strCopyModeMirror, FN_COPY_MODE_MIRROR)
        WMPCL.MultiLanguage.StringUpdateLangText(strCopyModeCopy, COMM_COPY)
        WMPCL.MultiLanguage.StringUpdateLangText(strCopyModeMoveDir, FN_COPY_MODE_MOVE_DIR)
        WMPCL.MultiLanguage.StringUpdateLangText(strCopyModeMoveFiles, FN_COPY_MODE_MOVE_FILES)
    End Sub

    ''' <summary>
    ''' Missing or DBNull values give empty text; any other value goes through Convert.ToString, so
    ''' a stored 5 becomes "5".
    ''' </summary>
    Friend Function RegString(schemeName As String, valueName As String) As String
        Dim v As Object = ReadRegValue(schemeName, valueName)
        If v Is Nothing OrElse v Is DBNull.Value Then
            Return ""
        End If

        Return Convert.ToString(v)
    End Function
    ''' <summary>
    ''' Any nonzero number counts as True. A missing value, a failed read, or a non-numeric value
    ''' that makes CInt throw gives False.
    ''' </summary>
    Friend Function RegDwordTrue(schemeName As String, valueName As String) As Boolean
        Dim v As Object
        Try
            v = ReadRegValue(schemeName, valueName)
            If v Is Nothing Then
                Return False
            End If
            Return CInt(v) <> 0
        Catch
            Return False
        End Try
    End Function
    Friend Function GetCopyModeText(schemeName As String) As String
        ' The first True case wins, so a scheme with both Mirror and MoveDir set shows the mirror
        ' label; a scheme with none of the three set shows the copy label.
        Select Case True
            Case RegDwordTrue(schemeName, "Mirror")
                Return strCopyModeMirror
            Case RegDwordTrue(schemeName, "MoveDir")
                Return strCopyModeMoveDir
            Case RegDwordTrue(schemeName, "MoveFiles")
                Return strCopyModeMoveFiles
            Case Else
                Return strCopyModeCopy
        End Select
    End Function
    Friend Function GetLogSummary(schemeName As String) As String
        ' Returning COMM_NONE when logging is off lets LogAndShutdownText drop the log part; when
        ' statistics updating is on, the statistics path wins over the all-log path.
        If Not RegDwordTrue(schemeName, "Log") Then
            Return COMM_NONE
        End If
        If RegDwordTrue(schemeName, "LogUpdateStatistics") Then
            Return RegString(schemeName, "LogFileStatistics")
        End If
        If RegDwordTrue(schemeName, "LogAppendAllLogs") Then
            Return RegString(schemeName, "LogAllFile")
        End If
        Return RegString(schemeName, "LogAllFile")
    End Function
    Friend Function LogAndShutdownText(schemeName As String) As String
        Dim logSummary As String = GetLogSummary(schemeName)
        Dim shutdownLabel As String = If(ShutdownCurrentSchemeDone(schemeName),
                                     GetString(SCH_BADGE_SHUTDOWN),
                                     GetString(FN_SHUTDOWN_OFF))
        ' A log path C:\a.log with shutdown on gives "C:\a.log, " plus the shutdown label. An empty
        ' log path still yields a leading ", ".
        If logSummary = COMM_NONE Then
            Return shutdownLabel
        End If
        Return $"{logSummary}, {shutdownLabel}"
    End Function
End Module
