Public Class frmMain

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        SavedSchemesItem.Text = GetString(FN_SAVED_SCHEMES)
        SavedSchemesWindowItem.Text = GetString(FN_SAVED_SCHEMES_MENU)
        RefreshSchemeListFromRegistry()
    End Sub

    ''' <summary>
    ''' Lists one entry for each saved scheme in the SavedSchemesItem drop-down, before
    ''' SavedSchemesWindowItem, which stays last.
    ''' </summary>
    Friend Sub RefreshSchemeListFromRegistry()
        SavedSchemesItem.SubItems.Clear()
        For Each schemeName As String In ReadRegScheme()
            Dim schemeItem As New DevComponents.DotNetBar.ButtonItem With {.Text = schemeName, .Tag = schemeName}
            AddHandler schemeItem.Click, AddressOf SchemeItem_Click
            SavedSchemesItem.SubItems.Add(schemeItem)
        Next
        SavedSchemesItem.SubItems.Add(SavedSchemesWindowItem)
    End Sub

    Private Sub SchemeItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        StartSchemesFromNames(New List(Of String) From {CStr(CType(sender, DevComponents.DotNetBar.ButtonItem).Tag)})
    End Sub

    Private Sub SavedSchemesWindowItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SavedSchemesWindowItem.Click
        Using schemeManager As New frmSchemeManager
            schemeManager.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>Starts the worker once for each scheme, with the quoted scheme name.</summary>
    Friend Sub StartSchemesFromNames(ByVal schemeNames As List(Of String))
        Try
            For Each schemeName As String In schemeNames
                Using Process.Start(Application.StartupPath & appDirTailBin, $"""{schemeName}""")
                End Using
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>Hands the schemes to the task scheduler UI and waits for it to close.</summary>
    Friend Sub AddSchemesToTaskScheduler(ByVal schemeNames As List(Of String))
        Try
            Using worker As New Process
                worker.StartInfo.FileName = Application.StartupPath & appDirTailBin
                worker.StartInfo.Arguments = PublicEnum.EnumBootArg.UI_SchTask.ToString & " " & String.Join(" ", schemeNames.Select(Function(name) $"""{name}"""))
                worker.Start()
                worker.WaitForExit()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
