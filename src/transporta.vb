''' <summary>
''' Holds seven string properties and no logic. Each stays Nothing until it is assigned.
''' </summary>
Public Class transporta
    Public Property CNPJ As String

    Public Property CPF As String

    Public Property xNome As String

    Public Property IE As String

    Public Property xEnder As String

    Public Property xMun As String

    Public Property UF As String

End Class
