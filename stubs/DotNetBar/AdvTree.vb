' Stand-in for DevComponents AdvTree (DevComponents.AdvTree, part of DotNetBar): a TreeView whose
' nodes are AdvTree.Node and which raises NodeClick with the clicked node.
Namespace DevComponents.AdvTree

    Public Class AdvTree
        Inherits TreeView
        Implements System.ComponentModel.ISupportInitialize

        Public Event NodeClick(sender As Object, e As TreeNodeMouseEventArgs)

        Public ReadOnly Property BackgroundStyle As New DotNetBar.ElementStyle
        Public ReadOnly Property Styles As New List(Of DotNetBar.ElementStyle)
        Public Property NodeStyle As DotNetBar.ElementStyle
        Public Property NodesConnector As NodeConnector

        Protected Overrides Sub OnNodeMouseClick(e As TreeNodeMouseClickEventArgs)
            MyBase.OnNodeMouseClick(e)
            RaiseEvent NodeClick(Me, New TreeNodeMouseEventArgs(TryCast(e.Node, Node)))
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            BeginUpdate()
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            EndUpdate()
        End Sub
    End Class

    Public Class Node
        Inherits TreeNode

        Public Sub New()
        End Sub

        Public Sub New(text As String)
            MyBase.New(text)
        End Sub

        Public Property Expanded As Boolean
            Get
                Return IsExpanded
            End Get
            Set(value As Boolean)
                If value Then Expand() Else Collapse()
            End Set
        End Property
    End Class

    ''' <summary>The lines between nodes.</summary>
    Public Class NodeConnector
        Inherits System.ComponentModel.Component
        Public Property LineColor As Color
    End Class

    Public Class TreeNodeMouseEventArgs
        Inherits EventArgs

        Public ReadOnly Property Node As Node

        Public Sub New(node As Node)
            Me.Node = node
        End Sub
    End Class

End Namespace
