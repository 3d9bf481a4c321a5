' Stand-in for SuperCopy's worker program (the copy engine and its task scheduler UI), which is
' not part of this code. It appends the arguments it was started with, tab-separated, as one line
' to SuperCopyWorker.log beside it, and exits.
Module Worker
    Sub Main(args As String())
        Dim logPath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SuperCopyWorker.log")
        ' Shared and appending, so workers started at the same time do not lock each other out.
        Using log As New FileStream(logPath, FileMode.Append, FileAccess.Write, FileShare.ReadWrite),
              writer As New StreamWriter(log)
            writer.WriteLine(String.Join(vbTab, args))
        End Using
    End Sub
End Module
