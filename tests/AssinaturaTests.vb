Public Class AssinaturaTests

    Private Const Dsig As String = "http://www.w3.org/2000/09/xmldsig#"
    Private Const C14N As String = "http://www.w3.org/TR/2001/REC-xml-c14n-20010315"

    <Fact>
    Public Sub Signature_ELidaEEscritaDeVolta()
        Dim entidade As Object = New ns_evtCAT.eSocial()
        Assert.False(New Desserializador().Desserializar(DesserializadorTests.Dado("evtCAT.xml"), entidade))
        Dim lido As ns_evtCAT.eSocial = entidade
        With lido.Signature
            Assert.Equal(C14N, .SignedInfo.CanonicalizationMethod.Algorithm)
            Assert.Equal("http://www.w3.org/2001/04/xmldsig-more#rsa-sha256", .SignedInfo.SignatureMethod.Algorithm)
            Dim referencia = Assert.Single(.SignedInfo.Reference)
            Assert.Equal("", referencia.URI)
            Assert.Equal({"http://www.w3.org/2000/09/xmldsig#enveloped-signature", C14N}, referencia.Transforms.Select(Function(t) t.Algorithm))
            Assert.Equal("http://www.w3.org/2001/04/xmlenc#sha256", referencia.DigestMethod.Algorithm)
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
        Assert.Equal(original.Root.Element(XName.Get("Signature", Dsig)).ToString(), assinatura.ToString())
    End Sub

End Class
