' Small working replacement for the DevComponents DotNetBar control library, which no package
' registry serves: only the members that alreZo calls. CircularProgress draws its Value (0 to 100)
' as a ring in ProgressColor; the background style and visual style are kept and not drawn.

Public Enum eCornerType
    Square
End Enum

Public Enum eDotNetBarStyle
    OfficeXP
End Enum

Public Class BackgroundStyleSettings
    Public Property [Class] As String = ""
    Public Property CornerType As eCornerType
End Class

Namespace Controls

    Public Class CircularProgress
        Inherits Control

        Private progress As Integer

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public ReadOnly Property BackgroundStyle As New BackgroundStyleSettings
        Public Property ProgressColor As Color = Color.DarkSlateGray
        Public Property Style As eDotNetBarStyle

        Public Property Value As Integer
            Get
                Return progress
            End Get
            Set(value As Integer)
                progress = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim side As Integer = Math.Min(Width, Height) - 4
            If side <= 0 OrElse progress <= 0 Then Return
            Dim ring As New Rectangle((Width - side) \ 2, (Height - side) \ 2, side, side)
            e.Graphics.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
            Using pen As New Pen(ProgressColor, 3)
                e.Graphics.DrawArc(pen, ring, -90, 360.0F * progress / 100)
            End Using
        End Sub
    End Class

End Namespace
