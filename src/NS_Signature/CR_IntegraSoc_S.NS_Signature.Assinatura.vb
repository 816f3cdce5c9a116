Namespace NS_Signature
''' <summary>
''' Signs an eSocial event file in place with a certificate of the current user's My store.
''' AutoDual exposes the class members to COM, as Desserializador does.
''' </summary>
<ClassInterface(ClassInterfaceType.AutoDual)>
Public Class Assinatura

    Public Function AssinarXML(caminhoXML As String, tagAssinatura As String,
                               numeroSerieCertificado As String) As ResultadoAssinatura
        Dim doc As New Xml.XmlDocument()
        ' Whitespace is kept as read, so the saved file is the one that the signature covers.
        doc.PreserveWhitespace = True
        doc.XmlResolver = Nothing
        Try
            doc.Load(caminhoXML)
        Catch e As Exception
            Return ResultadoAssinatura.XMLMalFormado
        End Try

        Dim elementos = doc.GetElementsByTagName(tagAssinatura)
        If elementos.Count = 0 Then Return ResultadoAssinatura.TagAssinaturaNaoExiste
        If elementos.Count > 1 Then Return ResultadoAssinatura.TagAssinaturaNaoUnica

        Dim encontrados As X509Certificate2Collection
        Try
            Using store As New X509Store(StoreName.My, StoreLocation.CurrentUser)
                store.Open(OpenFlags.ReadOnly)
                encontrados = store.Certificates.Find(X509FindType.FindBySerialNumber, numeroSerieCertificado, False)
            End Using
        Catch e As Exception
            Return ResultadoAssinatura.ProblemaAcessoCertificadoDigital
        End Try
        If encontrados.Count = 0 Then Return ResultadoAssinatura.CertificadoDigitalInexistente
        Dim certificado = encontrados(0)

        Dim chave As RSA
        Try
            chave = certificado.GetRSAPrivateKey()
        Catch e As Exception
            chave = Nothing
        End Try
        If chave Is Nothing Then Return ResultadoAssinatura.ChaveInvalidaCertificadoDigital

        Try
            ' eSocial's signature: the whole document (URI ""), enveloped and C14N, RSA-SHA256
            ' over a SHA-256 digest, with the certificate in KeyInfo.
            Dim assinador As New SignedXml(doc)
            assinador.SigningKey = chave
            assinador.SignedInfo.CanonicalizationMethod = SignedXml.XmlDsigC14NTransformUrl
            assinador.SignedInfo.SignatureMethod = SignedXml.XmlDsigRSASHA256Url
            Dim referencia As New Reference("")
            referencia.AddTransform(New XmlDsigEnvelopedSignatureTransform())
            referencia.AddTransform(New XmlDsigC14NTransform())
            referencia.DigestMethod = SignedXml.XmlDsigSHA256Url
            assinador.AddReference(referencia)
            assinador.KeyInfo = New KeyInfo()
            assinador.KeyInfo.AddClause(New KeyInfoX509Data(certificado))
            assinador.ComputeSignature()
            elementos(0).AppendChild(doc.ImportNode(assinador.GetXml(), True))
            doc.Save(caminhoXML)
        Catch e As Exception
            Return ResultadoAssinatura.ErroAssinarDocumento
        End Try
        Return ResultadoAssinatura.XMLAssinadoSucesso
    End Function

End Class
End Namespace
