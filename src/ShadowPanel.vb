''' <summary>
''' Declares the public ShadowPanel class, with no members given here.
''' </summary>
Public Class ShadowPanel

End Class
