' Stand-in for the program's own string table, which is not part of this source. The real table
' hides its strings; this one decodes nothing and holds no text: it gives each id an opaque key,
' its number as text, so that resources can be keyed by it.
Friend NotInheritable Class StringTable

    Friend Shared Function GetString(ByVal id As Integer) As String
        Return id.ToString(Globalization.CultureInfo.InvariantCulture)
    End Function

    Friend Shared Function bxm(ByVal id As Integer) As String
        Return GetString(id)
    End Function

End Class
