' Stand-in for the Rotate_Label_Control library, which cannot be had: a Label that paints its
' text turned 90 degrees, reading upwards.
Namespace Rotate_Label_Control
    Public Class Rotating_Label
        Inherits Label

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Using brush As New SolidBrush(ForeColor)
                e.Graphics.TranslateTransform(0, Height)
                e.Graphics.RotateTransform(-90)
                Dim format As New StringFormat
                format.Alignment = StringAlignment.Center
                format.LineAlignment = StringAlignment.Center
                e.Graphics.DrawString(Text, Font, brush, New RectangleF(0, 0, Height, Width), format)
            End Using
        End Sub
    End Class
End Namespace
