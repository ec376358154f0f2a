Namespace Global.Common_Tasks.Controls

    ''' <summary>
    ''' A menu button: its image on a strip of ImageAreaColor at the left, TitleText beside it in the
    ''' button's Font and ForeColor, and SubText beneath in SubTextFont and SubTextForeColor.
    ''' </summary>
    Public Class MainMenuButton
        Inherits Button

        Public Property ImageAreaColor As Color = Color.FromArgb(64, 64, 64)
        Public Property TitleText As String = String.Empty
        Public Property SubText As String = String.Empty
        Public Property SubTextFont As Font = SystemFonts.DefaultFont
        Public Property SubTextForeColor As Color = Color.White

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            ' The strip is as wide as the button is high, so the image sits in a square.
            Dim Strip As New Rectangle(0, 0, Height, Height)

            e.Graphics.Clear(BackColor)
            Using StripBrush As New SolidBrush(ImageAreaColor)
                e.Graphics.FillRectangle(StripBrush, Strip)
            End Using
            If Image IsNot Nothing Then
                e.Graphics.DrawImage(Image, (Strip.Width - Image.Width) \ 2, (Strip.Height - Image.Height) \ 2, Image.Width, Image.Height)
            End If

            TextRenderer.DrawText(e.Graphics, TitleText, Font, New Point(Strip.Right + 8, 8), ForeColor)
            TextRenderer.DrawText(e.Graphics, SubText, SubTextFont, New Point(Strip.Right + 8, 12 + Font.Height), SubTextForeColor)
        End Sub
    End Class

End Namespace
