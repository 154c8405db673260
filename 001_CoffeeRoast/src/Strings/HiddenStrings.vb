Namespace Mv0Poq5Fhbi4s1BCxj
    ''' <summary>
    ''' The program's one lookup of its hidden texts by number. The texts themselves are not
    ''' part of this source: each id gives a neutral token made from the id alone, the same token
    ''' for the same id everywhere, so that a name written under one id is read back under it.
    ''' Tokens have one width (8 characters), as the roaster's identification prefixes have.
    ''' </summary>
    Public Class AnEZfEN2mkjrwJAjOf
        Public Shared Function chvnEBfCZS(ByVal id As Integer) As String
            Return "[" & id.ToString("D6") & "]"
        End Function
    End Class
End Namespace
