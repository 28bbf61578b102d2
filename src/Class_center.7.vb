''' <summary>
''' Pictures of what a window shows, for its printed page or a saved image. Mono's Control.DrawToBitmap paints the
''' background of the control alone, without its children, so the forms draw their contents through this part.
''' </summary>
Partial Public Class Class_center

    ''' <summary>
    ''' Draws the visible children of parent where they stand, parent's corner at origin: the texts of labels, boxes,
    ''' group boxes and of the option chosen, in their own fonts and colours, and the pictures of picture boxes,
    ''' zoomed into their boxes, and so on inside group boxes and panels. Buttons and options not chosen are left out.
    ''' </summary>
    Public Shared Sub DrawChildren(ByVal g As Graphics, ByVal parent As Control, ByVal origin As Point)
        For Each c As Control In parent.Controls
            Dim shown As Boolean = c.Visible AndAlso (Not TypeOf c Is ButtonBase OrElse (TypeOf c Is RadioButton AndAlso DirectCast(c, RadioButton).Checked))
            If Not shown Then Continue For
            Dim at As New Point(origin.X + c.Left, origin.Y + c.Top)
            Dim img As Image = If(TypeOf c Is PictureBox, If(DirectCast(c, PictureBox).Image, c.BackgroundImage), Nothing)
            If img IsNot Nothing Then
                Dim r As Single = Math.Min(c.Width / img.Width, c.Height / img.Height)
                g.DrawImage(img, at.X + (c.Width - img.Width * r) / 2, at.Y + (c.Height - img.Height * r) / 2, img.Width * r, img.Height * r)
            ElseIf c.Text <> "" Then
                Using b As New SolidBrush(c.ForeColor)
                    g.DrawString(c.Text, c.Font, b, at)
                End Using
            End If
            If TypeOf c Is GroupBox OrElse TypeOf c Is Panel OrElse TypeOf c Is ContainerControl Then DrawChildren(g, c, at)
        Next
    End Sub
End Class
