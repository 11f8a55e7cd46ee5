Namespace My
    ''' <summary>
    ''' StyleClassStrip has no members, so only its type can be referred to.
    ''' </summary>
    Public Class StyleClassStrip
    End Class
End Namespace
