' Stand-in for the program's string decoder, which is not part of this code.
' By the owner's rule the hidden strings stay hidden: this hands each string
' back exactly as it was written, encoded, and decodes nothing.
Public Module TextHelpers
    Public Function DecodeBase64Text(ByVal text As String) As String
        Return text
    End Function
End Module
