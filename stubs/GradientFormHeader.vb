' Stand-in for the outside framework's form header: a gradient with a title, a detail text under
' it, and an image.
Namespace UI.Windows.Forms

    Public Class GradientFormHeader
        Inherits Control

        Public Sub New(ByVal container As IContainer)
            container.Add(Me)
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw Or ControlStyles.UserPaint, True)
        End Sub

        Public Property Title As String

        Public Property DetailText As String

        Public Property HeaderImage As Image

        Public Property ParentContainer As ContainerControl

        Public Property PropertyToLocalize As String

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Using brush As New Drawing2D.LinearGradientBrush(ClientRectangle, SystemColors.InactiveCaption, Color.White, Drawing2D.LinearGradientMode.Horizontal)
                e.Graphics.FillRectangle(brush, ClientRectangle)
            End Using
            Using titleFont As New Font(Font.FontFamily, 12.0!, FontStyle.Bold)
                TextRenderer.DrawText(e.Graphics, Title, titleFont, New Point(10, 8), ForeColor)
            End Using
            TextRenderer.DrawText(e.Graphics, DetailText, Font, New Point(20, 34), ForeColor)
            If HeaderImage IsNot Nothing Then
                e.Graphics.DrawImage(HeaderImage, Width - HeaderImage.Width - 10, (Height - HeaderImage.Height) \ 2)
            End If
        End Sub

    End Class

End Namespace
