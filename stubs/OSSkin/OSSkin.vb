' Stand-in for the SkinSoft OSSkin skinning component: it keeps its settings and draws nothing.
Public Enum SkinStyle
    Point8
End Enum

Public Enum TargetControls
    Buttons
End Enum

Public Class OSSkin
    Inherits System.ComponentModel.Component
    Implements System.ComponentModel.ISupportInitialize

    Public Property IncludeTag As String
    Public Property Style As SkinStyle
    Public Property TargetControls As TargetControls

    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        container.Add(Me)
    End Sub

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
