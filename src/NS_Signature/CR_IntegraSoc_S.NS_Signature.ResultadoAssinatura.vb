' Fixed integer result codes under NS_Signature, from XMLAssinadoSucesso at zero to
' ChaveInvalidaCertificadoDigital at seven; the explicit values keep each code stable.
Namespace NS_Signature
    Public Enum ResultadoAssinatura
        XMLAssinadoSucesso = 0
        CertificadoDigitalInexistente = 1
        TagAssinaturaNaoExiste = 2
        TagAssinaturaNaoUnica = 3
        ErroAssinarDocumento = 4
        XMLMalFormado = 5
        ProblemaAcessoCertificadoDigital = 6
        ChaveInvalidaCertificadoDigital = 7
    End Enum
End Namespace
