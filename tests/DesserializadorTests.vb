''' <summary>
''' Covers two Desserializador members: PegaNomeEvento, which gives the event name for a sample file
''' and a fixed message for non-XML input, and TrataArray, which copies an enumerable into an Object
''' array (the test expects False on success) and lets the exception through for a non-enumerable
''' value. Dado locates files under data in the test output directory.
''' </summary>
Public Class DesserializadorTests

    Friend Shared Function Dado(nome As String) As String
        Return Path.Combine(AppContext.BaseDirectory, "data", nome)
    End Function

    <Fact>
    Public Sub PegaNomeEvento_DaONomeDoEventoOuAMensagem()
        Dim desserializador As New Desserializador()
        Assert.Equal("evtAfastTemp", desserializador.PegaNomeEvento(Dado("evtAfastTemp.xml")))

        Dim naoXml = Path.GetTempFileName()
        Try
            File.WriteAllText(naoXml, "isto não é XML")
            Assert.Equal("Arquivo corrompido ou fora dos padrões do eSocial", desserializador.PegaNomeEvento(naoXml))
        Finally
            File.Delete(naoXml)
        End Try
    End Sub

    <Fact>
    Public Sub TrataArray_DevolveObjectDoVbaOuPropagaAFalha()
        Dim desserializador As New Desserializador()
        Dim entrada As Object = New String() {"a", "b", "c"}
        Dim retorno() As Object = Nothing
        Assert.False(desserializador.TrataArray(entrada, retorno))
        Assert.Equal(New Object() {"a", "b", "c"}, retorno)

        Dim naoEnumeravel As Object = 42
        Assert.ThrowsAny(Of Exception)(Function() desserializador.TrataArray(naoEnumeravel, retorno))
    End Sub

End Class
