''' <summary>
''' Group box that draws its own border in BorderColor and paints the caption over it.
''' </summary>
Public Class myGroupBox
    Inherits GroupBox  'derived from GroupBox


    Public Sub New()
    
    End Sub

    ' Create a new read-write property BorderColor (it is not provided in the
    ' System.Windows.Forms.GroupBox class).
    Private _borderColor As Color = Color.Black
    ''' <summary>
    ''' Defaults to black. It is read in OnPaint, so a new colour shows when the control next
    ''' repaints.
    ''' </summary>
    Public Property BorderColor() As Color
        Get
            Return _borderColor
        End Get
        Set(ByVal value As Color)
            _borderColor = value
        End Set
    End Property

    ' Override the OnPaint method (defined in the System.Windows.Forms.Control
    ' class).
    Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
        ' Get the size of the caption text.
        Dim stringSize As Size = TextRenderer.MeasureText(Me.Text, Me.Font)


        ' Create two rectangles.
        Dim rect1, rect2 As Rectangle

        ' rect1 for drawing a border of the group box.
        ' Its Clientrectangle property returns the area inside the border.
        rect1 = Me.ClientRectangle

        ' Adjust the rectangle to draw the border at the center of the control.
        rect1.Y = CInt(rect1.Y + stringSize.Height / 2)
        ' The top edge moves down half a caption height so the line passes through the middle of
        ' the caption. The height shrinks by the same amount to keep the bottom edge in place.
        rect1.Height = CInt(rect1.Height - stringSize.Height / 2)

        ' Draw the border of the group box by using the DrawBorder method of 
        ' ControlPaint.
        System.Windows.Forms.ControlPaint.DrawBorder(e.Graphics, rect1 _
           , _borderColor, System.Windows.Forms.ButtonBorderStyle.Solid)

        ' rect2 for displaying the caption.
        ' Display the text 6 pixels from the left edge, so adjust the rectangle 
        ' accordingly. 
        rect2 = Me.ClientRectangle
        rect2.X = rect2.X + 6
        ' The caption box is exactly the measured text size, so the fill blanks only the part of
        ' the border behind the text.
        rect2.Width = stringSize.Width
        rect2.Height = stringSize.Height

        ' Fill the rectangle with the BackColor property so that the border does 
        ' not show behind the caption.
        Using brush As New SolidBrush(Me.BackColor)
            e.Graphics.FillRectangle(brush, rect2)
        End Using

        ' Use the DrawString method of Graphics to draw the caption text.
        Using brush As New SolidBrush(Me.ForeColor)
            e.Graphics.DrawString(Me.Text, Me.Font, brush, rect2)
        End Using

    End Sub  ' OnPaint
End Class
