''' <summary>
''' The etched line under a panel's caption: a dark line over a light one, across its width.
''' </summary>
Friend Class Separator
   Inherits System.Windows.Forms.Control

   Friend Enum SepStyle
      Horizontal
   End Enum

   Public Property Style As SepStyle = SepStyle.Horizontal

   Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
      e.Graphics.DrawLine(SystemPens.ControlDark, 0, 0, Width, 0)
      e.Graphics.DrawLine(SystemPens.ControlLightLight, 0, 1, Width, 1)
      MyBase.OnPaint(e)
   End Sub

End Class
