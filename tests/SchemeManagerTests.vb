''' <summary>
''' Drives the Saved Schemes window, which ShowManager opens with the main window as its owner,
''' against schemes that SaveScheme writes straight into the registry. Worker starts are seen only
''' through the tab-separated lines the worker appends to SuperCopyWorker.log, one for each start.
''' Modal questions and dialogs are answered through WithModal, which also tells whether one opened
''' at all.
''' </summary>
Public Class SchemeManagerTests
    Inherits SchemeTestBase

    <Fact>
    Public Sub ListsEachSchemeWithItsValuesAndEnablesButtonsOnlyWhileChecked()
        SaveScheme("daily backup", "SourcePath", "/docs", "DestPath1", "/backup", "MoveDir", 1)
        Using main As frmMain = ShowMain(), manager As frmSchemeManager = ShowManager(main)
            Dim row As ListViewItem = manager.atSavedSchemes.Items(0)
            ' With MoveDir at 1 and no Mirror, the mode column reads Move folders.
            Assert.Equal({"daily backup", "/docs", "/backup", "Move folders", "Details"}, row.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(c) c.Text))
            Assert.True(manager.atSavedSchemes.CheckBoxes)
            Dim buttons As Control() = {manager.btnXDelete, manager.btnXStart, manager.btnXAddTask}
            ' Nothing is checked yet, so Delete, Start and Add task all begin disabled.
            Assert.All(buttons, Sub(b) Assert.False(b.Enabled))
            Check(manager, "daily backup")
            Assert.All(buttons, Sub(b) Assert.True(b.Enabled))
            manager.atSavedSchemes.Nodes(0).Checked = False
            Application.DoEvents()
            Assert.All(buttons, Sub(b) Assert.False(b.Enabled))
        End Using
    End Sub

    <Fact>
    Public Sub PositionSizeAndColumnWidthsComeBackOnTheNextOpening()
        Using main As frmMain = ShowMain()
            Using manager As frmSchemeManager = ShowManager(main)
                manager.Bounds = New Rectangle(40, 50, 600, 400)
                manager.chSourceDir.Width.Absolute = 150
                ' Closing the first window stores its bounds and the column width, and a new
                ' instance reads them back when it opens.
                manager.Close()
            End Using
            Using manager As frmSchemeManager = ShowManager(main)
                Assert.Equal(New Rectangle(40, 50, 600, 400), manager.Bounds)
                Assert.Equal(150, manager.chSourceDir.Width.Absolute)
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub DeleteWithYesRemovesCheckedSchemesEverywhereAndNoRemovesNothing()
        SaveScheme("daily backup")
        SaveScheme("photos")
        Using main As frmMain = ShowMain(), manager As frmSchemeManager = ShowManager(main)
            Check(manager, "photos")
            ' The Del key asks the same question as the button.
            Dim asked As Form = WithModal(Sub() Raise(manager.atSavedSchemes, "OnKeyDown", New KeyEventArgs(Keys.Delete)),
                                          Sub(f) f.DialogResult = DialogResult.No)
            ' A form came back, so the Del key opened a modal question.
            Assert.NotNull(asked)
            ' Answering No leaves both schemes in the registry and in the list.
            Assert.Equal(2, ReadRegScheme().Length)
            Assert.Equal(2, manager.atSavedSchemes.Nodes.Count)

            WithModal(Sub() manager.btnXDelete.PerformClick(), Sub(f) f.DialogResult = DialogResult.Yes)

            ' Yes removes only the checked scheme, from the registry, from the list and from the
            ' main window's menu, whose window entry stays last.
            Assert.Equal({"daily backup"}, ReadRegScheme())
            Assert.Equal({"daily backup"}, manager.atSavedSchemes.Nodes.Select(Function(n) n.Text))
            Assert.Equal({"daily backup", "Saved Schemes..."}, main.SavedSchemesItem.SubItems.Cast(Of ToolStripItem).Select(Function(i) i.Text))
            ' With the checked row gone, nothing is checked, so Delete is disabled again.
            Assert.False(manager.btnXDelete.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub StartStartsTheWorkerOnceForEachCheckedScheme()
        SaveScheme("daily backup")
        SaveScheme("photos")
        SaveScheme("music")
        Using main As frmMain = ShowMain(), manager As frmSchemeManager = ShowManager(main)
            Check(manager, "daily backup")
            Check(manager, "photos")
            manager.btnXStart.PerformClick()
            ' WorkerLines waits for both starts. The half-second sleep then gives any extra start
            ' time to log, so the exact match shows that the unchecked music scheme was not
            ' started and that no scheme was started twice.
            WorkerLines(2)
            Threading.Thread.Sleep(500)
            Assert.Equal({"daily backup", "photos"}, File.ReadAllLines(WorkerLogPath).OrderBy(Function(l) l))
        End Using
    End Sub

    <Fact>
    Public Sub AddTasksHandsTheCheckedSchemesToTheSchedulerAndWaits()
        SaveScheme("daily backup")
        SaveScheme("photos")
        Using main As frmMain = ShowMain(), manager As frmSchemeManager = ShowManager(main)
            Check(manager, "daily backup")
            Check(manager, "photos")
            manager.btnXAddTask.PerformClick()
            ' Read at once: the window waited for the worker to finish.
            Dim line As String() = File.ReadAllLines(WorkerLogPath).Single().Split(ControlChars.Tab)
            ' A single line holds the scheduler command followed by each checked scheme's name, so
            ' Add task makes one start, not one start for each scheme.
            Assert.Equal("UI_SchTask", line(0))
            Assert.Equal({"daily backup", "photos"}, line.Skip(1).OrderBy(Function(n) n))
        End Using
    End Sub

    <Fact>
    Public Sub ViewTasksOpensTheSchedulerAndWaits()
        Using main As frmMain = ShowMain(), manager As frmSchemeManager = ShowManager(main)
            ' With nothing checked, View tasks starts the worker with the scheduler command alone
            ' and returns only after it has logged.
            manager.btnXViewTask.PerformClick()
            Assert.Equal({"UI_SchTask"}, File.ReadAllLines(WorkerLogPath))
        End Using
    End Sub

    <Fact>
    Public Sub MissingWorkerShowsTheErrorAndTheWindowStaysUsable()
        SaveScheme("photos")
        Using main As frmMain = ShowMain(), manager As frmSchemeManager = ShowManager(main)
            Check(manager, "photos")
            appDirTailBin = "/no-such-worker.exe"
            ' With the worker path pointing at a file that does not exist, each button shows an
            ' error in a modal window, closed here, and does not throw out of PerformClick.
            Assert.NotNull(WithModal(Sub() manager.btnXStart.PerformClick(), Sub(f) f.Close()))
            Assert.NotNull(WithModal(Sub() manager.btnXAddTask.PerformClick(), Sub(f) f.Close()))
            Assert.True(manager.Visible)
            Assert.True(manager.btnXStart.Enabled)
            ' No log file means no worker ran, yet the window stays visible with Start still
            ' enabled.
            Assert.False(File.Exists(WorkerLogPath))
        End Using
    End Sub

    <Fact>
    Public Sub LeftClickOnDetailsOpensTheDetailsDialogAndCloseClosesIt()
        SaveScheme("daily backup", "Mirror", 1, "Shutdown", 1, "SourcePath", "/docs")
        Using main As frmMain = ShowMain(), manager As frmSchemeManager = ShowManager(main)
            ' Subitem 4 is the Details column, and a point five pixels inside its cell counts as a
            ' click on it.
            Dim cell As Rectangle = manager.atSavedSchemes.Items(0).SubItems(4).Bounds
            Dim click As New MouseEventArgs(MouseButtons.Left, 1, cell.X + 5, cell.Y + 5, 0)
            Dim title As String = Nothing, text As String = Nothing
            Dim dialog As Form = WithModal(Sub() Raise(manager.atSavedSchemes, "OnMouseDown", click),
                                           Sub(f)
                                               title = f.Text
                                               text = CType(f, frmSchemeDetails).txtDetails.Text
                                               CType(f, frmSchemeDetails).btnClose.PerformClick()
                                           End Sub)
            Assert.Equal("daily backup - Details", title)
            ' The text opens with the copy mode and the log and shutdown summary, then a blank
            ' line. Each stored value follows as name = value, with its hint in parentheses.
            Assert.Equal({"Mirror", "Shut down when done", ""}, text.Split({Environment.NewLine}, StringSplitOptions.None).Take(3))
            Assert.Contains("SourcePath = /docs    (Source folder(s))", text)
            Assert.Contains("Mirror = 1    (Mirror the source to the destination)", text)
            Assert.False(dialog.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub OnlyALeftClickOnTheDetailsColumnOpensTheDialog()
        SaveScheme("daily backup")
        Using main As frmMain = ShowMain(), manager As frmSchemeManager = ShowManager(main)
            Dim row As ListViewItem = manager.atSavedSchemes.Items(0)
            Dim details As Rectangle = row.SubItems(4).Bounds, source As Rectangle = row.SubItems(1).Bounds
            Dim clicks As MouseEventArgs() = {New MouseEventArgs(MouseButtons.Right, 1, details.X + 5, details.Y + 5, 0),
                                              New MouseEventArgs(MouseButtons.Left, 1, source.X + 5, source.Y + 5, 0)}
            For Each click As MouseEventArgs In clicks
                ' A right click on Details and a left click on the source column open nothing, so
                ' WithModal finds no modal form and returns Nothing.
                Assert.Null(WithModal(Sub() Raise(manager.atSavedSchemes, "OnMouseDown", click), Sub(f) f.Close()))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub CancelClosesTheWindow()
        Using main As frmMain = ShowMain(), manager As frmSchemeManager = ShowManager(main)
            manager.btnXCancel.PerformClick()
            Assert.False(manager.Visible)
        End Using
    End Sub

End Class
