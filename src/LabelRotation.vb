Imports System.ComponentModel

''' <summary>
''' A Label that draws its text turned by Rotation degrees (clockwise) about its centre.
''' </summary>
Public Class LabelRotation
    Inherits Label

    Private _rotation As Integer

    <DefaultValue(0)>
    Public Property Rotation() As Integer
        Get
            Return _rotation
        End Get
        Set(ByVal value As Integer)
            _rotation = value
            ' Repaints at once so the new angle shows without waiting for any other change.
            Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        Dim textSize As SizeF = e.Graphics.MeasureString(Text, Font)
        ' Moving the origin to the centre before rotating makes the text turn about the middle,
        ' and drawing at minus half the measured size centres it there. Base OnPaint is not
        ' called, so the label's own unrotated text is never painted.
        e.Graphics.TranslateTransform(ClientSize.Width / 2.0F, ClientSize.Height / 2.0F)
        e.Graphics.RotateTransform(_rotation)
        Using brush As New SolidBrush(ForeColor)
            e.Graphics.DrawString(Text, Font, brush, -textSize.Width / 2, -textSize.Height / 2)
        End Using
    End Sub
End Class
