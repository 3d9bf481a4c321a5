' Stand-in for the DevComponents AdvTree control that SuperCopy's Saved Schemes window uses,
' written here on a Windows Forms ListView in Details view with check boxes: a node is a row and
' its cells are the row's columns. Only the types and members that the forms call.
Namespace DevComponents.AdvTree

    Public Class AdvTree
        Inherits ListView
        Implements ISupportInitialize

        Public Event AfterCheck(sender As Object, e As AdvTreeCellEventArgs)
        Public Event AfterNodeSelect(sender As Object, e As AdvTreeNodeEventArgs)
        Public Event ColumnResized(sender As Object, e As EventArgs)

        Public Sub New()
            View = View.Details
            FullRowSelect = True
            Nodes = New NodeCollection(Me)
        End Sub

        Public ReadOnly Property Nodes As NodeCollection
        ''' <summary>Extra pixels of height for each row.</summary>
        Public Property NodeSpacing As Integer

        Public ReadOnly Property BackgroundStyle As New ElementStyle
        Public Property DoubleClickTogglesNode As Boolean
        Public Property DragDropEnabled As Boolean
        Public Property DragDropNodeCopyEnabled As Boolean
        Public Property ExpandWidth As Integer
        Public Property GridColumnLines As Boolean
        Public Property LicenseKey As String
        Public Property NodesConnector As NodeConnector
        Public Property NodeStyle As ElementStyle
        Public Property PathSeparator As String
        Public ReadOnly Property Styles As New List(Of ElementStyle)

        Public ReadOnly Property CheckedNodes As List(Of Node)
            Get
                Return Nodes.Where(Function(n) n.Checked).ToList()
            End Get
        End Property

        ''' <summary>The cell under a point of the control, or Nothing.</summary>
        Public Function GetCellAt(location As Point) As Cell
            Dim hit As ListViewHitTestInfo = HitTest(location)
            If hit.Item Is Nothing OrElse hit.SubItem Is Nothing Then Return Nothing
            ' A row has one sub-item for each cell of its node, in the same order.
            Return DirectCast(hit.Item.Tag, Node).Cells(hit.Item.SubItems.IndexOf(hit.SubItem))
        End Function

        ''' <summary>Makes the rows at least this high, through the height of SmallImageList.</summary>
        Friend Sub FitRowHeight(height As Integer)
            If height < 1 Then Return
            ' A ListView gives all its rows one height, so the tallest node's Height plus
            ' NodeSpacing sets the height of every row here, unlike DotNetBar's AdvTree, where
            ' each node keeps its own height.
            If SmallImageList Is Nothing OrElse SmallImageList.ImageSize.Height < height Then
                SmallImageList = New ImageList With {.ImageSize = New Size(1, Math.Min(height, 256))}
            End If
        End Sub

        Protected Overrides Sub OnItemChecked(e As ItemCheckedEventArgs)
            MyBase.OnItemChecked(e)
            ' The arguments carry no cell or check action here, unlike DotNetBar's
            ' AdvTreeCellEventArgs.
            RaiseEvent AfterCheck(Me, New AdvTreeCellEventArgs)
        End Sub

        Protected Overrides Sub OnSelectedIndexChanged(e As EventArgs)
            MyBase.OnSelectedIndexChanged(e)
            ' ListView raises this for each selection change, including a row being deselected,
            ' and the arguments carry no node here, unlike DotNetBar's AdvTreeNodeEventArgs.
            RaiseEvent AfterNodeSelect(Me, New AdvTreeNodeEventArgs)
        End Sub

        Protected Overrides Sub OnColumnWidthChanged(e As ColumnWidthChangedEventArgs)
            MyBase.OnColumnWidthChanged(e)
            RaiseEvent ColumnResized(Me, e)
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

    Public Class AdvTreeCellEventArgs
        Inherits EventArgs
    End Class

    Public Class AdvTreeNodeEventArgs
        Inherits EventArgs
    End Class

    Public Class ColumnHeader
        Inherits System.Windows.Forms.ColumnHeader

        Public Shadows ReadOnly Property Width As ColumnWidth

        Public Sub New()
            Width = New ColumnWidth(Me)
        End Sub
    End Class

    Public Class ColumnWidth
        Private ReadOnly _column As System.Windows.Forms.ColumnHeader

        Friend Sub New(column As System.Windows.Forms.ColumnHeader)
            _column = column
        End Sub

        ''' <summary>The column's width in pixels.</summary>
        Public Property Absolute As Integer
            Get
                Return _column.Width
            End Get
            Set(value As Integer)
                _column.Width = value
            End Set
        End Property
    End Class

    Public Class NodeConnector
        Public Property LineColor As Color
    End Class

    ''' <summary>A row of the tree. Cells(0) holds the node's own text.</summary>
    Public Class Node
        Friend ReadOnly Row As New ListViewItem With {.UseItemStyleForSubItems = False}

        Public Sub New(text As String)
            Cells = New CellCollection(Me)
            Row.Tag = Me
            Cells.Add(New Cell(text))
        End Sub

        Public ReadOnly Property Cells As CellCollection
        Public Property CheckBoxVisible As Boolean
        ''' <summary>The least height of the node's row.</summary>
        Public Property Height As Integer
        Public Property Tag As Object
        ''' <summary>
        ''' Visible is only stored: a node set to False still shows its row, unlike DotNetBar's
        ''' AdvTree, which hides such a node.
        ''' </summary>
        Public Property Visible As Boolean = True
        Friend Property Tree As AdvTree

        Public Property Text As String
            Get
                Return Cells(0).Text
            End Get
            Set(value As String)
                Cells(0).Text = value
            End Set
        End Property

        Public Property Checked As Boolean
            Get
                Return Row.Checked
            End Get
            Set(value As Boolean)
                Row.Checked = value
            End Set
        End Property

        ''' <summary>Takes the node out of its tree.</summary>
        Public Sub Remove()
            Tree?.Nodes.Remove(Me)
        End Sub

        Friend Sub ShowCell(cell As Cell)
            Dim index As Integer = Cells.IndexOf(cell)
            Do While Row.SubItems.Count <= index
                Row.SubItems.Add("")
            Loop
            Dim shown As ListViewItem.ListViewSubItem = Row.SubItems(index)
            shown.Text = cell.Text
            If cell.StyleNormal IsNot Nothing Then
                shown.ForeColor = cell.StyleNormal.TextColor
                If cell.StyleNormal.Font IsNot Nothing Then shown.Font = cell.StyleNormal.Font
            End If
        End Sub
    End Class

    Public Class Cell
        Private _text As String
        Private _styleNormal As ElementStyle

        Public Sub New(text As String)
            _text = text
        End Sub

        Public Property Parent As Node

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value
                Parent?.ShowCell(Me)
            End Set
        End Property

        Public Property StyleNormal As ElementStyle
            Get
                Return _styleNormal
            End Get
            Set(value As ElementStyle)
                _styleNormal = value
                Parent?.ShowCell(Me)
            End Set
        End Property
    End Class

    Public Class CellCollection
        Inherits Collection(Of Cell)

        Private ReadOnly _node As Node

        Friend Sub New(node As Node)
            _node = node
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Cell)
            MyBase.InsertItem(index, item)
            item.Parent = _node
            _node.ShowCell(item)
        End Sub
    End Class

    ''' <summary>The nodes of a tree, kept in step with the rows of its ListView.</summary>
    Public Class NodeCollection
        Inherits Collection(Of Node)

        Private ReadOnly _tree As AdvTree

        Friend Sub New(tree As AdvTree)
            _tree = tree
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As Node)
            MyBase.InsertItem(index, item)
            item.Tree = _tree
            ' Check boxes are a setting of the whole ListView, so once any node with
            ' CheckBoxVisible is inserted, every row shows a box, and setting CheckBoxVisible
            ' after insertion changes nothing; DotNetBar's AdvTree shows a box per node.
            If item.CheckBoxVisible Then _tree.CheckBoxes = True
            _tree.FitRowHeight(item.Height + _tree.NodeSpacing)
            _tree.Items.Insert(index, item.Row)
        End Sub

        Protected Overrides Sub RemoveItem(index As Integer)
            Dim item As Node = Me(index)
            MyBase.RemoveItem(index)
            item.Tree = Nothing
            _tree.Items.Remove(item.Row)
        End Sub

        Protected Overrides Sub ClearItems()
            For Each item As Node In Me
                item.Tree = Nothing
            Next
            MyBase.ClearItems()
            _tree.Items.Clear()
        End Sub
    End Class

End Namespace
