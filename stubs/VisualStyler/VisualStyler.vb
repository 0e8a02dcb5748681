' Plain stand-in for the SkinSoft VisualStyler skinning engine, which no package registry serves.
' A skinning engine is not rebuilt here: this component keeps what alreZo hands it and applies no
' skin, so the windows keep their plain look. It holds no licence and checks none.

Public Class VisualStyler
    Inherits Component
    Implements ISupportInitialize

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub

    Public Property License As Licensing.VisualStylerLicense

    Public Sub LoadVisualStyle(source As Object, styleName As String)
    End Sub

    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
End Class

Namespace Licensing
    Public Class VisualStylerLicense
    End Class
End Namespace
