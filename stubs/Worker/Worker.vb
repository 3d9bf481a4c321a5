' Stand-in for SuperCopy's worker program (the copy engine and its task scheduler UI), which is
' not part of this code. It appends the arguments it was started with, tab-separated, as one line
' to SuperCopyWorker.log beside it, and exits.
Module Worker
    Sub Main(args As String())
        Dim line As Byte() = Text.Encoding.UTF8.GetBytes(String.Join(vbTab, args) & Environment.NewLine)
        Using log As New FileStream(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SuperCopyWorker.log"),
                                    FileMode.OpenOrCreate, FileAccess.Write, FileShare.ReadWrite)
            ' Workers started together take turns, so that each line lands at the end.
            Do
                Try
                    log.Lock(0, 1)
                    Exit Do
                Catch ex As IOException
                    Threading.Thread.Sleep(10)
                End Try
            Loop
            log.Seek(0, SeekOrigin.End)
            log.Write(line, 0, line.Length)
            log.Flush()
            log.Unlock(0, 1)
        End Using
    End Sub
End Module
