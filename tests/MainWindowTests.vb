''' <summary>
''' Checks the main window as SchemeTestBase leaves it, with no saved schemes and an empty worker
''' log: its tabs, menu bar and toolbar, and the Saved Schemes menu, which lists the schemes saved
''' before the window opens, starts the worker for a clicked entry and opens the manager window.
''' </summary>
Public Class MainWindowTests
    Inherits SchemeTestBase

    <Fact>
    Public Sub StartShowsMenuBarTabsAndStatusBar()
        Using main As frmMain = ShowMain()
            Assert.Equal({"Folders", "More", "Exclusion criteria"}, main.MainTabControl.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
            Assert.Same(main, main.MainBar.FindForm())
            Assert.Contains(main.SavedSchemesItem, main.MainBar.Items.Cast(Of ToolStripItem))
            Assert.Equal("Limit speed", main.ToolBar.Items(2).Text)
        End Using
    End Sub

    <Fact>
    Public Sub DropDownListsSavedSchemesAndStartsTheClickedOne()
        SaveScheme("daily backup", "SourcePath", "/docs")
        SaveScheme("photos")
        Using main As frmMain = ShowMain()
            Dim entries As String() = main.SavedSchemesItem.SubItems.Cast(Of ToolStripItem).Select(Function(i) i.Text).ToArray()
            Assert.Equal("Saved Schemes", main.SavedSchemesItem.Text)
            ' The order of the scheme entries is not checked, so only the first two are sorted
            ' before comparing.
            Assert.Equal({"daily backup", "photos"}, entries.Take(2).OrderBy(Function(t) t))
            ' The window entry comes third, right after the two schemes.
            Assert.Same(main.SavedSchemesWindowItem, main.SavedSchemesItem.SubItems(2))
            Assert.Equal("Saved Schemes...", main.SavedSchemesWindowItem.Text)

            main.SavedSchemesItem.SubItems.Cast(Of ToolStripItem).First(Function(i) i.Text = "daily backup").PerformClick()

            ' The worker appends its arguments as one line for each start, so a single line
            ' holding just the scheme name shows the click started it once; WorkerLines waits up
            ' to ten seconds for that line.
            Assert.Equal({"daily backup"}, WorkerLines(1))
        End Using
    End Sub

    <Fact>
    Public Sub SavedSchemesEntryOpensTheWindowOwnedByTheMainWindow()
        Using main As frmMain = ShowMain()
            Dim owner As Form = Nothing
            ' WithModal's timer finds the manager while it is shown modally, records its owner and
            ' closes it, so PerformClick can return.
            Dim opened As Form = WithModal(Sub() main.SavedSchemesWindowItem.PerformClick(),
                                           Sub(f)
                                               owner = f.Owner
                                               f.Close()
                                           End Sub)
            Assert.IsType(Of frmSchemeManager)(opened)
            Assert.Same(main, owner)
        End Using
    End Sub

End Class
