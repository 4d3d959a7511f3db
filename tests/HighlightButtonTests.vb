Imports System.ComponentModel.Design

Public Class HighlightButtonTests

   <Fact>
   Public Sub HoverBrightensTheImageAndLeavingDarkensItAgain()
      Using b As New HighlightButton()
         ' Pixel (4, 4) of the image is sampled before, during and after the hover.
         Dim before As Color = b.GetImage().GetPixel(4, 4)
         Raise(b.cmd_UserControl, "OnMouseEnter", EventArgs.Empty)
         Dim lit As Color = b.GetImage().GetPixel(4, 4)
         ' Hover must raise the red channel by 20 to 30, and leaving must bring it back to within
         ' 2 of where it started.
         Assert.InRange(CInt(lit.R) - before.R, 20, 30)
         Raise(b.cmd_UserControl, "OnMouseLeave", EventArgs.Empty)
         Assert.InRange(CInt(b.GetImage().GetPixel(4, 4).R) - before.R, -2, 2)
         ' A bright, half-transparent icon comes back as it was: not clipped, not more opaque.
         Dim icon As New Bitmap(8, 8)
         Using g As Graphics = Graphics.FromImage(icon)
            g.Clear(Color.FromArgb(128, 250, 250, 250))
         End Using
         ' The whole Color is compared, alpha included, so the test fails if hovering and leaving
         ' change the icon's own pixel in any way.
         before = icon.GetPixel(4, 4)
         b.SetImage(icon)
         Raise(b.cmd_UserControl, "OnMouseEnter", EventArgs.Empty)
         Raise(b.cmd_UserControl, "OnMouseLeave", EventArgs.Empty)
         Assert.Equal(before, icon.GetPixel(4, 4))
      End Using
   End Sub

   <Fact>
   Public Sub SmartTagHoldsOneCachedPanelWithAHeaderAndItsProperty()
      Using surface As New DesignSurface(GetType(UserControl))
         Dim host As IDesignerHost = CType(surface.GetService(GetType(IDesignerHost)), IDesignerHost)
         ' The designer is attached when the component is created on a DesignSurface host, and it
         ' must be a ControlActionDesigner.
         Dim designer As ControlActionDesigner = Assert.IsType(Of ControlActionDesigner)(host.GetDesigner(host.CreateComponent(GetType(HighlightButton))))
         ' Both reads must return the same object, so the action lists are built once and reused.
         Assert.Same(designer.ActionLists, designer.ActionLists)
         ' There is exactly one list, and it is a DesignerActionListPanel.
         Dim panel As DesignerActionListPanel = Assert.IsType(Of DesignerActionListPanel)(Assert.Single(designer.ActionLists))
         Dim items As DesignerActionItemCollection = panel.GetSortedActionItems()
         Assert.Equal(2, items.Count)
         Dim header As DesignerActionHeaderItem = Assert.IsType(Of DesignerActionHeaderItem)(items(0))
         ' The property item's Category equals the header's DisplayName, which places the property
         ' under that header.
         Assert.Equal(header.DisplayName, Assert.IsType(Of DesignerActionPropertyItem)(items(1)).Category)
      End Using
   End Sub

End Class
