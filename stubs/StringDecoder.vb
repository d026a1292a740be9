' Stand-in for the string protection's decoder, which is not part of this source.
' It decodes nothing: it hands back a placeholder made from the index.
Namespace StringProtection
    Friend Module StringDecoder
        Friend Function GetString(index As Integer) As String
            Return "ProtectedString" & index
        End Function
    End Module
End Namespace
