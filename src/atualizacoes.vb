''' <summary>
''' Declares the atualizacoes class with no members of its own.
''' </summary>
Public Class atualizacoes

End Class
