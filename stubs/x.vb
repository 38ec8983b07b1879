' Stand-in for the assembly's hidden strings: it decodes nothing and gives an empty string.
Public Class x
    Public Shared Function a(ByVal id As Integer) As String
        Return String.Empty
    End Function
End Class
