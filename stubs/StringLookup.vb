''' <summary>
''' STAND-IN for the program's hidden string table (StringLookup, StringTable), which the first
''' commit calls but does not hold. It decodes nothing and holds no text of the original: every
''' key gives a text made from the key alone ("s" and the key's digits), so distinct keys stay
''' distinct and non-empty (resource names, registry names and the Replace markers need that).
''' The three keys that the code passes only as a ToString format give an empty text, so numbers,
''' dates and time spans show in the general format.
''' </summary>
Public Class StringLookup

    Private Shared ReadOnly _formatKeys() As Integer = {-457088206, -457121066, -457081868}

    Public Shared Function GetString(ByVal key As Integer) As String
        If Array.IndexOf(_formatKeys, key) >= 0 Then
            Return String.Empty
        End If
        Return "s" & Math.Abs(CLng(key)).ToString()
    End Function

    Public Shared Function aeo(ByVal key As Integer) As String
        Return GetString(key)
    End Function

    Public Shared Function GetText(ByVal key As Integer) As String
        Return GetString(key)
    End Function

End Class

''' <summary>
''' The same stand-in lookup under the second name the code uses.
''' </summary>
Public Class StringTable
    Inherits StringLookup
End Class
