' Stand-in for the VB Power Pack's BlendPanel, BlendFill and BlendStyle, which cannot be had here.
' It holds only the members that the program's form designers call: a plain Panel whose
' background is a linear gradient from the start colour to the finish colour.

Public Enum BlendStyle
    ForwardDiagonal = 2
End Enum

Public Class BlendFill
    Public ReadOnly Property Style As BlendStyle
    Public ReadOnly Property StartColor As Color
    Public ReadOnly Property FinishColor As Color

    Public Sub New(ByVal style As BlendStyle, ByVal startColor As Color, ByVal finishColor As Color)
        Me.Style = style
        Me.StartColor = startColor
        Me.FinishColor = finishColor
    End Sub
End Class

Public Class BlendPanel
    Inherits Panel

    Private _blend As BlendFill

    Public Sub New()
        SetStyle(ControlStyles.ResizeRedraw, True)
    End Sub

    Public Property Blend As BlendFill
        Get
            Return _blend
        End Get
        Set(ByVal value As BlendFill)
            _blend = value
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
        If _blend Is Nothing OrElse ClientRectangle.Width = 0 OrElse ClientRectangle.Height = 0 Then
            MyBase.OnPaintBackground(e)
            Return
        End If
        ' BlendStyle's values are those of LinearGradientMode for the same direction.
        Using brush As New LinearGradientBrush(ClientRectangle, _blend.StartColor, _blend.FinishColor, CType(_blend.Style, LinearGradientMode))
            e.Graphics.FillRectangle(brush, ClientRectangle)
        End Using
    End Sub
End Class
