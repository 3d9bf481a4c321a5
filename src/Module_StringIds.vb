''' <summary>
''' Names the integer ids under which the interface texts are looked up. GetString hands an id to
''' WMPCL.MultiLanguage.StringUpdateLangText and returns the text it fills in for the current
''' language. frmMain reads FN_SAVED_SCHEMES and FN_SAVED_SCHEMES_MENU when it loads, to label the
''' saved-schemes drop-down and its last entry. The other ids sit in two runs: 3001 to 3009 for
''' copy-mode, shutdown and window texts, and 3101 to 3155 for the hints of a scheme's stored
''' values. A constant's number, not its name, picks the text, so changing a number makes that
''' constant show a different text.
''' </summary>
Module Module_StringIds

    ' The ids of the texts in the language files (<language>.lng beside the program), as
    ' GetString and WMPCL.MultiLanguage take them.

    ''' <summary>Saved Schemes: the SavedSchemesItem drop-down of the main window; also the Saved Schemes window's title.</summary>
    Friend Const FN_SAVED_SCHEMES As Integer = 654
    ''' <summary>Saved Schemes...: the drop-down entry that opens the Saved Schemes window.</summary>
    Friend Const FN_SAVED_SCHEMES_MENU As Integer = 3001
    Friend Const FN_COPY_MODE_MIRROR As Integer = 3002
    Friend Const COMM_COPY As Integer = 3003
    Friend Const FN_COPY_MODE_MOVE_DIR As Integer = 3004
    Friend Const FN_COPY_MODE_MOVE_FILES As Integer = 3005
    Friend Const SCH_BADGE_SHUTDOWN As Integer = 3006
    Friend Const FN_SHUTDOWN_OFF As Integer = 3007
    Friend Const FN_CLOSE As Integer = 3008
    Friend Const FN_SCHEME_DETAILS_TITLE As Integer = 3009

    ' Hints of the stored values of a scheme (Module_SchemeParamHints).
    Friend Const HINT_NAME As Integer = 3101
    Friend Const HINT_DESCRIPTION As Integer = 3102
    Friend Const HINT_UI As Integer = 3103
    Friend Const HINT_VISIBLE As Integer = 3104
    Friend Const HINT_WINDOW_STATUS As Integer = 3105
    Friend Const HINT_SHUTDOWN As Integer = 3106
    Friend Const HINT_SHUTDOWN_DELAY As Integer = 3107
    Friend Const HINT_SOURCE As Integer = 3108
    Friend Const HINT_DESTINATION As Integer = 3109
    Friend Const HINT_DESTINATION_2 As Integer = 3110
    Friend Const HINT_DESTINATION_3 As Integer = 3111
    Friend Const HINT_MIRROR As Integer = 3112
    Friend Const HINT_MOVE_DIRECTORY As Integer = 3113
    Friend Const HINT_MOVE_FILE As Integer = 3114
    Friend Const HINT_AUTO_DETECT As Integer = 3115
    Friend Const HINT_EXCLUDE_DEVICES As Integer = 3116
    Friend Const HINT_OVERWRITE_PROMPT As Integer = 3117
    Friend Const HINT_FILTER As Integer = 3118
    Friend Const HINT_EXCLUDE_HIDDEN_FOLDERS As Integer = 3119
    Friend Const HINT_EXCLUDE_HIDDEN_FILES As Integer = 3120
    Friend Const HINT_INCLUDE_SUB_FOLDERS As Integer = 3121
    Friend Const HINT_COPY_SOURCE_FOLDER As Integer = 3122
    Friend Const HINT_CHAR_BEFORE As Integer = 3123
    Friend Const HINT_CHAR_PAD As Integer = 3124
    Friend Const HINT_MIN_SEQ_DIGITS As Integer = 3125
    Friend Const HINT_START_NUMBER As Integer = 3126
    Friend Const HINT_CHAR_AFTER As Integer = 3127
    Friend Const HINT_SET_CREATE_TIME As Integer = 3128
    Friend Const HINT_DATE_FORMAT As Integer = 3129
    Friend Const HINT_SET_MODIFY_TIME As Integer = 3130
    Friend Const HINT_WRITE_LOG_FILES As Integer = 3131
    Friend Const HINT_LOG_FILE_NEW As Integer = 3132
    Friend Const HINT_LOG_APPEND_ALL As Integer = 3133
    Friend Const HINT_ALL_LOG_FILE_PATH As Integer = 3134
    Friend Const HINT_UPDATE_STATS As Integer = 3135
    Friend Const HINT_STATS_PATH As Integer = 3136
    Friend Const HINT_DETAILED_ERROR As Integer = 3137
    Friend Const HINT_LOG_FORMAT As Integer = 3138
    Friend Const HINT_TOTAL_SIZE As Integer = 3139
    Friend Const HINT_WHOLE_FILE_COUNT As Integer = 3140
    Friend Const HINT_WHOLE_FOLDER_COUNT As Integer = 3141
    Friend Const HINT_LIST_SOURCE As Integer = 3142
    Friend Const HINT_LOG_COPIED_SIZE As Integer = 3143
    Friend Const HINT_EMAIL As Integer = 3144
    Friend Const HINT_EMAIL_ADDRESSES As Integer = 3145
    Friend Const HINT_ATTACH_STATS As Integer = 3146
    Friend Const HINT_ATTACH_ALL_LOGS As Integer = 3147
    Friend Const HINT_EMAIL_ERROR_ONLY As Integer = 3148
    Friend Const HINT_CHECK_SPACE As Integer = 3149
    Friend Const HINT_MINIMUM_SPACE As Integer = 3150
    Friend Const HINT_CRC32_VERIFICATION As Integer = 3151
    Friend Const HINT_EMPTY_FOLDERS As Integer = 3152
    Friend Const HINT_COMMAND_LINE As Integer = 3153
    Friend Const HINT_MISSING_FILE As Integer = 3154
    Friend Const HINT_POP_UP_MESSAGE As Integer = 3155

End Module
