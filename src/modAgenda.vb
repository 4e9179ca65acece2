Module modAgenda

    ' One contact of the agenda; every field is kept as text.
    Public Structure Contacto
        Public Nome As String
        Public Apelido As String
        Public Email As String
        Public Telefone As String
        Public Celular As String
        Public Empresa As String
        Public Sexo As String
        Public datadeNascimento As String
        Public Index As Integer
    End Structure

    ' Fifteen slots, 0 to 14, shared by every window.
    Public ArrayAgenda(14) As Contacto
    ' The slot shown, read or written at the moment.
    Public Index As Integer

End Module
