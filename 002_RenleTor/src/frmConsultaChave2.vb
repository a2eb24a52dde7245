Imports System.Xml

''' <summary>
''' The access-key query of frmConsultaChave that also shows SEFAZ's whole answer (retConsSitNFe)
''' as XML.
''' </summary>
Public Class frmConsultaChave2

    Protected Overrides Sub MostrarRetorno(ByVal oRetorno As XmlElement)
        MyBase.MostrarRetorno(oRetorno)
        Dim oTexto As New System.IO.StringWriter()
        Dim oConfig As New XmlWriterSettings()
        oConfig.Indent = True
        oConfig.OmitXmlDeclaration = True
        Using oEscritor As XmlWriter = XmlWriter.Create(oTexto, oConfig)
            oRetorno.WriteTo(oEscritor)
        End Using
        memRetorno.Text = oTexto.ToString()
    End Sub

End Class
