' Gives a control's design-time smart tag its action list, built once from a
' DesignerActionListPanel for the designed component and reused afterward.
Imports System.Windows.Forms.Design
Imports System.ComponentModel.Design

Friend NotInheritable Class ControlActionDesigner
    Inherits ControlDesigner

    Private Function GetHighlightButton() As HighlightButton
        ' CType throws InvalidCastException if the designed control is not a HighlightButton.
        Return CType(Control, HighlightButton)
    End Function

    Private actionListCollection As DesignerActionListCollection


    Public Overrides ReadOnly Property ActionLists() As System.ComponentModel.Design.DesignerActionListCollection
        Get
            ' Built on first access, so later queries return the same collection.
            If actionListCollection Is Nothing Then
                actionListCollection = New DesignerActionListCollection
                actionListCollection.Add(New DesignerActionListPanel(Me.Component))
            End If

            Return actionListCollection
        End Get
    End Property

End Class
