''' <summary>
''' Checks how the panels draw and how the link-filter panel behaves. DrawFace renders a DropShadow
''' with DrawToBitmap, so the tests can read pixels of the slate gradient, the shadow band and the
''' caption. The DateLimitPanel tests change its controls on an open main window and check its Saved
''' fields, and that each change is put back while InfoBox_is_updating is 1.
''' </summary>
Public Class PanelTests

   ''' <summary>Draws a panel's face, whose Paint the panel handles, to a bitmap.</summary>
   Private Shared Function DrawFace(ByVal face As DropShadow) As Bitmap
      Dim b As New Bitmap(face.Width, face.Height)
      face.DrawToBitmap(b, New Rectangle(0, 0, face.Width, face.Height))
      Return b
   End Function

   <Fact>
   Public Sub ShadowPanelShowsItsFaceAndShadowBand()
      Using p As New ShadowPanel()
         Dim b As Bitmap = DrawFace(p.ctl__DropShadow1)
         ' Row 2 is near the top of the face, and Height - 8 is near its bottom, above the 4-pixel
         ' band. The vertical gradient runs from (78, 89, 108) to (126, 138, 156), so blue is
         ' above red throughout and red grows downward.
         Dim top As Color = b.GetPixel(100, 2), bottom As Color = b.GetPixel(100, b.Height - 8)
         Assert.True(top.B > top.R AndAlso bottom.B > bottom.R, "slate face")
         Assert.True(bottom.R > top.R, "lighter towards the bottom")
         ' The last column and the last row fall outside the face rectangle, so they show the
         ' BackColor, which must be Gray here.
         Assert.Equal(Color.Gray.ToArgb(), b.GetPixel(b.Width - 1, 40).ToArgb())
         Assert.Equal(Color.Gray.ToArgb(), b.GetPixel(100, b.Height - 1).ToArgb())
      End Using
   End Sub

   <Fact>
   Public Sub PanelsDrawTheirCaptionInTheStrip()
      Using d As New DateLimitPanel(), f As New FindPanel()
         For Each face As DropShadow In New DropShadow() {d.ctl__DropShadow1, f.ctl__DropShadow1}
            Dim b As Bitmap = DrawFace(face)
            Dim light As Integer = 0
            For x As Integer = 0 To b.Width - 1
               ' Rows 0 to 19 cover the caption strip. Red above 200 counts as WhiteSmoke caption
               ' ink, because the gradient's red never goes above 126.
               For y As Integer = 0 To 19
                  If b.GetPixel(x, y).R > 200 Then light += 1
               Next
            Next
            Assert.True(light > 20, "caption drawn")
         Next
      End Using
   End Sub

   <Fact>
   Public Sub LimitToPostsEnablesTheDateAndTheSavedFieldsFollow()
      Using f As ScoopTheWeb.frmMain = OpenMain()
         Dim p As DateLimitPanel = f.ctl_DateLimit
         p.chk_MaxDate.Checked = True
         Assert.True(p.dt_From.Enabled AndAlso p.SavedChecked)
         p.num_size.Value = 5
         Assert.Equal(5, p.SavedSize)
         p.dt_From.Value = New Date(2012, 3, 4)
         Assert.Equal(New Date(2012, 3, 4), p.SavedFromDate)
         p.chk_MaxDate.Checked = False
         Assert.False(p.dt_From.Enabled OrElse p.SavedChecked)
      End Using
   End Sub

   <Fact>
   Public Sub WhileTheInfoBoxUpdatesAChangeIsPutBack()
      Using f As ScoopTheWeb.frmMain = OpenMain()
         Dim p As DateLimitPanel = f.ctl_DateLimit
         Dim savedDate As Date = p.SavedFromDate
         ' With the flag at 1, DateLimitPanel puts back each change made below. The expected
         ' values are the ones it saved when the form opened.
         f.InfoBox_is_updating = 1
         p.chk_MaxDate.Checked = True
         p.num_size.Value = 9
         p.dt_From.Value = New Date(2012, 3, 4)
         Assert.False(p.chk_MaxDate.Checked)
         Assert.Equal(2D, p.num_size.Value)
         Assert.Equal(savedDate, p.dt_From.Value)
      End Using
   End Sub

End Class
