Module Module_Public

    ''' <summary>The caption of the message boxes.</summary>
    Friend Const appTitle As String = "SuperCopy"
    ''' <summary>The key under HKEY_CURRENT_USER where window status and column widths are kept.</summary>
    Friend Const configKeyName As String = "Software\SuperCopy\Settings"
    ''' <summary>The worker program's path below Application.StartupPath.</summary>
    Friend appDirTailBin As String = IO.Path.DirectorySeparatorChar & "SuperCopyWorker.exe"
    ''' <summary>What GetLogSummary gives for a scheme that writes no log; never a log path.</summary>
    Friend Const COMM_NONE As String = "None"

    Sub Main()
        Application.EnableVisualStyles()
        Application.SetCompatibleTextRenderingDefault(False)
        Application.Run(New frmMain)
    End Sub

    ''' <summary>The current language's text for a string id.</summary>
    Friend Function GetString(id As Integer) As String
        Dim text As String = ""
        WMPCL.MultiLanguage.StringUpdateLangText(text, id)
        Return text
    End Function

End Module

Public Class PublicEnum

    ''' <summary>The arguments the worker program is started with.</summary>
    Public Enum EnumBootArg
        UI_SchTask
    End Enum

End Class
