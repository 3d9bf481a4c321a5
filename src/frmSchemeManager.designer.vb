<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSchemeManager
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSchemeManager))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnXViewTask = New DevComponents.DotNetBar.ButtonX()
        Me.btnXAddTask = New DevComponents.DotNetBar.ButtonX()
        Me.btnXStart = New DevComponents.DotNetBar.ButtonX()
        Me.btnXDelete = New DevComponents.DotNetBar.ButtonX()
        Me.btnXCancel = New DevComponents.DotNetBar.ButtonX()
        Me.atSavedSchemes = New DevComponents.AdvTree.AdvTree()
        Me.chItem = New DevComponents.AdvTree.ColumnHeader()
        Me.chSourceDir = New DevComponents.AdvTree.ColumnHeader()
        Me.chDestinationDir = New DevComponents.AdvTree.ColumnHeader()
        Me.chCopyMode = New DevComponents.AdvTree.ColumnHeader()
        Me.chDetails = New DevComponents.AdvTree.ColumnHeader()
        Me.NodeConnector1 = New DevComponents.AdvTree.NodeConnector()
        Me.ElementStyle1 = New DevComponents.DotNetBar.ElementStyle()
        Me.ElementStyle2 = New DevComponents.DotNetBar.ElementStyle()
        Me.Panel1.SuspendLayout()
        CType(Me.atSavedSchemes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.Controls.Add(Me.btnXViewTask)
        Me.Panel1.Controls.Add(Me.btnXAddTask)
        Me.Panel1.Controls.Add(Me.btnXStart)
        Me.Panel1.Controls.Add(Me.btnXDelete)
        Me.Panel1.Controls.Add(Me.btnXCancel)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 502)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(775, 44)
        Me.Panel1.TabIndex = 0
        '
        'btnXViewTask
        '
        Me.btnXViewTask.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnXViewTask.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnXViewTask.Location = New System.Drawing.Point(10, 7)
        Me.btnXViewTask.Name = "btnXViewTask"
        Me.btnXViewTask.Size = New System.Drawing.Size(113, 30)
        Me.btnXViewTask.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnXViewTask.TabIndex = 0
        Me.btnXViewTask.Text = "View Task(s)..."
        '
        'btnXAddTask
        '
        Me.btnXAddTask.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnXAddTask.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnXAddTask.Location = New System.Drawing.Point(128, 7)
        Me.btnXAddTask.Name = "btnXAddTask"
        Me.btnXAddTask.Size = New System.Drawing.Size(113, 30)
        Me.btnXAddTask.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnXAddTask.TabIndex = 1
        Me.btnXAddTask.Text = "Add Task(s)..."
        '
        'btnXStart
        '
        Me.btnXStart.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnXStart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnXStart.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnXStart.Location = New System.Drawing.Point(501, 7)
        Me.btnXStart.Name = "btnXStart"
        Me.btnXStart.Size = New System.Drawing.Size(86, 30)
        Me.btnXStart.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnXStart.TabIndex = 2
        Me.btnXStart.Text = "Start"
        '
        'btnXDelete
        '
        Me.btnXDelete.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnXDelete.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnXDelete.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnXDelete.Location = New System.Drawing.Point(591, 7)
        Me.btnXDelete.Name = "btnXDelete"
        Me.btnXDelete.Size = New System.Drawing.Size(86, 30)
        Me.btnXDelete.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnXDelete.TabIndex = 3
        Me.btnXDelete.Text = "Delete"
        '
        'btnXCancel
        '
        Me.btnXCancel.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.btnXCancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnXCancel.ColorTable = DevComponents.DotNetBar.eButtonColor.BlueWithBackground
        Me.btnXCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnXCancel.Location = New System.Drawing.Point(681, 7)
        Me.btnXCancel.Name = "btnXCancel"
        Me.btnXCancel.Size = New System.Drawing.Size(86, 30)
        Me.btnXCancel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.btnXCancel.TabIndex = 4
        Me.btnXCancel.Text = "Cancel"
        '
        'atSavedSchemes
        '
        Me.atSavedSchemes.AccessibleRole = System.Windows.Forms.AccessibleRole.Outline
        Me.atSavedSchemes.BackColor = System.Drawing.SystemColors.Window
        Me.atSavedSchemes.BackgroundStyle.Class = "TreeBorderKey"
        Me.atSavedSchemes.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.atSavedSchemes.Columns.Add(Me.chItem)
        Me.atSavedSchemes.Columns.Add(Me.chSourceDir)
        Me.atSavedSchemes.Columns.Add(Me.chDestinationDir)
        Me.atSavedSchemes.Columns.Add(Me.chCopyMode)
        Me.atSavedSchemes.Columns.Add(Me.chDetails)
        Me.atSavedSchemes.Dock = System.Windows.Forms.DockStyle.Fill
        Me.atSavedSchemes.DoubleClickTogglesNode = False
        Me.atSavedSchemes.DragDropEnabled = False
        Me.atSavedSchemes.DragDropNodeCopyEnabled = False
        Me.atSavedSchemes.ExpandWidth = 0
        Me.atSavedSchemes.GridColumnLines = False
        Me.atSavedSchemes.LicenseKey = "YOUR-LICENSE-KEY"
        Me.atSavedSchemes.Location = New System.Drawing.Point(0, 0)
        Me.atSavedSchemes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.atSavedSchemes.Name = "atSavedSchemes"
        Me.atSavedSchemes.NodesConnector = Me.NodeConnector1
        Me.atSavedSchemes.NodeStyle = Me.ElementStyle1
        Me.atSavedSchemes.PathSeparator = "|"
        Me.atSavedSchemes.Size = New System.Drawing.Size(775, 502)
        Me.atSavedSchemes.Styles.Add(Me.ElementStyle1)
        Me.atSavedSchemes.Styles.Add(Me.ElementStyle2)
        Me.atSavedSchemes.TabIndex = 5
        '
        'chItem
        '
        Me.chItem.Name = "chItem"
        Me.chItem.Text = "Item"
        Me.chItem.Width.Absolute = 100
        '
        'chSourceDir
        '
        Me.chSourceDir.Name = "chSourceDir"
        Me.chSourceDir.Text = "Source Directories"
        Me.chSourceDir.Width.Absolute = 220
        '
        'chDestinationDir
        '
        Me.chDestinationDir.Name = "chDestinationDir"
        Me.chDestinationDir.Text = "Destination Directory"
        Me.chDestinationDir.Width.Absolute = 220
        '
        'chCopyMode
        '
        Me.chCopyMode.Name = "chCopyMode"
        Me.chCopyMode.Text = "Copy Mode"
        Me.chCopyMode.Width.Absolute = 100
        '
        'chDetails
        '
        Me.chDetails.Name = "chDetails"
        Me.chDetails.Text = "Details"
        Me.chDetails.Width.Absolute = 80
        '
        'NodeConnector1
        '
        Me.NodeConnector1.LineColor = System.Drawing.SystemColors.WindowText
        '
        'ElementStyle1
        '
        Me.ElementStyle1.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle1.Name = "ElementStyle1"
        Me.ElementStyle1.TextColor = System.Drawing.SystemColors.WindowText
        '
        'ElementStyle2
        '
        Me.ElementStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(221, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.ElementStyle2.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(138, Byte), Integer), CType(CType(168, Byte), Integer), CType(CType(228, Byte), Integer))
        Me.ElementStyle2.BackColorGradientAngle = 90
        Me.ElementStyle2.BorderBottom = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle2.BorderBottomWidth = 1
        Me.ElementStyle2.BorderColor = System.Drawing.Color.DarkGray
        Me.ElementStyle2.BorderLeft = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle2.BorderLeftWidth = 1
        Me.ElementStyle2.BorderRight = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle2.BorderRightWidth = 1
        Me.ElementStyle2.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.ElementStyle2.BorderTopWidth = 1
        Me.ElementStyle2.CornerDiameter = 4
        Me.ElementStyle2.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ElementStyle2.Description = "2"
        Me.ElementStyle2.Name = "ElementStyle2"
        Me.ElementStyle2.PaddingBottom = 1
        Me.ElementStyle2.PaddingLeft = 1
        Me.ElementStyle2.PaddingRight = 1
        Me.ElementStyle2.PaddingTop = 1
        Me.ElementStyle2.TextColor = System.Drawing.Color.Black
        '
        'frmSchemeManager
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(775, 546)
        Me.Controls.Add(Me.atSavedSchemes)
        Me.Controls.Add(Me.Panel1)
        Me.Font = New System.Drawing.Font("Microsoft YaHei UI", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSchemeManager"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Saved Schemes"
        Me.Panel1.ResumeLayout(False)
        CType(Me.atSavedSchemes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnXAddTask As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnXStart As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnXCancel As DevComponents.DotNetBar.ButtonX
    Friend WithEvents atSavedSchemes As DevComponents.AdvTree.AdvTree
    Friend WithEvents chItem As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents chSourceDir As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents chDestinationDir As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents chCopyMode As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents chDetails As DevComponents.AdvTree.ColumnHeader
    Friend WithEvents NodeConnector1 As DevComponents.AdvTree.NodeConnector
    Friend WithEvents ElementStyle1 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents ElementStyle2 As DevComponents.DotNetBar.ElementStyle
    Friend WithEvents btnXDelete As DevComponents.DotNetBar.ButtonX
    Friend WithEvents btnXViewTask As DevComponents.DotNetBar.ButtonX
End Class
