' Lists saved schemes in a multi-column tree, one checkable row per name from ReadRegScheme, and
' lets the user delete, schedule, start or inspect them. Load runs the language text, control
' layout, ReloadNodes and SetControlStatus in that order, then sets isInitialized so the resize
' and column handlers only save settings once setup is done. The check and select events recompute
' which buttons are enabled. Delete, Add Task and Start act on the checked rows, and the last two
' pass the names to the main form found by TryGetMainForm. A left click in the fifth column opens
' a details dialog for that row's scheme.
Imports DevComponents.AdvTree
Imports DevComponents.DotNetBar
Imports WMPCL

Partial Public Class frmSchemeManager

    ''' <summary>
    ''' Stays False until Load finishes, so applying the saved window state and column widths in
    ''' SetControlProperty does not write them straight back through the LocationChanged,
    ''' SizeChanged or ColumnResized handlers.
    ''' </summary>
    Dim isInitialized As Boolean
    ''' <summary>
    ''' These are English defaults. MultiLanguage replaces them when another language is active,
    ''' before ReloadNodes puts strDetailsLink into cells.
    ''' </summary>
    Dim strConfirmDelete As String = "Are you sure you want to delete the selected scheme(s)?"
    Dim strDetailsColumn As String = "Details"
    Dim strDetailsLink As String = "Details"
    ''' <summary>
    ''' Created once by EnsureDetailsLinkStyle and shared by every Details cell, so a reload reuses
    ''' the same style and font.
    ''' </summary>
    Dim cellLinkStyle As ElementStyle

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Order matters: the translated strDetailsLink must exist before ReloadNodes fills the Details
    ''' cells, and SetControlStatus counts the nodes ReloadNodes adds.
    ''' </summary>
    Private Sub frmSchemeManager_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Me.MultiLanguage()
        Me.SetControlProperty()
        ReloadNodes()
        SetControlStatus()
        isInitialized = True

    End Sub

#Region "Functions"

    Private Sub MultiLanguage()

        ' For English the lookups are skipped because the defaults are already English. The
        ' Details column header is assigned either way below.
        If WMPCL.MultiLanguage.CurrentLanguage = WMPCL.MultiLanguage.LanguageType.English.ToString Then
            ' nop
        Else
            WMPCL.MultiLanguage.ComponentUpdateLangText(Me, FN_SAVED_SCHEMES) ' Saved Schemes
            WMPCL.MultiLanguage.ComponentUpdateLangText(chItem, 6) 'Item()
            WMPCL.MultiLanguage.ComponentUpdateLangText(chSourceDir, 658) 'Source Directories()
            WMPCL.MultiLanguage.ComponentUpdateLangText(chDestinationDir, 659) 'Destination Directory()
            WMPCL.MultiLanguage.ComponentUpdateLangText(chCopyMode, 709) 'Copy Mode()
            WMPCL.MultiLanguage.ComponentUpdateLangText(btnXAddTask, 1031) 'Add Task(s)...()
            WMPCL.MultiLanguage.ComponentUpdateLangText(btnXStart, 479) 'Start Task()
            WMPCL.MultiLanguage.ComponentUpdateLangText(btnXCancel, 54) 'Cancel()
            WMPCL.MultiLanguage.ComponentUpdateLangText(btnXDelete, 89) 'Delete()
            WMPCL.MultiLanguage.ComponentUpdateLangText(btnXViewTask, 1615) 'View Task(s)...()
            WMPCL.MultiLanguage.StringUpdateLangText(strConfirmDelete, 1702) 'Are you sure you want to delete the selected scheme(s)?()
            WMPCL.MultiLanguage.StringUpdateLangText(strDetailsColumn, 371) 'Details()
            WMPCL.MultiLanguage.StringUpdateLangText(strDetailsLink, 710) 'Details()

            ' Refresh copy mode overview strings to current language
            RefreshCopyModeDisplayLangText()
        End If
        chDetails.Text = strDetailsColumn
    End Sub

    Private Sub SetControlProperty()

        ' Set all controls font size
        FormSetting.SetFormAllControlsFontSize(Me)

        ' Set window status
        FormSetting.SetWindowStatus(Me, configKeyName)

        ' Set columns width
        FormSetting.SetAdvTreeColumnWidths(atSavedSchemes, configKeyName, True)

        ' Set node spacing
        FormSetting.SetAdvTreeNodeSpacing(atSavedSchemes)
        ' Prepared here, before ReloadNodes sizes each row with SetAdvTreeNodeHeightFromContext.
        FormSetting.PrepareAdvTreeNodeHeightContext()

        ' Set checkbox style
        FormSetting.SetAdvTreeCheckboxImages(atSavedSchemes)

    End Sub

    ''' <summary>
    ''' Handles both moves and resizes, so the stored window status tracks position as well as size.
    ''' </summary>
    Private Sub frmSchemeManager_SizeChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.LocationChanged, MyBase.SizeChanged
        If isInitialized Then
            FormSetting.WriteWindowStatus(Me, configKeyName)
        End If
    End Sub

    ''' <summary>
    ''' Rebuilds every row from scratch. It runs on load and after a delete, so any check marks are
    ''' cleared each time.
    ''' </summary>
    Private Sub ReloadNodes()

        atSavedSchemes.BeginUpdate()
        atSavedSchemes.Nodes.Clear()

        Dim colCount As Integer = atSavedSchemes.Columns.Count
        ' With no columns the tree stays empty. EndUpdate is still called to balance the
        ' BeginUpdate above.
        If colCount < 1 Then
            atSavedSchemes.EndUpdate()
            Exit Sub
        End If

        ' Ensure shared style for Details link cells
        EnsureDetailsLinkStyle()

        ' Read saved schemes
        For Each schemeName As String In ReadRegScheme()

            If String.IsNullOrWhiteSpace(schemeName) Then Continue For

            ' Generate scheme node
            Dim scheme As New Node(schemeName)

            ' Make checkbox visible
            scheme.CheckBoxVisible = True
            ' The name is kept in Tag. The delete, start and details handlers read Tag first and
            ' fall back to Text.
            scheme.Tag = schemeName


            ' Add other cells if available (columns count is greater than 1)
            For iColAdd As Integer = 0 To Math.Max(0, colCount - 1) - 1
                scheme.Cells.Add(New Cell(""))
            Next

            ' Set cell texts
            If scheme.Cells.Count > 1 Then
                scheme.Cells(1).Text = RegString(schemeName, "SourcePath")
            End If

            If scheme.Cells.Count > 2 Then
                scheme.Cells(2).Text = RegString(schemeName, "DestPath1")
            End If

            If scheme.Cells.Count > 3 Then
                scheme.Cells(3).Text = GetCopyModeText(schemeName)
            End If

            If scheme.Cells.Count > 4 Then
                scheme.Cells(4).Text = strDetailsLink
                scheme.Cells(4).StyleNormal = cellLinkStyle
            End If

            ' Set height based on content
            FormSetting.SetAdvTreeNodeHeightFromContext(scheme)

            ' Add node to list
            atSavedSchemes.Nodes.Add(scheme)
        Next

        atSavedSchemes.EndUpdate()

    End Sub

    Private Sub EnsureDetailsLinkStyle()

        If cellLinkStyle Is Nothing Then
            cellLinkStyle = New ElementStyle()
            cellLinkStyle.Name = "DetailsLinkStyle"
            cellLinkStyle.TextColor = Color.Blue
            ' Uses the tree's font at creation time with underline added. Because the style is
            ' built only once, later font changes are not picked up.
            cellLinkStyle.Font = New Font(atSavedSchemes.Font, FontStyle.Underline)
        End If
    End Sub

    Private Sub btnXDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnXDelete.Click

        If MessageBox.Show(strConfirmDelete, appTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> System.Windows.Forms.DialogResult.Yes Then Exit Sub

        FormSetting.WaitCursor(True, Me, Nothing)
        btnXDelete.Enabled = False
        ' Lets the wait cursor and the disabled button repaint before the possibly slow removal
        ' loop.
        Application.DoEvents()

        Try

            ' Disable update from check event
            atSavedSchemes.BeginUpdate()
            ' Walks backward because node.Remove shrinks the collection. Going forward would skip
            ' the node after each removed one.
            For i As Integer = atSavedSchemes.Nodes.Count - 1 To 0 Step -1
                Dim node As Node = atSavedSchemes.Nodes(i)
                ' Only rows that are both visible and checked are deleted.
                If node.Visible Then
                    If node.Checked Then
                        ' Remove scheme
                        Try
                            ' If RemoveScheme throws, the Catch below skips node.Remove and the
                            ' loop goes on to the next row.
                            Dim schemeName As String = If(node.Tag Is Nothing, node.Text, node.Tag.ToString())
                            If schemeName <> "" Then RemoveScheme(schemeName)
                            Application.DoEvents()
                            node.Remove()
                        Catch
                        End Try
                    End If
                End If
            Next
            atSavedSchemes.EndUpdate()

            ' Refresh main window's saved schemes
            If TypeOf Me.Owner Is frmMain Then
                ' The owner form keeps its own scheme list, which is reloaded here so it matches
                ' after the deletion.
                CType(Me.Owner, frmMain).RefreshSchemeListFromRegistry()
            End If
        Finally
            FormSetting.WaitCursor(False, Me, Nothing)
            ' Reloading from stored data in Finally makes the list show what was actually removed,
            ' even if the loop stopped partway.
            ReloadNodes()
            SetControlStatus()
        End Try


    End Sub

    Private Sub btnXCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnXCancel.Click
        Me.Close()
    End Sub

    Private Sub btnXViewTask_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnXViewTask.Click

        ' Start Worker
        Try
            ' Runs the companion executable with the UI_SchTask argument. WaitForExit blocks this
            ' form's UI thread until it closes, and any launch error is shown as a message.
            Using worker As New Process
                worker.StartInfo.FileName = Application.StartupPath & appDirTailBin
                worker.StartInfo.Arguments = PublicEnum.EnumBootArg.UI_SchTask.ToString
                worker.Start()
                worker.WaitForExit()
            End Using
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub btnXAddTask_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnXAddTask.Click
        Dim mainFrm As frmMain = TryGetMainForm()
        If mainFrm Is Nothing Then Exit Sub
        mainFrm.AddSchemesToTaskScheduler(GetCheckedSchemeNames())
    End Sub

    Private Sub btnXStart_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnXStart.Click
        Dim mainFrm As frmMain = TryGetMainForm()
        If mainFrm Is Nothing Then Exit Sub
        mainFrm.StartSchemesFromNames(GetCheckedSchemeNames())
    End Sub

    ''' <summary>
    ''' Prefers the owner form and otherwise takes the first frmMain among the open forms. It
    ''' returns Nothing when there is none, and then the Add and Start handlers do nothing and
    ''' SetControlStatus disables those buttons.
    ''' </summary>
    Private Function TryGetMainForm() As frmMain
        Dim ownerForm = TryCast(Me.Owner, frmMain)
        If ownerForm IsNot Nothing Then Return ownerForm
        For Each frm As Form In Application.OpenForms
            Dim mainForm = TryCast(frm, frmMain)
            If mainForm IsNot Nothing Then Return mainForm
        Next
        Return Nothing
    End Function

    ''' <summary>
    ''' Unlike the delete loop, this ignores Visible and includes every checked row in tree order,
    ''' skipping blank names.
    ''' </summary>
    Private Function GetCheckedSchemeNames() As List(Of String)
        Dim names As New List(Of String)
        For Each itm As Node In atSavedSchemes.Nodes
            If itm.Checked Then
                Dim schemeName As String = If(itm.Tag Is Nothing, itm.Text, itm.Tag.ToString())
                If Not String.IsNullOrWhiteSpace(schemeName) Then
                    names.Add(schemeName)
                End If
            End If
        Next
        Return names
    End Function

    Private Sub atSavedSchemes_ColumnResized(ByVal sender As Object, ByVal e As EventArgs) Handles atSavedSchemes.ColumnResized
        If isInitialized Then
            FormSetting.WriteAdvTreeColumnWidths(atSavedSchemes, configKeyName)
        End If
    End Sub

    Private Sub atSavedSchemes_AfterCheck(ByVal sender As Object, ByVal e As AdvTreeCellEventArgs) Handles atSavedSchemes.AfterCheck
        SetControlStatus()
    End Sub

    Private Sub atSavedSchemes_AfterNodeSelect(ByVal sender As Object, ByVal e As AdvTreeNodeEventArgs) Handles atSavedSchemes.AfterNodeSelect
        SetControlStatus()
    End Sub

    Private Sub atSavedSchemes_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles atSavedSchemes.KeyDown

        Select Case e.KeyCode
            Case Keys.Delete

                ' Goes through the button only when it is enabled, so the Delete key gets the same
                ' confirmation and checks as a click.
                If btnXDelete.Enabled Then btnXDelete.PerformClick()
        End Select

    End Sub

    ''' <summary>
    ''' Opens scheme details only for a left click on a cell in column index 4, the column
    ''' ReloadNodes fills with the Details link.
    ''' </summary>
    Private Sub atSavedSchemes_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles atSavedSchemes.MouseDown

        If e.Button <> MouseButtons.Left Then Exit Sub

        Dim clickedCell As Cell = atSavedSchemes.GetCellAt(e.Location)

        If clickedCell Is Nothing Then Exit Sub

        Dim clickedNode As Node = clickedCell.Parent

        If clickedNode Is Nothing Then Exit Sub

        Dim clickedColumnIndex As Integer = -1
        ' Finds the clicked column by comparing each of the node's cells by reference to the hit
        ' cell. It stays -1 if none matches.
        For i As Integer = 0 To clickedNode.Cells.Count - 1
            If clickedNode.Cells(i) Is clickedCell Then
                clickedColumnIndex = i
                Exit For
            End If
        Next

        If clickedColumnIndex <> 4 Then Exit Sub

        Dim schemeName As String = If(clickedNode.Tag Is Nothing, clickedNode.Text, clickedNode.Tag.ToString())

        If String.IsNullOrWhiteSpace(schemeName) Then Exit Sub

        Using detailsForm As New frmSchemeDetails(schemeName, FormatSchemeRegistryDetails(schemeName))
            detailsForm.ShowDialog(Me)
        End Using

    End Sub

    ''' <summary>
    ''' Delete is enabled whenever at least one row is checked, since the partial and all-checked
    ''' branches give the same result. Add and Start also need a main form. Example: 3 rows with 1
    ''' checked and no main form gives Delete enabled and Add and Start disabled.
    ''' </summary>
    Private Sub SetControlStatus()

        Dim nodeCount As Integer = atSavedSchemes.Nodes.Count
        ' Counts checked nodes across the tree, including rows that are not visible.
        Dim checkedCount As Integer = atSavedSchemes.CheckedNodes.Count
        Dim hasMainForm As Boolean = TryGetMainForm() IsNot Nothing

        If nodeCount > 0 Then
            ' No check
            If checkedCount = 0 Then
                btnXDelete.Enabled = False
                ' Partial check
            ElseIf checkedCount > 0 AndAlso checkedCount < nodeCount Then
                btnXDelete.Enabled = True
                ' All check
            Else
                btnXDelete.Enabled = True
            End If
            btnXAddTask.Enabled = If(checkedCount <= 0, False, hasMainForm)
            btnXStart.Enabled = If(checkedCount <= 0, False, hasMainForm)
        Else
            btnXDelete.Enabled = False
            btnXAddTask.Enabled = False
            btnXStart.Enabled = False
        End If

    End Sub
#End Region


End Class
