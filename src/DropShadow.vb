''' <summary>
''' The face a panel fills itself with: a slate gradient, with the control's BackColor showing as
''' the shadow band along the right and bottom edges. The panels draw their caption in its Paint.
''' </summary>
Friend Class DropShadow
   Inherits System.Windows.Forms.Control

   Private Const ShadowWidth As Integer = 4

   Public Sub New()
      SetStyle(ControlStyles.SupportsTransparentBackColor Or ControlStyles.ResizeRedraw, True)
   End Sub

   Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
      Dim face As New Rectangle(0, 0, Width - ShadowWidth, Height - ShadowWidth)
      If face.Width > 0 AndAlso face.Height > 0 Then
         Using br As New Drawing2D.LinearGradientBrush(face, Color.FromArgb(78, 89, 108), Color.FromArgb(126, 138, 156), Drawing2D.LinearGradientMode.Vertical)
            e.Graphics.FillRectangle(br, face)
         End Using
      End If
      MyBase.OnPaint(e)
   End Sub

   ''' <summary>
   ''' Draws a caption in the strip above the separator, cut with an ellipsis to the width given.
   ''' </summary>
   Friend Shared Sub Draw_Crop(ByVal e As PaintEventArgs, ByVal text As String, ByVal width As Integer, ByVal size As Single)
      Using f As New Font("Microsoft Sans Serif", size), _
            sf As New StringFormat()
         sf.Trimming = StringTrimming.EllipsisCharacter
         e.Graphics.DrawString(text, f, Brushes.WhiteSmoke, New RectangleF(5, 1, width - 2 * ShadowWidth - 5, f.GetHeight(e.Graphics)), sf)
      End Using
   End Sub

   Friend Shared Sub DrawLabel(ByVal e As PaintEventArgs, ByVal text As String, ByVal width As Integer, ByVal size As Single)
      Draw_Crop(e, text, width, size)
   End Sub

End Class
