' Stand-in for the outside LabelAngle control, which can't be had here: a Label that paints its
' Text a quarter turn round, so that a title reads up a tall narrow strip. It holds only what
' frmMain uses.
Namespace LabelAngle
    Public Class LabelAngle
        Inherits System.Windows.Forms.Label

        Public Enum Orientations
            TopEdge_90
        End Enum

        Public Property Orientation As Orientations

        Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
            ' Turned, the text is as wide as its line height and as tall as its length.
            Dim TextSize As System.Drawing.SizeF = e.Graphics.MeasureString(Text, Font)
            Dim Wide As Single = TextSize.Height
            Dim Tall As Single = TextSize.Width
            Dim X As Single = 0
            Dim Y As Single = 0
            Select Case TextAlign
                Case System.Drawing.ContentAlignment.TopCenter, System.Drawing.ContentAlignment.MiddleCenter, System.Drawing.ContentAlignment.BottomCenter
                    X = (Width - Wide) / 2
                Case System.Drawing.ContentAlignment.TopRight, System.Drawing.ContentAlignment.MiddleRight, System.Drawing.ContentAlignment.BottomRight
                    X = Width - Wide
            End Select
            Select Case TextAlign
                Case System.Drawing.ContentAlignment.MiddleLeft, System.Drawing.ContentAlignment.MiddleCenter, System.Drawing.ContentAlignment.MiddleRight
                    Y = (Height - Tall) / 2
                Case System.Drawing.ContentAlignment.BottomLeft, System.Drawing.ContentAlignment.BottomCenter, System.Drawing.ContentAlignment.BottomRight
                    Y = Height - Tall
            End Select
            ' The text starts at the bottom of its place and reads upwards.
            e.Graphics.TranslateTransform(X, Y + Tall)
            e.Graphics.RotateTransform(-90)
            Using Brush As New System.Drawing.SolidBrush(ForeColor)
                e.Graphics.DrawString(Text, Font, Brush, 0, 0)
            End Using
            e.Graphics.ResetTransform()
        End Sub
    End Class
End Namespace
