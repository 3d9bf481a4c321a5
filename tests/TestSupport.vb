' The windows under test share one X display and one registry, so the tests run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test starts with no saved schemes, no kept window settings and an empty worker log, with
''' the worker program looked up in the tests' own folder.
''' </summary>
Public MustInherit Class SchemeTestBase

    Protected Shared ReadOnly WorkerLogPath As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SuperCopyWorker.log")

    Protected Sub New()
        Registry.CurrentUser.DeleteSubKeyTree("Software\SuperCopy", False)
        File.Delete(WorkerLogPath)
        ' Application.StartupPath is the test host's folder: climb from it to the root, then down here.
        Dim up As String = String.Concat(Enumerable.Repeat("../", Application.StartupPath.Split("/"c).Length))
        appDirTailBin = "/" & up & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SuperCopyWorker.exe")
    End Sub

    ''' <summary>Saves a scheme as the program finds it: values given as name, value, name, value...</summary>
    Protected Shared Sub SaveScheme(name As String, ParamArray values As Object())
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey("Software\SuperCopy\Schemes\" & name)
            For i As Integer = 0 To values.Length - 1 Step 2
                key.SetValue(CStr(values(i)), values(i + 1))
            Next
        End Using
    End Sub

    ''' <summary>The lines the worker logged, one a start, after waiting up to ten seconds for count of them.</summary>
    Protected Shared Function WorkerLines(count As Integer) As String()
        Dim giveUp As Date = Date.Now.AddSeconds(10)
        Do
            Dim lines As String() = If(File.Exists(WorkerLogPath), File.ReadAllLines(WorkerLogPath), New String() {})
            If lines.Length >= count OrElse Date.Now > giveUp Then Return lines
            Threading.Thread.Sleep(100)
        Loop
    End Function

    ''' <summary>Runs action; the first modal window it opens goes to answer, which closes it. Gives that window.</summary>
    Protected Shared Function WithModal(action As Action, answer As Action(Of Form)) As Form
        Dim modal As Form = Nothing
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub()
                                       modal = Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(f) f.Modal)
                                       If modal Is Nothing Then Return
                                       timer.Stop()
                                       answer(modal)
                                   End Sub
            timer.Start()
            action()
        End Using
        Return modal
    End Function

    ''' <summary>Sends a mouse or key event to a control as the user's input would.</summary>
    Protected Shared Sub Raise(control As Control, onEvent As String, args As EventArgs)
        GetType(Control).GetMethod(onEvent, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {args})
    End Sub

    Protected Shared Function ShowMain() As frmMain
        Dim main As New frmMain
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>The Saved Schemes window, shown with the main window as its owner.</summary>
    Protected Shared Function ShowManager(main As frmMain) As frmSchemeManager
        Dim manager As New frmSchemeManager
        manager.Show(main)
        Application.DoEvents()
        Return manager
    End Function

    Protected Shared Sub Check(manager As frmSchemeManager, schemeName As String)
        manager.atSavedSchemes.Nodes.First(Function(n) n.Text = schemeName).Checked = True
        Application.DoEvents()
    End Sub

End Class
