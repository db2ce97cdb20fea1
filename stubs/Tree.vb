' Stand-in for the Infragistics controls: the tree of Infragistics.Win.UltraWinTree, a WinForms
' TreeView hosted in a plain control, each UltraTreeNode owning one TreeNode.
Namespace Infragistics.Win.UltraWinTree

    ''' <summary>
    ''' This stub's SelectEventArgs carries no data, whereas the real class reports the newly
    ''' selected nodes.
    ''' </summary>
    Public Class SelectEventArgs
        Inherits EventArgs
    End Class

    ''' <summary>
    ''' AfterSelect is raised whenever a node becomes selected, by the user or by code. A user's
    ''' choice also makes that node the ActiveNode first; setting ActiveNode raises nothing.
    ''' </summary>
    Public Class UltraTree
        Inherits Control
        Implements ISupportInitialize

        Friend ReadOnly View As New TreeView
        Friend SelectingFromCode As Boolean

        Public Event AfterSelect As EventHandler(Of SelectEventArgs)

        Public Sub New()
            View.Dock = DockStyle.Fill
            View.HideSelection = False
            AddHandler View.AfterSelect, AddressOf View_AfterSelect
            Controls.Add(View)
            Nodes = New TreeNodesCollection(Nothing, View.Nodes)
        End Sub

        Public ReadOnly Property Nodes As TreeNodesCollection
        Public Property ActiveNode As UltraTreeNode
        ''' <summary>
        ''' Both colours are only held in this stub; the real tree draws node images and connector
        ''' lines with them.
        ''' </summary>
        Public Property ImageTransparentColor As Color
        Public Property NodeConnectorColor As Color

        Friend Sub RaiseAfterSelect()
            RaiseEvent AfterSelect(Me, New SelectEventArgs)
        End Sub

        Private Sub View_AfterSelect(sender As Object, e As TreeViewEventArgs)
            If SelectingFromCode OrElse e.Node Is Nothing Then Return
            ActiveNode = DirectCast(e.Node.Tag, UltraTreeNode)
            RaiseAfterSelect()
        End Sub

        Private Sub BeginInit() Implements ISupportInitialize.BeginInit : End Sub
        Private Sub EndInit() Implements ISupportInitialize.EndInit : End Sub
    End Class

    Public Class UltraTreeNode
        Friend ReadOnly View As New TreeNode
        Friend ParentNode As UltraTreeNode

        Public Sub New()
            View.Tag = Me
            Nodes = New TreeNodesCollection(Me, View.Nodes)
        End Sub

        Public Property Key As String
        Public ReadOnly Property Nodes As TreeNodesCollection

        Public Property Text As String
            Get
                Return View.Text
            End Get
            Set(value As String)
                View.Text = value
            End Set
        End Property

        Public ReadOnly Property Parent As UltraTreeNode
            Get
                Return ParentNode
            End Get
        End Property

        Public Property Expanded As Boolean
            Get
                Return View.IsExpanded
            End Get
            Set(value As Boolean)
                If value Then View.Expand() Else View.Collapse()
            End Set
        End Property

        Public Property Selected As Boolean
            Get
                Return View.TreeView IsNot Nothing AndAlso View.TreeView.SelectedNode Is View
            End Get
            Set(value As Boolean)
                Dim tree = TryCast(View.TreeView?.Parent, UltraTree)
                If tree Is Nothing OrElse value = Selected Then Return
                tree.SelectingFromCode = True
                tree.View.SelectedNode = If(value, View, Nothing)
                tree.SelectingFromCode = False
                If value Then tree.RaiseAfterSelect()
            End Set
        End Property
    End Class

    ''' <summary>The child nodes of a node, or the root nodes of a tree.</summary>
    Public Class TreeNodesCollection
        Private ReadOnly _owner As UltraTreeNode
        Private ReadOnly _views As TreeNodeCollection
        Private ReadOnly _items As New List(Of UltraTreeNode)

        Friend Sub New(owner As UltraTreeNode, views As TreeNodeCollection)
            _owner = owner
            _views = views
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As UltraTreeNode
            Get
                Return _items(index)
            End Get
        End Property

        Public Sub AddRange(nodes As UltraTreeNode())
            For Each node As UltraTreeNode In nodes
                node.ParentNode = _owner
                _items.Add(node)
                _views.Add(node.View)
            Next
        End Sub
    End Class

End Namespace
