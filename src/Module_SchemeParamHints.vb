' Looks up a short hint text for a scheme's registry value name. The name-to-hint table is built
' once, on the first HintsTable call, and cached in _hints, so SchemeRegistryValueHint only reads
' it. The hint texts are fetched through GetString during that first build and are not reloaded
' afterwards.
Option Strict On
Module Module_SchemeParamHints
    ''' <summary>
    ''' Stays Nothing until HintsTable first runs; after that, every call returns this same
    ''' dictionary.
    ''' </summary>
    Private _hints As Dictionary(Of String, String)

    Private Function HintsTable() As Dictionary(Of String, String)
        If _hints IsNot Nothing Then
            Return _hints
        End If
        ' Keys compare with OrdinalIgnoreCase, so "mirror" finds the Mirror hint. The initializer
        ' adds entries one by one, so two keys that differ only in case would make Add throw
        ' ArgumentException. CreateDateFormat and ModDateFormat share the HINT_DATE_FORMAT text.
        _hints = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
{"SchemeName", GetString(HINT_NAME)},
{"SchemeLabel", GetString(HINT_DESCRIPTION)},
{"NoUI", GetString(HINT_UI)},
{"ShowFileList", GetString(HINT_VISIBLE)},
{"WindowStatus", GetString(HINT_WINDOW_STATUS)},
{"Shutdown", GetString(HINT_SHUTDOWN)},
{"ShutdownDelay", GetString(HINT_SHUTDOWN_DELAY)},
{"SourcePath", GetString(HINT_SOURCE)},
{"DestPath1", GetString(HINT_DESTINATION)},
{"DestPath2", GetString(HINT_DESTINATION_2)},
{"DestPath3", GetString(HINT_DESTINATION_3)},
{"Mirror", GetString(HINT_MIRROR)},
{"MoveDir", GetString(HINT_MOVE_DIRECTORY)},
{"MoveFiles", GetString(HINT_MOVE_FILE)},
{"AutoDetectSource", GetString(HINT_AUTO_DETECT)},
{"AutoExclude", GetString(HINT_EXCLUDE_DEVICES)},
{"ConfirmOverwrite", GetString(HINT_OVERWRITE_PROMPT)},
{"Filters", GetString(HINT_FILTER)},
{"ExcludeHiddenFolder", GetString(HINT_EXCLUDE_HIDDEN_FOLDERS)},
{"ExcludeHiddenFiles", GetString(HINT_EXCLUDE_HIDDEN_FILES)},
{"IncludeSubFolders", GetString(HINT_INCLUDE_SUB_FOLDERS)},
{"CopySourceFolder", GetString(HINT_COPY_SOURCE_FOLDER)},
{"CharBefore", GetString(HINT_CHAR_BEFORE)},
{"CharPad", GetString(HINT_CHAR_PAD)},
{"MinDigits", GetString(HINT_MIN_SEQ_DIGITS)},
{"StartNumber", GetString(HINT_START_NUMBER)},
{"CharAfter", GetString(HINT_CHAR_AFTER)},
{"SetCreateDate", GetString(HINT_SET_CREATE_TIME)},
{"CreateDateFormat", GetString(HINT_DATE_FORMAT)},
{"SetModifyDate", GetString(HINT_SET_MODIFY_TIME)},
{"ModDateFormat", GetString(HINT_DATE_FORMAT)},
{"Log", GetString(HINT_WRITE_LOG_FILES)},
{"LogNewFile", GetString(HINT_LOG_FILE_NEW)},
{"LogAppendAllLogs", GetString(HINT_LOG_APPEND_ALL)},
{"LogAllFile", GetString(HINT_ALL_LOG_FILE_PATH)},
{"LogUpdateStatistics", GetString(HINT_UPDATE_STATS)},
{"LogFileStatistics", GetString(HINT_STATS_PATH)},
{"DetailSize", GetString(HINT_DETAILED_ERROR)},
{"Type", GetString(HINT_LOG_FORMAT)},
{"DragLogFileSize", GetString(HINT_TOTAL_SIZE)},
{"DragFileCount", GetString(HINT_WHOLE_FILE_COUNT)},
{"DragFolderCount", GetString(HINT_WHOLE_FOLDER_COUNT)},
{"DragFolderFileList", GetString(HINT_LIST_SOURCE)},
{"CopySSzie", GetString(HINT_LOG_COPIED_SIZE)},
{"EmailNotification", GetString(HINT_EMAIL)},
{"EmailAddresses", GetString(HINT_EMAIL_ADDRESSES)},
{"EmailAttachStatistics", GetString(HINT_ATTACH_STATS)},
{"EmailAttachAllLog", GetString(HINT_ATTACH_ALL_LOGS)},
{"SendMailOnlyError", GetString(HINT_EMAIL_ERROR_ONLY)},
{"CheckLimitedSpace", GetString(HINT_CHECK_SPACE)},
{"LimitedFreeSpace", GetString(HINT_MINIMUM_SPACE)},
{"VerifyCopiedFiles", GetString(HINT_CRC32_VERIFICATION)},
{"EmptyFolder", GetString(HINT_EMPTY_FOLDERS)},
{"ExeAfterCmd", GetString(HINT_COMMAND_LINE)},
{"ErrorMissFileCmd", GetString(HINT_MISSING_FILE)},
{"PopErrorMessage", GetString(HINT_POP_UP_MESSAGE)}}
        Return _hints
    End Function

    Friend Function SchemeRegistryValueHint(valueName As String) As String
        ' A null or empty name returns empty text before the table is touched, since TryGetValue
        ' would throw on a null key.
        If String.IsNullOrEmpty(valueName) Then
            Return ""
        End If
        Dim hint As String = Nothing
        ' Unknown names also yield empty text, so callers get "" rather than an exception for any
        ' value name that has no hint.
        If HintsTable().TryGetValue(valueName, hint) Then
            Return hint
        End If
        Return ""
    End Function
End Module
