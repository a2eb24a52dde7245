''' <summary>
''' Validação dos dígitos verificadores de CPF (11 dígitos) e CNPJ (14 dígitos).
''' Pontos, barras, traços e espaços são ignorados.
''' </summary>
Public Class clsValidar

    Private strCpf As String = ""
    Private strCnpj As String = ""

    Public Property cpf() As String
        Get
            Return strCpf
        End Get
        Set(ByVal value As String)
            ' The setter keeps only digits. Any character other than a digit, dot, dash, slash or
            ' space makes the value "x", which then fails the length check.
            strCpf = SoNumeros(value)
        End Set
    End Property

    Public Property cnpj() As String
        Get
            Return strCnpj
        End Get
        Set(ByVal value As String)
            strCnpj = SoNumeros(value)
        End Set
    End Property

    Public ReadOnly Property isCpfValido() As Boolean
        Get
            ' Trim(strCpf(0)) strips every copy of the first digit. An empty result means all
            ' eleven digits are equal, which the checksum alone would accept.
            If strCpf.Length <> 11 OrElse strCpf.Trim(strCpf(0)) = "" Then Return False
            Dim pesos1 As Integer() = {10, 9, 8, 7, 6, 5, 4, 3, 2}
            Dim pesos2 As Integer() = {11, 10, 9, 8, 7, 6, 5, 4, 3, 2}
            ' Weights 10..2 over the first nine digits give the first check digit. Weights 11..2
            ' over the first ten, now including that digit, give the second.
            Return Digito(strCpf, pesos1) = Val(strCpf(9)) AndAlso Digito(strCpf, pesos2) = Val(strCpf(10))
        End Get
    End Property

    Public ReadOnly Property isCnpjValido() As Boolean
        Get
            If strCnpj.Length <> 14 OrElse strCnpj.Trim(strCnpj(0)) = "" Then Return False
            Dim pesos1 As Integer() = {5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2}
            Dim pesos2 As Integer() = {6, 5, 4, 3, 2, 9, 8, 7, 6, 5, 4, 3, 2}
            ' CNPJ weights restart at 9 after 2. The first 12 digits give digit 12, and 13 digits
            ' give digit 13.
            Return Digito(strCnpj, pesos1) = Val(strCnpj(12)) AndAlso Digito(strCnpj, pesos2) = Val(strCnpj(13))
        End Get
    End Property

    ' Soma ponderada módulo 11: resto < 2 dá dígito 0, senão 11 - resto.
    Private Shared Function Digito(ByVal parNumero As String, ByVal parPesos As Integer()) As Integer
        Dim soma As Integer = 0
        For i As Integer = 0 To parPesos.Length - 1
            ' Example: digits 1 to 9 with weights 10..2 sum to 210. 210 Mod 11 = 1, which is below
            ' 2, so the check digit is 0.
            soma += CInt(Val(parNumero(i))) * parPesos(i)
        Next
        Dim resto As Integer = soma Mod 11
        If resto < 2 Then Return 0
        Return 11 - resto
    End Function

    Private Shared Function SoNumeros(ByVal parTexto As String) As String
        If parTexto Is Nothing Then Return ""
        Dim sb As New System.Text.StringBuilder
        For Each c As Char In parTexto
            If Char.IsDigit(c) Then
                sb.Append(c)
            ElseIf c <> "."c AndAlso c <> "-"c AndAlso c <> "/"c AndAlso c <> " "c Then
                ' Returns at the first foreign character, so a partly typed letter invalidates the
                ' whole value.
                Return "x"
            End If
        Next
        Return sb.ToString
    End Function

End Class
