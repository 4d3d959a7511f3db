' Builds a designer smart-tag action list for a component, holding one header and one property
' item whose texts come from StringTable lookups.
Imports System.ComponentModel
Imports System.ComponentModel.Design

Friend NotInheritable Class DesignerActionListPanel
    Inherits DesignerActionList

    Private uiService As DesignerActionUIService = Nothing

    Public Sub New(ByVal component As IComponent)
        MyBase.New(component)
        ' This runs after MyBase.New, since GetService resolves through the component handed to
        ' the base list.
        uiService = CType(GetService(GetType(DesignerActionUIService)), DesignerActionUIService)
    End Sub

    Public Overrides Function GetSortedActionItems() As DesignerActionItemCollection
        Dim items As DesignerActionItemCollection = New DesignerActionItemCollection()
        items.Add(New DesignerActionHeaderItem(StringTable.GetString(-1466599420)))
        ' Member and display name share one key, and the category reuses the header's key, so this
        ' item is listed under that header.
        items.Add(New DesignerActionPropertyItem(StringTable.GetString(-1466599371), StringTable.GetString(-1466599371), StringTable.GetString(-1466599420), StringTable.GetString(-1466599385)))
        Return items
    End Function
End Class
