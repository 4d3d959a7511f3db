<System.ComponentModel.Designer(GetType(ControlActionDesigner))> _
Partial Friend Class HighlightButton
   Inherits System.Windows.Forms.UserControl

   ''' <summary>
   ''' Default icon until SetImage is called. The hover handlers draw onto this Bitmap itself, so
   ''' it shows lit while the mouse is over the button.
   ''' </summary>
   Private ImageEx As Bitmap = ImageResources.Bitmap106()

   ''' <summary>
   ''' The icon as MouseEnter found it; MouseLeave puts it back, as values clipped at 255 or alpha
   ''' compounded while lit can't be undone.
   ''' </summary>
   Private ImageUnlit As Bitmap = Nothing

   Friend BackgroundTint As Color = Color.FromArgb(71, 83, 93)

   Public Function GetImage() As Bitmap
      Return ImageEx
   End Function

   ''' <summary>
   ''' Stores the reference as given; the hover handlers then alter that same Bitmap object.
   ''' </summary>
   Public Sub SetImage(ByVal Value As Bitmap)
      ImageEx = Value
   End Sub

   ''' <summary>Raises the MouseLeave event.</summary>
   Friend Sub RaiseMouseLeave()
      ' Raises this control's MouseLeave with Nothing as EventArgs. The icon handlers listen on
      ' the inner button, so they do not run.
      OnMouseLeave(Nothing)
   End Sub

   ''' <summary>Raises the MouseEnter event.</summary>
   Friend Sub RaiseMouseEnter()
      ' The same holds for MouseEnter: handlers get Nothing, and the icon is not brightened.
      OnMouseEnter(Nothing)
   End Sub

   ''' <summary>
   ''' Raises the MouseLeave event.
   ''' </summary>
   ''' <param name="e">An EventArgs that contains the event data.</param>
   Protected Overrides Sub OnMouseLeave(ByVal e As System.EventArgs)
      MyBase.OnMouseLeave(e)
   End Sub
   ''' <summary>
   ''' Raises the MouseEnter event.
   ''' </summary>
   ''' <param name="e">An EventArgs that contains the event data.</param>
   Protected Overrides Sub OnMouseEnter(ByVal e As System.EventArgs)
      MyBase.OnMouseEnter(e)
   End Sub


   Private Sub cmd_UserControl_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_UserControl.MouseEnter
      Try
         Dim nValue As Single
         Dim r As Rectangle
         Dim ia As System.Drawing.Imaging.ImageAttributes
         Dim cm As System.Drawing.Imaging.ColorMatrix
         Dim cmMatrix()() As Single

         Dim gr As Graphics
         Dim bmSource As Bitmap

         ' The target is the icon's own Bitmap, so the icon is brightened in place and stays that
         ' way until MouseLeave puts back the unlit copy kept here.
         gr = Drawing.Graphics.FromImage(GetImage()) 'Create an Graphics object from the source Bitmap object
         If ImageUnlit Is Nothing Then ImageUnlit = CType(GetImage().Clone(), Bitmap)
         bmSource = ImageUnlit
         r = Rectangle.Round(bmSource.GetBounds(Drawing.GraphicsUnit.Pixel)) 'Create a Rectangle object equal to the bound of the control
         ' The last matrix row adds 0.1 to red, green and blue. For example, a channel of 100
         ' becomes about 125, and anything past 255 is held at 255.
         nValue = 0.1
         cmMatrix = New Single()() { _
                                 New Single() {1.0F, 0.0F, 0.0F, 0.0F, 0.0F}, _
                                 New Single() {0.0F, 1.0F, 0.0F, 0.0F, 0.0F}, _
                                 New Single() {0.0F, 0.0F, 1.0F, 0.0F, 0.0F}, _
                                 New Single() {0.0F, 0.0F, 0.0F, 1.0F, 0.0F}, _
                                 New Single() {nValue, nValue, nValue, 0, 1}} 'Create the color matrice 
         cm = New System.Drawing.Imaging.ColorMatrix(cmMatrix)
         ia = New Global.System.Drawing.Imaging.ImageAttributes()
         Try
            ia.SetColorMatrix(cm, System.Drawing.Imaging.ColorMatrixFlag.[Default], System.Drawing.Imaging.ColorAdjustType.Bitmap)
            ia.SetColorKey(Color.Black, Color.Black)
            gr.DrawImage(bmSource, r, 0, 0, bmSource.Width, bmSource.Height, System.Drawing.GraphicsUnit.Pixel, ia)

            ' Repaints the inner button so the changed background image shows at once.
            cmd_UserControl.Refresh()

         Catch ex As Exception

         Finally
            ia.Dispose()
            ia = Nothing
            gr.Dispose()
         End Try
      Catch ex As System.Exception

      Finally

      End Try
   End Sub

   Private Sub cmd_UserControl_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_UserControl.MouseLeave
      Dim nValue As Single
      Dim r As Rectangle
      Dim ia As New System.Drawing.Imaging.ImageAttributes()
      Dim cm As System.Drawing.Imaging.ColorMatrix
      Dim cmMatrix()() As Single

      Dim gr As Graphics = Nothing
      Dim bmSource As Bitmap

      Try
         gr = Drawing.Graphics.FromImage(GetImage()) 'Create an Graphics object from the source Bitmap object
         bmSource = ImageUnlit
         r = New Rectangle(0, 0, bmSource.Width, bmSource.Height) 'Create a Rectangle object equal to the bound of the control
         ' Copies the unlit icon back unchanged: the matrix adds nothing, and SourceCopy replaces
         ' the lit pixels instead of blending over them.
         nValue = 0
         cmMatrix = New Single()() { _
                                 New Single() {1.0F, 0.0F, 0.0F, 0.0F, 0.0F}, _
                                 New Single() {0.0F, 1.0F, 0.0F, 0.0F, 0.0F}, _
                                 New Single() {0.0F, 0.0F, 1.0F, 0.0F, 0.0F}, _
                                 New Single() {0.0F, 0.0F, 0.0F, 1.0F, 0.0F}, _
                                 New Single() {nValue, nValue, nValue, 0, 1}} 'Create the color matrice 
         cm = New System.Drawing.Imaging.ColorMatrix(cmMatrix)
         ia.SetColorMatrix(cm, System.Drawing.Imaging.ColorMatrixFlag.[Default], System.Drawing.Imaging.ColorAdjustType.Bitmap)
         gr.CompositingMode = Drawing.Drawing2D.CompositingMode.SourceCopy
         gr.DrawImage(bmSource, r, 0, 0, bmSource.Width, bmSource.Height, System.Drawing.GraphicsUnit.Pixel, ia)
         ImageUnlit.Dispose()
         ImageUnlit = Nothing

         cmd_UserControl.BackColor = Color.Transparent
         cmd_UserControl.Refresh()
      Catch ex As Exception

      Finally
         ia.Dispose()
         ia = Nothing
         If gr IsNot Nothing Then gr.Dispose()
      End Try
   End Sub

   ''' <summary>Raises the Click event.</summary>
   Friend Sub RaiseClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_UserControl.Click
      ' Passes the inner button's click on as this control's Click, which is the event users of
      ' the control handle.
      MyBase.OnClick(e)
   End Sub
   ''' <summary>
   ''' Raises the PaintBackground event.
   ''' </summary>
   ''' <param name="e">A PaintEventArgs that contains the event data.</param>
   Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
      MyBase.OnPaintBackground(e)
   End Sub


   ''' <summary>
   ''' Raises the ParentBackgroundImageChanged event.
   ''' </summary>
   ''' <param name="e">An EventArgs that contains the event data.</param>
   Protected Overrides Sub OnParentBackgroundImageChanged(ByVal e As System.EventArgs)
      MyBase.OnParentBackgroundImageChanged(e)
      cmd_UserControl.BackgroundImage = ImageEx
   End Sub

   ''' <summary>
   ''' Raises the Paint event.
   ''' </summary>
   ''' <param name="e">A PaintEventArgs that contains the event data. </param>
   Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
      ' Set button visuals...
      MyBase.OnPaint(e)
      ' Reassigned on each paint so an image given to SetImage later is picked up.
      cmd_UserControl.BackgroundImage = ImageEx
   End Sub

   Private Sub ToolTipcmd_Popup(ByVal sender As Object, ByVal e As System.Windows.Forms.PopupEventArgs) Handles ToolTipcmd.Popup
   End Sub

End Class
