' Stand-in for ComponentFactory.Krypton.Workspace: an empty workspace area (no code puts pages into it).
Imports ComponentFactory.Krypton.Toolkit

Namespace ComponentFactory.Krypton.Workspace

    Public Class KryptonWorkspaceSequence
        Public Property UniqueName As String = ""
        Public Property WorkspaceControl As KryptonWorkspace
    End Class

    ''' <summary>
    ''' A plain Panel here, with none of Krypton's cell and page layout.
    ''' </summary>
    Public Class KryptonWorkspace
        Inherits Panel
        Implements ISupportInitialize
        Private ReadOnly _root As New KryptonWorkspaceSequence()
        Public ReadOnly Property Root As KryptonWorkspaceSequence
            Get
                Return _root
            End Get
        End Property
        Public Property SeparatorStyle As SeparatorStyle = SeparatorStyle.LowProfile
        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
