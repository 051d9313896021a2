''' <summary>
''' The designer code looks its hidden strings up by key. No table ships with the project, so each
''' key stands for itself as a placeholder, in the form the designer already uses for text it does
''' not show.
''' </summary>
Public NotInheritable Class StringTable
    Public Shared Function GetString(ByVal key As Integer) As String
        Return "String_" & key
    End Function
End Class
