' Stand-in for the two CEP (postal code) look-up services that clsFuncoes.BuscaCep and BuscaCep2 read
' with DataSet.ReadXml. The addresses come from a CSV file (cep;uf;cidade;bairro;tipo_logradouro;logradouro)
' named when the program starts.
Imports System.IO
Imports System.Text

Public Class Cep

    Private ReadOnly ceps As New Dictionary(Of String, String())

    Public Sub New(ByVal arquivoCsv As String)
        For Each linha As String In File.ReadAllLines(arquivoCsv, Encoding.UTF8)
            Dim campos() As String = linha.Split(";"c)
            If campos.Length >= 6 AndAlso Char.IsDigit(campos(0).Trim().FirstOrDefault()) Then
                ceps(SoDigitos(campos(0))) = campos
            End If
        Next
    End Sub

    Private Shared Function SoDigitos(ByVal s As String) As String
        Return New String(If(s, "").Where(AddressOf Char.IsDigit).ToArray())
    End Function

    Private Shared Function E(ByVal s As String) As String
        Return SecurityElementEscape(s.Trim())
    End Function

    ' BuscaCep: /cep/xml/<cep>, one <cep> element with uf, cidade, bairro, tipoLogradouro, logradouro.
    Public Function Paicon(ByVal cep As String) As String
        Dim c() As String = Nothing
        If Not ceps.TryGetValue(SoDigitos(cep), c) Then Return "<?xml version=""1.0"" encoding=""utf-8""?><cep></cep>"
        Return "<?xml version=""1.0"" encoding=""utf-8""?><cep><uf>" & E(c(1)) & "</uf><cidade>" & E(c(2)) &
            "</cidade><bairro>" & E(c(3)) & "</bairro><tipoLogradouro>" & E(c(4)) & "</tipoLogradouro><logradouro>" & E(c(5)) & "</logradouro></cep>"
    End Function

    ' BuscaCep2: /web_cep.php?cep=<cep>&formato=xml; resultado 1 = full address, 2 = city-wide CEP, 0 = not found.
    Public Function RepublicaVirtual(ByVal cep As String) As String
        Dim c() As String = Nothing
        Dim resultado As String
        If Not ceps.TryGetValue(SoDigitos(cep), c) Then
            c = New String() {"", "", "", "", "", ""}
            resultado = "<resultado>0</resultado><resultado_txt>sucesso - cep não encontrado</resultado_txt>"
        ElseIf c(5).Trim() = "" Then
            resultado = "<resultado>2</resultado><resultado_txt>sucesso - cep único</resultado_txt>"
        Else
            resultado = "<resultado>1</resultado><resultado_txt>sucesso - cep completo</resultado_txt>"
        End If
        Return "<?xml version=""1.0"" encoding=""utf-8""?><webservicecep><uf>" & E(c(1)) & "</uf><cidade>" & E(c(2)) & "</cidade><bairro>" & E(c(3)) &
            "</bairro><tipo_logradouro>" & E(c(4)) & "</tipo_logradouro><logradouro>" & E(c(5)) & "</logradouro>" & resultado & "</webservicecep>"
    End Function

End Class
