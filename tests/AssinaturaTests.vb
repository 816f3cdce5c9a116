''' <summary>
''' Checks the signing path end to end. A signed evtCAT sample is read into the generated classes
''' and written back with its Signature unchanged. An evtAfastTemp event written by Serializar is
''' signed by AssinarXML and then verified. Each failure code of AssinarXML is also provoked. The
''' tests that sign put a fresh self-signed certificate into the current user's My store through
''' NoRepositorio, only for the length of the call, and remove it afterwards even if an assertion
''' fails.
''' </summary>
Public Class AssinaturaTests

    Private Const Dsig As String = "http://www.w3.org/2000/09/xmldsig#"
    Private Const C14N As String = "http://www.w3.org/TR/2001/REC-xml-c14n-20010315"

    <Fact>
    Public Sub Signature_ELidaEEscritaDeVolta()
        Dim lido = EventosTests.Ler(Of ns_evtCAT.eSocial)(DesserializadorTests.Dado("evtCAT.xml"))
        With lido.Signature
            Assert.Equal(C14N, .SignedInfo.CanonicalizationMethod.Algorithm)
            Assert.Equal("http://www.w3.org/2001/04/xmldsig-more#rsa-sha256", .SignedInfo.SignatureMethod.Algorithm)
            Dim referencia = Assert.Single(.SignedInfo.Reference)
            Assert.Equal("", referencia.URI)
            Assert.Equal({"http://www.w3.org/2000/09/xmldsig#enveloped-signature", C14N}, referencia.Transforms.Select(Function(t) t.Algorithm))
            Assert.Equal("http://www.w3.org/2001/04/xmlenc#sha256", referencia.DigestMethod.Algorithm)
            ' The digest and signature value are compared as stored bytes, not recomputed, so this
            ' test covers reading and writing the Signature element, not its validity.
            Assert.Equal(Convert.FromBase64String("al5bvOa/7mJ9AL+p7DL3uYZBkBiXoq2VXkTLf6YAOTQ="), referencia.DigestValue)
            Assert.Equal(Text.Encoding.ASCII.GetBytes("assinatura feita a mao"), .SignatureValue.Value)
            Assert.Equal(ItemsChoiceType2.X509Data, Assert.Single(.KeyInfo.ItemsElementName))
            Dim x509 As X509DataType = Assert.Single(.KeyInfo.Items)
            Assert.Equal(Text.Encoding.ASCII.GetBytes("certificado feito a mao"), x509.X509Certificate)
        End With

        Dim escrito = XDocument.Parse(New Desserializador().Serializar(Of ns_evtCAT.eSocial)(lido).OuterXml)
        Dim original = XDocument.Load(DesserializadorTests.Dado("evtCAT.xml"))
        Dim assinatura = escrito.Root.Elements().Last()
        Assert.Equal(XName.Get("Signature", Dsig), assinatura.Name)
        ' Comparing the text of both elements checks that serialization reproduced the original
        ' Signature element, namespaces and values included.
        Assert.Equal(original.Root.Element(XName.Get("Signature", Dsig)).ToString(), assinatura.ToString())
    End Sub

    ' A self-signed RSA certificate, in the current user's My store while the action runs.
    Private Shared Sub NoRepositorio(certificado As X509Certificate2, acao As Action)
        Using store As New X509Store(StoreName.My, StoreLocation.CurrentUser)
            store.Open(OpenFlags.ReadWrite)
            store.Add(certificado)
            Try
                acao()
            Finally
                store.Remove(certificado)
            End Try
        End Using
    End Sub

    Private Shared Function NovoCertificado() As X509Certificate2
        Dim pedido As New CertificateRequest("CN=Teste Assinatura", RSA.Create(2048), HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1)
        ' Valid from a day ago to a day ahead, so it is current when the test runs;
        ' CreateSelfSigned attaches the RSA private key that AssinarXML needs.
        Return pedido.CreateSelfSigned(DateTimeOffset.Now.AddDays(-1), DateTimeOffset.Now.AddDays(1))
    End Function

    <Fact>
    Public Sub AssinarXML_AssinaOQueSerializarEscreveu()
        Dim desserializador As New Desserializador()
        Dim entidade = EventosTests.Ler(Of ns_evtAfastTemp.eSocial)(DesserializadorTests.Dado("evtAfastTemp.xml"))
        Dim arquivo = Path.GetTempFileName()
        Dim certificado = NovoCertificado()
        Try
            desserializador.Serializar(Of ns_evtAfastTemp.eSocial)(entidade).Save(arquivo)
            NoRepositorio(certificado, Sub() Assert.Equal(ResultadoAssinatura.XMLAssinadoSucesso,
                                                          New Assinatura().AssinarXML(arquivo, "eSocial", certificado.SerialNumber)))

            Dim assinado As New Xml.XmlDocument() With {.PreserveWhitespace = True}
            assinado.Load(arquivo)
            Dim verificador As New SignedXml(assinado)
            ' AssinarXML appended the signature to the eSocial element, which is the root here, so
            ' the signature is the root's last child.
            verificador.LoadXml(assinado.DocumentElement.LastChild)
            ' Passing True checks only the signature, skipping chain validation of the self-signed
            ' certificate.
            Assert.True(verificador.CheckSignature(certificado, True))

            ' Reading the signed file back through the generated classes shows that the appended
            ' Signature fits the Signature property of eSocial.
            With EventosTests.Ler(Of ns_evtAfastTemp.eSocial)(arquivo).Signature
                Assert.Equal({"http://www.w3.org/2000/09/xmldsig#enveloped-signature", C14N}, .SignedInfo.Reference(0).Transforms.Select(Function(t) t.Algorithm))
                Assert.Equal(certificado.RawData, DirectCast(.KeyInfo.Items(0), X509DataType).X509Certificate)
            End With
        Finally
            File.Delete(arquivo)
        End Try
    End Sub

    <Fact>
    Public Sub AssinarXML_DevolveOCodigoDeCadaFalha()
        Dim assinatura As New Assinatura()
        Dim evento = DesserializadorTests.Dado("evtExpRisco.xml")
        Dim naoXml = Path.GetTempFileName()
        Try
            File.WriteAllText(naoXml, "isto não é XML")
            Assert.Equal(ResultadoAssinatura.XMLMalFormado, assinatura.AssinarXML(naoXml, "eSocial", "01"))
        Finally
            File.Delete(naoXml)
        End Try
        Assert.Equal(ResultadoAssinatura.TagAssinaturaNaoExiste, assinatura.AssinarXML(evento, "evtCAT", "01"))
        ' The sample file must hold more than one element with this tag for the non-unique code to
        ' come back.
        Assert.Equal(ResultadoAssinatura.TagAssinaturaNaoUnica, assinatura.AssinarXML(evento, "agNoc", "01"))

        Dim certificado = NovoCertificado()
        ' Prefixing the serial makes it match no certificate in the store, even though the real
        ' one is present.
        NoRepositorio(certificado, Sub() Assert.Equal(ResultadoAssinatura.CertificadoDigitalInexistente,
                                                      assinatura.AssinarXML(evento, "eSocial", "7A" & certificado.SerialNumber)))
        ' Built from the raw certificate bytes alone, this copy carries no private key, so
        ' GetRSAPrivateKey yields Nothing.
        Dim semChave = X509CertificateLoader.LoadCertificate(certificado.RawData)
        NoRepositorio(semChave, Sub() Assert.Equal(ResultadoAssinatura.ChaveInvalidaCertificadoDigital,
                                                   assinatura.AssinarXML(evento, "eSocial", semChave.SerialNumber)))
    End Sub

End Class
