''' <summary>
''' Declares two structures of string and integer fields and keeps one instance of each in public
''' module fields, so all code in the project reads and overwrites the same two shared values.
''' </summary>
Module VariaveisPropostas

    Public stContaCorrente As StructureContaCorrente
    Public stCartaoCredito As StructureCartao

    Structure StructureContaCorrente
        Dim tipoescolha As String
        Dim codbanco As Integer
        Dim agencia As String
        Dim conta As String
        Dim pessoa As String
        Dim cpf As String
        Dim cnpj As String
    End Structure

    Structure StructureCartao
        Dim codbandeira As Integer
        Dim ncartao As String
        Dim validade As String
        Dim obs As String
    End Structure

End Module
