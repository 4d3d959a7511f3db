''' <summary>
''' The etched line under a panel's caption: a dark line over a light one, across its width.
''' </summary>
Friend Class Separator
   Inherits System.Windows.Forms.Control

   Friend Enum SepStyle
      Horizontal
   End Enum

   Private m_Style As SepStyle = SepStyle.Horizontal

   Public Property Style() As SepStyle
      Get
         Return m_Style
      End Get
      Set(ByVal value As SepStyle)
         m_Style = value
         Invalidate()
      End Set
   End Property

   Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
      e.Graphics.DrawLine(SystemPens.ControlDark, 0, 0, Width, 0)
      e.Graphics.DrawLine(SystemPens.ControlLightLight, 0, 1, Width, 1)
      MyBase.OnPaint(e)
   End Sub

End Class
