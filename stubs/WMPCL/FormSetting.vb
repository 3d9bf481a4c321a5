' Stand-in for the FormSetting part of the WMPCL library, written here from SuperCopy's calls and
' working on the DotNetBar stand-in controls. Window status and column widths are kept under
' HKEY_CURRENT_USER\<key name>\<form or tree name>.
Public Module FormSetting

    Private nodeHeight As Integer

    ''' <summary>Gives every control on the form the form's font size.</summary>
    Public Sub SetFormAllControlsFontSize(form As Form)
        SetFontSize(form.Controls, form.Font.Size)
    End Sub

    Private Sub SetFontSize(controls As Control.ControlCollection, size As Single)
        For Each item As Control In controls
            item.Font = New Font(item.Font.FontFamily, size, item.Font.Style)
            SetFontSize(item.Controls, size)
        Next
    End Sub

    ''' <summary>Puts the form back where WriteWindowStatus left it.</summary>
    Public Sub SetWindowStatus(form As Form, keyName As String)
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(keyName & "\" & form.Name)
            If key Is Nothing Then Return
            form.StartPosition = FormStartPosition.Manual
            form.Bounds = New Rectangle(CInt(key.GetValue("Left", form.Left)), CInt(key.GetValue("Top", form.Top)),
                                        CInt(key.GetValue("Width", form.Width)), CInt(key.GetValue("Height", form.Height)))
            form.WindowState = CType(key.GetValue("WindowState", form.WindowState), FormWindowState)
        End Using
    End Sub

    Public Sub WriteWindowStatus(form As Form, keyName As String)
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(keyName & "\" & form.Name)
            key.SetValue("WindowState", CInt(form.WindowState))
            ' A minimized or maximized window keeps the bounds it had before.
            If form.WindowState <> FormWindowState.Normal Then Return
            key.SetValue("Left", form.Left)
            key.SetValue("Top", form.Top)
            key.SetValue("Width", form.Width)
            key.SetValue("Height", form.Height)
        End Using
    End Sub

    ''' <summary>Gives the columns the widths WriteAdvTreeColumnWidths kept; with skipZeroWidths a kept 0 is passed over.</summary>
    Public Sub SetAdvTreeColumnWidths(tree As AdvTree, keyName As String, skipZeroWidths As Boolean)
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(keyName & "\" & tree.Name)
            If key Is Nothing Then Return
            For Each column As DevComponents.AdvTree.ColumnHeader In tree.Columns
                Dim width As Integer = CInt(key.GetValue(column.Name, column.Width.Absolute))
                If width > 0 OrElse Not skipZeroWidths Then column.Width.Absolute = width
            Next
        End Using
    End Sub

    Public Sub WriteAdvTreeColumnWidths(tree As AdvTree, keyName As String)
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(keyName & "\" & tree.Name)
            For Each column As DevComponents.AdvTree.ColumnHeader In tree.Columns
                key.SetValue(column.Name, column.Width.Absolute)
            Next
        End Using
    End Sub

    Public Sub SetAdvTreeNodeSpacing(tree As AdvTree)
        tree.NodeSpacing = 6
    End Sub

    ''' <summary>Takes the node height from the height of the default font.</summary>
    Public Sub PrepareAdvTreeNodeHeightContext()
        nodeHeight = SystemFonts.DefaultFont.Height
    End Sub

    Public Sub SetAdvTreeNodeHeightFromContext(node As Node)
        node.Height = nodeHeight
    End Sub

    ''' <summary>Draws the unchecked and checked boxes that the tree shows.</summary>
    Public Sub SetAdvTreeCheckboxImages(tree As AdvTree)
        Dim images As New ImageList With {.ImageSize = New Size(16, 16)}
        For Each state As ButtonState In {ButtonState.Flat, ButtonState.Flat Or ButtonState.Checked}
            Dim box As New Bitmap(16, 16)
            Using g As Graphics = Graphics.FromImage(box)
                ControlPaint.DrawCheckBox(g, 1, 1, 14, 14, state)
            End Using
            images.Images.Add(box)
        Next
        tree.StateImageList = images
        tree.CheckBoxes = True
    End Sub

    ''' <summary>Shows the wait cursor on the form, and on the control if one is given, or takes it away.</summary>
    Public Sub WaitCursor(busy As Boolean, form As Form, control As Control)
        Dim shown As Cursor = If(busy, Cursors.WaitCursor, Cursors.Default)
        form.Cursor = shown
        If control IsNot Nothing Then control.Cursor = shown
    End Sub

End Module
