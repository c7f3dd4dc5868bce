''' <summary>
''' The program's start: the help window, or the update dialog when the only argument is
''' "atualizacoes".
''' </summary>
Module Program

    Sub Main(ByVal args() As String)
        If args.Length = 1 AndAlso args(0) = "atualizacoes" Then
            Application.Run(New atualizacoes)
        Else
            Application.Run(New Ajuda)
        End If
    End Sub

End Module
