''' <summary>
''' Does the forms designer's part for the HighlightButton's smart tag: puts a HighlightButton on a
''' design surface and prints the items of the action lists that its designer offers.
''' </summary>
Module Program

   Sub Main()
      Using surface As New DesignSurface(GetType(UserControl))
         Dim host As IDesignerHost = CType(surface.GetService(GetType(IDesignerHost)), IDesignerHost)
         Dim designer As IDesigner = host.GetDesigner(host.CreateComponent(GetType(HighlightButton)))
         For Each list As DesignerActionList In CType(designer, ControlActionDesigner).ActionLists
            For Each item As DesignerActionItem In list.GetSortedActionItems()
               Console.WriteLine("{0}: {1} [{2}]", item.GetType().Name, item.DisplayName, item.Category)
            Next
         Next
      End Using
   End Sub

End Module
